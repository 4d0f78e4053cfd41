' Drives a form for browsing meridians and their points. Selecting an entry in janela enables the
' action buttons. Choosing a point in COMBO1 updates the caption and loads that point's rich-text
' document into rtbdoc. Load empties the point list, resets the captions and sets up the tooltips.
' Activation, deactivation, closing and key presses on the form call LimparClipboard, and typing
' in COMBO1 is routed to AutoComplete2.
Partial Public Class Meridiano
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any selection in janela enables buttons 2 through 6, and nothing in this handler disables
    ''' them again.
    ''' </summary>
    Private Sub janela_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles janela.SelectedIndexChanged
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True



    End Sub

    ''' <summary>
    ''' LimparClipboard runs on each activation, deactivation, close and key press the form
    ''' receives.
    ''' </summary>
    Private Sub Meridianos_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LimparClipboard()
    End Sub

    Private Sub Meridianos_ContextMenuStripChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ContextMenuStripChanged

    End Sub

    Private Sub Meridianos_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        LimparClipboard()
    End Sub

    Private Sub Meridianos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick

    End Sub

    Private Sub Meridianos_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LimparClipboard()
    End Sub

    Private Sub Meridianos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Load starts with an empty point list and placeholder captions, and styles the tooltip white
    ''' on blue before attaching the hints.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        COMBO1.Items.Clear()
        COMBO1.Text = ""
        qualponto.Text = "PONTO:"
        qualmeridiano.Text = "Meridiano"

        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White

        Balao.SetToolTip(janela, "Clique no Nome do Meridiano para consultar seus pontos")
        Balao.SetToolTip(Me.Label2, "Escolha o Ponto")
        Balao.SetToolTip(COMBO1, "Escolha o Ponto")
        Balao.SetToolTip(saida, "Retornar")

    End Sub

    Private Sub COMBO1_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles COMBO1.KeyPress
        ' Each keystroke in the point list goes to AutoComplete2 with the fixed arguments 1 and
        ' False, together with the key event data.
        AutoComplete2(1, e, False)
    End Sub

    Private Sub COMBO1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles COMBO1.SelectedIndexChanged
        ' Shows the point chosen in the list: its name and, where the point has one, its text
        ' from config (the file is named after the point's code, as in janela_Click).
        Dim arquivo As String = arquivoDoPonto(Split(COMBO1.Text, " - ")(0))
        qualponto.Text = "PONTO: " & COMBO1.Text
        ' An empty path blanks the pane rather than leaving the previous point's text showing.
        If arquivo <> "" Then
            rtbdoc.LoadFile(arquivo, RichTextBoxStreamType.RichText)
        Else
            rtbdoc.Text = ""
        End If
    End Sub

End Class
