''' <summary>
''' Help menu form whose link labels each open one RTF help document. Every handler except the close
''' link follows the same sequence: it creates a new ajuda1 viewer, loads a file from the Help
''' folder under the path in dir into the viewer's helpi rich text box, shows the viewer modally,
''' and disposes it after it closes. Loading always comes before ShowDialog, so the text is in place
''' when the viewer first appears.
''' </summary>
Public Class ajuda

    ''' <summary>
    ''' Closes only this menu; any viewer it opened was already closed and disposed inside its own
    ''' handler.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' A fresh viewer per click means no text from a previously viewed document carries over.
        Dim frmAjuda As New ajuda1()
        ' The path is plain concatenation, so with dir = "C:\App" it becomes "C:\App\Help\help
        ' Meridianos e Pontos.rtf"; RichText mode expects RTF content, and LoadFile throws if the
        ' file cannot be read.
        frmAjuda.helpi.LoadFile(dir & "\Help\help Meridianos e Pontos.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog blocks here until the user closes the viewer, so Dispose below runs only
        ' afterwards.
        frmAjuda.ShowDialog()
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is released
        ' explicitly.
        frmAjuda.Dispose()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\help Pontos Principais.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\Síndromes.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub

    ''' <summary>
    ''' Same sequence as above; only the file name differs, and accented names like this one must
    ''' match the file on disk exactly.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\Língua.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\Matérias.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\sobre FENLALOR.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\Manual do Aluno.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub

    ''' <summary>
    ''' Loads a different document from LinkLabel6's, even though the file names are similar.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\ler Materias.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\aula.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub

    ''' <summary>
    ''' The last link follows the same create, load, show and dispose sequence.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Dim frmAjuda As New ajuda1()
        frmAjuda.helpi.LoadFile(dir & "\Help\help cliente.rtf", RichTextBoxStreamType.RichText)
        frmAjuda.ShowDialog()
        frmAjuda.Dispose()
    End Sub
End Class
