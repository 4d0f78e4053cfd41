Partial Public Class MENU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Relative path of the document the manual item opens, set by ToolStripMenuItem165_Click. It
    ''' begins with a backslash so that dir + arquivo forms a full path.
    ''' </summary>
    Public arquivo As String
    ''' <summary>
    ''' Every text entry below follows the same order: create a new textoRtf, load the file into
    ''' textor, style the faixa band, then ShowDialog. The load runs before the dialog is shown. A
    ''' missing file, or one that is not valid RTF, makes LoadFile throw and no window opens.
    ''' Nothing here catches it, so the exception leaves the click handler.
    ''' </summary>
    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        ' Same file and heading as ToolStripMenuItem110_Click; change both together.
        Dim vtexto As New textoRtf
        ' Paths are built by plain concatenation, so dir must not end in a backslash. With dir =
        ' "C:\FENLALOR" this gives "C:\FENLALOR\materias\salmonelas.rtf". File names, including accents
        ' and spaces, must match the names on disk as written here.
        vtexto.textor.LoadFile(dir + "\materias\salmonelas.rtf", RichTextBoxStreamType.RichText)
        ' Styling runs only after LoadFile returns, so a failed load never reaches this line and
        ' the band is never colored for a text that did not load. Color.Tomato is the
        ' System.Drawing named color used for the band on most text entries in this class.
        vtexto.faixa.BackColor = Color.Tomato
        ' faixa.Text is the heading shown on the band. It is free text and is not built from the
        ' file name, so renaming the file on disk means editing only the path above, not this
        ' heading.
        vtexto.faixa.Text = "Salmonelas"
        ' ShowDialog makes the text window modal, so MENU takes no input while it is open and a
        ' second text cannot be opened from the menu until this one is closed. Control comes back
        ' here only after the user closes it.
        vtexto.ShowDialog()
        ' A form shown with ShowDialog is only hidden when it closes, not disposed. This explicit
        ' Dispose releases the window handle and the RichTextBox holding the loaded document.
        ' Without it, every click would leave a closed viewer with its text waiting for
        ' finalization.
        vtexto.Dispose()
    End Sub

    ''' <summary>
    ''' Handler for the second anatomy-summary entry. It builds its own textoRtf, so its viewer
    ''' shares no state with the one ToolStripMenuItem66_Click opens, even though both show the same
    ''' file.
    ''' </summary>
    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        ' Same file and heading as ToolStripMenuItem66_Click; keep the two in step.
        Dim vtexto As New textoRtf
        ' With dir = "C:\FENLALOR", LoadFile opens "C:\FENLALOR\materias\ANATOMIA Resumo.rtf". The
        ' mixed case still finds a file stored with different letter case, because Windows file
        ' names are not case-sensitive.
        vtexto.textor.LoadFile(dir + "\materias\ANATOMIA Resumo.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Anatomia, resumo"
        vtexto.ShowDialog()
        vtexto.Dispose()

    End Sub

    ''' <summary>
    ''' This handler is named after its menu item text rather than a number, but it follows the same
    ''' load, style, show and dispose order as the numbered ones.
    ''' </summary>
    Private Sub VitaminasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VitaminasToolStripMenuItem.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\vitaminas.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Vitaminas"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem52.Click
        Dim vtexto As New textoRtf
        ' The file name is spelled "Lian gong" with a lower-case g, while the heading below uses
        ' "Lian Gong". Only the path has to match the disk.
        vtexto.textor.LoadFile(dir + "\materias\Lian gong.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Lian Gong"
        vtexto.ShowDialog()
        vtexto.Dispose()

    End Sub

    Private Sub ToolStripMenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem53.Click
        ' Lian is its own form and gets no file from here, unlike the Lian Gong text entry, which
        ' loads an RTF into textoRtf.
        Dim vlian As New Lian
        ' Lian receives nothing from MENU before ShowDialog, so everything it displays comes from
        ' the form itself. The instance is disposed as soon as the dialog returns.
        vlian.ShowDialog()
        vlian.Dispose()
    End Sub

    Private Sub ToolStripMenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem54.Click
        Dim vtexto As New textoRtf
        ' Text version of the Tai Chi material. ToolStripMenuItem55_Click opens the animated
        ' version separately, in the taichi form.
        vtexto.textor.LoadFile(dir + "\materias\Tai Chi Chuan.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Tai Chi Chuan"
        vtexto.ShowDialog()
        vtexto.Dispose()

    End Sub

    Private Sub ToolStripMenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem55.Click
        ' taichi is created fresh on every click, so the Movie path set next always goes to a new
        ' Flash control, never to one left over from an earlier viewing.
        Dim vTaichi As New taichi
        ' The movie path is assigned before ShowDialog so the Flash control has its source when
        ' the dialog appears. The form hosts the Shockwave Flash ActiveX control, which must be
        ' registered on the machine for the form to be created.
        vTaichi.AxShockwaveFlash1.Movie = dir + "\materias\TaiChiyang24.SWF"
        ' No caption is assigned here, unlike the anatomia and animagr viewers, whose callers set
        ' Label1.Text. This window shows only what the taichi form sets for itself.
        vTaichi.ShowDialog()
        ' Disposing the form also disposes its child controls, including the hosted Flash control,
        ' so the movie does not stay loaded after the dialog closes.
        vTaichi.Dispose()
    End Sub

    Private Sub ToolStripMenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem56.Click
        Dim vtexto As New textoRtf
        ' With dir = "C:\FENLALOR" the full path is "C:\FENLALOR\materias\Termos Anatômicos
        ' Descritivos.rtf". The ô must be kept: Windows ignores letter case, but it treats ô and o
        ' as different characters.
        vtexto.textor.LoadFile(dir + "\materias\Termos Anatômicos Descritivos.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Termos Anatômicos Descritivos"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only if attached with AddHandler. ToolStripMenuItem167_Click
    ''' opens the same ajuda form through its Handles clause.
    ''' </summary>
    Private Sub AjudaToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens a new ajuda instance and disposes it after ShowDialog returns, the same steps
        ' ToolStripMenuItem167_Click performs.
        Dim vajuda As New ajuda
        vajuda.ShowDialog()
        vajuda.Dispose()
    End Sub

    Private Sub MENU_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown

    End Sub

    Private Sub ToolStripMenuItem168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem168.Click
        ' The local variable has the same name as the biblio form type, so from here to the end of
        ' the method biblio means this instance and no shared default instance is touched.
        ' BibliografiaToolStripMenuItem_Click opens the same form through its own instance.
        Dim biblio As New biblio
        biblio.ShowDialog()
        biblio.Dispose()
    End Sub

    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem58.Click
        ' MENU passes no data to Meridiano. The form is created, shown modally and disposed within
        ' this handler.
        Dim vmeridiano As New Meridiano
        vmeridiano.ShowDialog()
        vmeridiano.Dispose()
    End Sub

    Private Sub ToolStripMenuItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem59.Click
        ' Opens the same selecao dialog as ToolStripMenuItem1_Click. The two entries do not share
        ' an instance, so closing one leaves no state behind for the other.
        Dim vSelecao1 As New selecao
        vSelecao1.ShowDialog()
        vSelecao1.Dispose()
    End Sub

    Private Sub ToolStripMenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem60.Click
        ' sindromeS gets no properties set before it is shown, so the dialog starts from its own
        ' defaults on every click.
        Dim VSindromes As New sindromeS
        VSindromes.ShowDialog()
        VSindromes.Dispose()
    End Sub

    Private Sub ToolStripMenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click
        ' The local variable shadows the form type name, so lingua on the following lines means
        ' this new instance.
        Dim lingua As New lingua
        ' Both panes are filled before the dialog opens. If either file is missing, LoadFile
        ' throws and the dialog is not shown.
        lingua.introducao.LoadFile(dir + "\lingua\Língua Introdução.rtf", RichTextBoxStreamType.RichText)
        ' The second pane takes a separate file from the lingua folder, not from materias.
        lingua.hipoglossoR.LoadFile(dir + "\lingua\A Região do Hipoglosso.rtf", RichTextBoxStreamType.RichText)
        ' Reached only after both panes have loaded, so the lingua instance already holds both
        ' documents when it appears.
        lingua.ShowDialog()
        ' Dispose releases both RichTextBox panes together with the documents loaded into them.
        lingua.Dispose()
    End Sub

    Private Sub ToolStripMenuItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem62.Click
        ' Empties the system clipboard before Shutdown is called, so anything copied from the
        ' study texts does not stay on it after this item is used.
        LimparClipboard()
        ' Kept after LimparClipboard so that the clipboard is emptied first. Any further cleanup
        ' step for this item belongs before this call, not after it.
        Shutdown()
    End Sub

    Private Sub ToolStripMenuItem164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem164.Click
        ' This is the same form ToolStripMenuItem34_Click opens. Every click gets a new
        ' CadastroMateria, so nothing typed into an earlier one carries over.
        Dim vCadastroMateria As New CadastroMateria
        vCadastroMateria.ShowDialog()
        vCadastroMateria.Dispose()
    End Sub

    Private Sub ToolStripMenuItem162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem162.Click
        ' Opens the same CadastroAula form as CriarAulaToolStripMenuItem1_Click, through a new
        ' instance that is disposed after it closes.
        Dim vcadastroaula As New CadastroAula
        vcadastroaula.ShowDialog()
        vcadastroaula.Dispose()
    End Sub

    Private Sub ToolStripMenuItem163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem163.Click
        ' Opens the same procuraAula form as VerAulaToolStripMenuItem1_Click, again with a fresh
        ' instance per click.
        Dim vprocuraaula As New procuraAula
        vprocuraaula.ShowDialog()
        vprocuraaula.Dispose()
    End Sub

    ''' <summary>
    ''' Performs the same steps as ManualDoAlunoToolStripMenuItem_Click in the other part of MENU.
    ''' Both write the shared fields arquivo, editando and quitovendo, so a change to the manual's
    ''' path or title must be made in both handlers.
    ''' </summary>
    Private Sub ToolStripMenuItem165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem165.Click
        ' Kept relative and starting with a backslash, because it is appended directly to dir when
        ' editando is built and when the file is loaded.
        arquivo = "\materias\MANUAL DO ALUNO.rtf"
        ' The check is on arqaula.aul, not on the manual file. Without arqaula.aul the click does
        ' nothing and shows no message. If arqaula.aul exists but the manual is missing, LoadFile
        ' still throws.
        Dim arquiv As String = dir + "\arqaula.aul"
        ' IO.File here is System.IO.File. The test uses the full path built above, so its result
        ' depends on dir as well as on the file.
        If IO.File.Exists(arquiv) Then
            ' criandoED is created only inside this branch. When arqaula.aul is absent, no editor
            ' form is built and nothing needs disposing.
            Dim tedita As New criandoED
            ' editando and quitovendo are assigned before the editor is shown, so they already
            ' hold the manual's full path and title when the dialog opens. With dir = "C:\FENLALOR",
            ' editando becomes "C:\FENLALOR\materias\MANUAL DO ALUNO.rtf".
            editando = dir + arquivo
            ' Title used for the manual while it is open in the editor.
            quitovendo = "Manual do Aluno".ToString
            ' Uses the same path that was stored in editando, so the editor content and that path
            ' refer to one file.
            tedita.Ed.LoadFile(dir + arquivo, RichTextBoxStreamType.RichText)
            ' The editor is modal, so no other menu handler can run and overwrite editando or
            ' quitovendo while it is open.
            tedita.ShowDialog()
            ' Dispose runs after the editor closes. editando and quitovendo are not reset here, so
            ' they still hold the manual's path and title afterwards.
            tedita.Dispose()
        End If
    End Sub

    Private Sub ToolStripMenuItem169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem169.Click
        ' sobre is created fresh, shown and disposed, and receives no values from MENU.
        Dim vsobre As New sobre
        vsobre.ShowDialog()
        vsobre.Dispose()
    End Sub

    Private Sub ToolStripMenuItem167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem167.Click
        ' Same steps as AjudaToolStripMenuItem2_Click. This is the version tied to a menu item
        ' through Handles.
        Dim vajuda As New ajuda
        vajuda.ShowDialog()
        vajuda.Dispose()
    End Sub

    Private Sub ToolStripMenuItem66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem66.Click
        Dim vtexto As New textoRtf
        ' Same file and heading as ToolStripMenuItem51_Click; keep the two in step.
        vtexto.textor.LoadFile(dir + "\materias\ANATOMIA Resumo.rtf", RichTextBoxStreamType.RichText)
        ' Styled exactly like ToolStripMenuItem51_Click, with a Tomato band and the heading
        ' "Anatomia, resumo", so the two entries look identical to the user.
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Anatomia, resumo"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem67.Click
        Dim vanatomia As New anatomia
        ' Each Flash viewer gets its movie path and its caption from the caller before ShowDialog.
        ' Both must be set on the new instance, not on a shared one.
        vanatomia.AxShockwaveFlash1.Movie = dir + "\materias\mus_sup_fr.swf"
        ' Label1 carries the caption inside the window. The form's title bar text is not set here.
        vanatomia.Label1.Text = "FENLALOR - Imagem de Anatomia Muscular, Vista Frontal Superficial"
        vanatomia.ShowDialog()
        vanatomia.Dispose()
    End Sub

    Private Sub ToolStripMenuItem68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem68.Click
        Dim vimagens As New animagr
        ' With dir = "C:\FENLALOR", Movie becomes "C:\FENLALOR\materias\dermafr.swf". This is the
        ' same movie and caption that CincoElementosToolStripMenuItem_Click assigns.
        vimagens.AxShockwaveFlash1.Movie = dir + "\materias\dermafr.swf"
        ' The caption is set before ShowDialog because, once the modal window is up, this method
        ' does not continue until the window closes.
        vimagens.Label1.Text = "FENLALOR - Dermátomo da Região Frontal"
        vimagens.ShowDialog()
        vimagens.Dispose()
    End Sub

    Private Sub ToolStripMenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem69.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\Divisão Anatômica do Sistema Nervoso.rtf", RichTextBoxStreamType.RichText)
        ' No BackColor is set for this entry or the next, so faixa keeps the color textoRtf gives
        ' it, unlike the Tomato band on the other texts.
        vtexto.faixa.Text = "Divisão Anatômica do Sistema Nervoso"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem70.Click
        Dim vtexto As New textoRtf
        ' The file name is used exactly as it exists on disk; the heading below is spelled
        ' independently of it.
        vtexto.textor.LoadFile(dir + "\materias\DOENÇAS DO SITEMA NERVOSO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.Text = "Doenças do Sistema Nervoso"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem71.Click
        ' A new textoRtf per click means textor starts empty, so the viewer never shows text left
        ' over from an earlier entry. ToolStripMenuItem19_Click differs here, because it reuses
        ' the default instance.
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\Histologia.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Histologia"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem73.Click
        Dim vtexto As New textoRtf
        ' The file name carries the series prefix and the number 1, but the heading shows only
        ' "Introdução". With dir = "C:\FENLALOR" the path is "C:\FENLALOR\materias\INTRODUÇÃO AO
        ' ESTUDO DA ANATOMIA DESCRITIVA 1 introducao.rtf".
        vtexto.textor.LoadFile(dir + "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 1 introducao.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Introdução"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem74.Click
        Dim vtexto As New textoRtf
        ' Part 2 of the same series. The file name has "sistema locomotor crânio" in lower case,
        ' and the heading rewrites it as "Sistema Locomotor - Crânio", with a dash that is not in
        ' the file name.
        vtexto.textor.LoadFile(dir + "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 2 sistema locomotor crânio.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Sistema Locomotor - Crânio"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem75.Click
        Dim vtexto As New textoRtf
        ' Part 3 follows the same naming, with series prefix, number, then topic. The heading
        ' shows the topic as "Sistema Locomotor - Coluna".
        vtexto.textor.LoadFile(dir + "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 3 sistema locomotor coluna.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Sistema Locomotor - Coluna"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem77.Click
        Dim vtexto As New textoRtf
        ' The file name is all upper case while the heading is in title case. Only the path is
        ' checked against the disk.
        vtexto.textor.LoadFile(dir + "\materias\BIOFÍSICA E FISIOLOGIA DO EDEMA.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Biofísica e Fisiologia do Edema"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem78.Click
        Dim vtexto As New textoRtf
        ' Same file and heading as FisiologiaDeMembranasToolStripMenuItem_Click, which opens it
        ' from another menu. A rename of the file has to be applied to both paths.
        vtexto.textor.LoadFile(dir + "\materias\Fisiologia de Membranas.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fisiologia de Membranas"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem79.Click
        Dim vtexto As New textoRtf
        ' Start of the physiology run that continues through ToolStripMenuItem88_Click. These
        ' files share a "Fisiologia" prefix in varying case, and some headings drop that prefix.
        vtexto.textor.LoadFile(dir + "\materias\Fisiologia Circulatória.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fisiologia Circulatória"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem80.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\FISIOLOGIA CARDIOVASCULAR.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fisiologia Cardiovascular"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem81.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\FISIOLOGIA RENAL.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fisiologia Renal"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem82.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\Fisiologia Respiratória.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fisiologia Respiratória"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem83.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\Fisiologia do Trato Gastrintestinal.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fisiologia do Trato Gastrintestinal"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem84.Click
        Dim vtexto As New textoRtf
        ' The heading keeps only the part after "Fisiologia". From the file name "Fisiologia Os
        ' Rins e os Líquidos Corporais.rtf" it shows "Os Rins e os Líquidos Corporais".
        vtexto.textor.LoadFile(dir + "\materias\Fisiologia Os Rins e os Líquidos Corporais.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Os Rins e os Líquidos Corporais"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem85.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\Fisiologia Metabolismo e Regulação da Temperatura.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Metabolismo e Regulação da Temperatura"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem86.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\Fisiologia Células do Sangue.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Células do Sangue"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem87.Click
        Dim vtexto As New textoRtf
        ' As with the entries just above, the heading omits the "Fisiologia" prefix the file name
        ' carries. Search for this entry by its path, not by its heading.
        vtexto.textor.LoadFile(dir + "\materias\Fisiologia Endocrinologia e Reprodução.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Endocrinologia e Reprodução"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem88.Click
        Dim vtexto As New textoRtf
        ' The heading is typed separately and does not repeat the file name word for word, so this
        ' entry is found by its path rather than by the text on the band.
        vtexto.textor.LoadFile(dir + "\materias\FISIOLOGIA DO EXERCÍCIO E TREINAMENTO RESISTIDO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fisiologia do Exercício e Treinamento Resistivo"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem89.Click
        Dim vtexto As New textoRtf
        ' With dir = "C:\FENLALOR", the load path is "C:\FENLALOR\materias\FUNGOS.rtf". The
        ' upper-case name works with a file stored in any case.
        vtexto.textor.LoadFile(dir + "\materias\FUNGOS.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fungos"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem91.Click
        Dim vtexto As New textoRtf
        ' Each chapter of this series is a separate file; the heading shows only the chapter
        ' title, without the series number carried in the file name.
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 1 generalidades forma estrutura geral.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Generalidades, forma estrutura geral"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem92.Click
        Dim vtexto As New textoRtf
        ' The heading uses only the upper-case part of the file name. The trailing "topografia
        ' envoltorios" is in the file name but not on the band.
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 2 CONEXÕES COM OS NERVOS ESPINHAIS topografia envoltorios.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "CONEXÕES COM OS NERVOS ESPINHAIS"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem93.Click
        Dim vtexto As New textoRtf
        ' With dir = "C:\FENLALOR", the path is "C:\FENLALOR\materias\MEDULA ESPINHAL 3 ANESTESIAS
        ' NOS ESPAÇOS MENÍNGEOS.rtf". The Ç and Í must stay exactly as written.
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 3 ANESTESIAS NOS ESPAÇOS MENÍNGEOS.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "ANESTESIAS NOS ESPAÇOS MENÍNGEO"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem94.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 4 ESTRUTURA DO SISTEMA NERVOSO CENTRAL.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "ESTRUTURA DO SISTEMA NERVOSO CENTRAL"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem95.Click
        Dim vtexto As New textoRtf
        ' The heading has an extra "E" before "VIAS" that the file name lacks. Only the path has
        ' to match the disk.
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 5 IDENTIFICAÇÃO DE TRACTOS E FASCÍCULOS VIAS.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "IDENTIFICAÇÃO DE TRACTOS E FASCÍCULOS E VIAS"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem96.Click
        Dim vtexto As New textoRtf
        ' From part 6.1 on, the chapter numbers have a decimal part. That number stays in the file
        ' name only, and the heading is the chapter title alone.
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.1 TRONCO ENCEFÁLICO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "TRONCO ENCEFÁLICO"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem97.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.2 SUBSTÂNCIA CINZENTA DO BULBO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "SUBSTÂNCIA CINZENTA DO BULBO"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem98.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.3 SUBSTÂNCIA BRANCA DO BULBO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "SUBSTÂNCIA BRANCA DO BULBO"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem99.Click
        Dim vtexto As New textoRtf
        ' The lower-case "e" in the file name is part of the name on disk. The heading shows it as
        ' "E".
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.4 FORMAÇÃO RETICULAR DO BULBO e CORRELAÇÕES ANATOMOCLÍNICAS.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "FORMAÇÃO RETICULAR DO BULBO E CORRELAÇÕES ANATOMOCLÍNICAS"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem100.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.5 TÁLAMO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "TÁLAMO"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem101.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.6 RELAÇÕES TÁLAMO CORTICAIS e CONSIDERAÇÕES FUNCIONAIS SOBRE O TÁLAMO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "RELAÇÕES TÁLAMO CORTICAIS E CONSIDERAÇÕES FUNCIONAIS SOBRE O TÁLAMO"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem102.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.7 CÓRTEX CEREBRAL.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "CÓRTEX CEREBRAL"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem103.Click
        Dim vtexto As New textoRtf
        ' Same file and heading as ClassificaçãoFuncionalDoCórtexToolStripMenuItem_Click. A change
        ' to either entry must be copied to the other.
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.8 CLASSIFICAÇÃO FUNCIONAL DO CÓRTEX.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "CLASSIFICAÇÃO FUNCIONAL DO CÓRTEX"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem104.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.9 ÁREAS SENSITIVAS DO CÓRTEX.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "ÁREAS SENSITIVAS DO CÓRTEX"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem105.Click
        Dim vtexto As New textoRtf
        ' "6.10" is plain text inside the path, not a number, so it names a different file from
        ' the "6.1" chapter that ToolStripMenuItem96_Click loads.
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.10 FORMAÇÃO RETICULAR.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "FORMAÇÃO RETICULAR"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem106.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.11 CONEXÕES DA FORMAÇÃO RETICULAR e CONTROLES.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "CONEXÕES DA FORMAÇÃO RETICULAR E CONTROLES"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem107.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.13 NEURONIOS.rtf", RichTextBoxStreamType.RichText)
        ' Heading adds the accent that the file name does not have; the file name must still match
        ' the disk.
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "NEURÔNIOS"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem108.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\MEDULA ESPINHAL 6.14 HIPOTÁLAMO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "HIPOTÁLAMO"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem109.Click
        Dim vtexto As New textoRtf
        ' Same file and heading as MiologiaToolStripMenuItem_Click in the other part of MENU.
        vtexto.textor.LoadFile(dir + "\materias\Miologia - texto prática.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Miologia"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    ''' <summary>
    ''' Same file and heading as ToolStripMenuItem50_Click; change both together.
    ''' </summary>
    Private Sub ToolStripMenuItem110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem110.Click
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\salmonelas.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Salmonelas"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem111.Click
        Dim vtexto As New textoRtf
        ' Same file and heading as SistemaDigestórioToolStripMenuItem_Click, so both menus show
        ' identical content.
        vtexto.textor.LoadFile(dir + "\materias\Aparelho digestivo ou sistema digestório.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Sistema Digestório"
        vtexto.ShowDialog()
        vtexto.Dispose()

    End Sub

    Private Sub ToolStripMenuItem112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem112.Click
        Dim vtexto As New textoRtf
        ' Same file and heading as SistemaImunológicoToolStripMenuItem_Click.
        vtexto.textor.LoadFile(dir + "\materias\Sistema imunológico.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Sistema Imunológico"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem113.Click
        Dim vtexto As New textoRtf
        ' "sistema muscular.rtf" is a separate file from the Miologia text that
        ' ToolStripMenuItem109_Click loads, although both cover muscles.
        vtexto.textor.LoadFile(dir + "\materias\sistema muscular.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Sistema Muscular"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem114.Click
        ' Not the same file as ToolStripMenuItem115_Click. This one loads Sistema_Nervoso.rtf,
        ' with an underscore, under the physiology heading.
        Dim vtexto As New textoRtf
        vtexto.textor.LoadFile(dir + "\materias\Sistema_Nervoso.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "Fisiologia do Sistema Nervoso"
        vtexto.ShowDialog()
        vtexto.Dispose()

    End Sub

    Private Sub ToolStripMenuItem115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem115.Click
        Dim vtexto As New textoRtf
        ' Loads SISTEMA NERVOSO.rtf, with a space, which is a different file from the one
        ' ToolStripMenuItem114_Click opens.
        vtexto.textor.LoadFile(dir + "\materias\SISTEMA NERVOSO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        ' This heading matches the one SistemaNervosoToolStripMenuItem_Click uses for the same
        ' file.
        vtexto.faixa.Text = "Sistema Nervoso"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

    Private Sub ToolStripMenuItem117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem117.Click
        Dim vtexto As New textoRtf
        ' The file name begins "AUTONOMO 1" with no accent, while the heading spells "AUTÔNOMO"
        ' with one. The path must keep the unaccented prefix to find the file.
        vtexto.textor.LoadFile(dir + "\materias\AUTONOMO 1 ORGANIZAÇÃO MORFOFUNCIONAL DO SISTEMA NERVOSO AUTÔNOMO.rtf", RichTextBoxStreamType.RichText)
        vtexto.faixa.BackColor = Color.Tomato
        vtexto.faixa.Text = "ORGANIZAÇÃO MORFOFUNCIONAL DO SISTEMA NERVOSO AUTÔNOMO"
        vtexto.ShowDialog()
        vtexto.Dispose()
    End Sub

End Class
