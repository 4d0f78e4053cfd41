' The form switches the app's look and feel, toggles a quick-access panel and opens the program's
' dialogs from menu items and buttons. Palette changes go through
' kryptonManager.GlobalPaletteMode, from either a check set or toolstrip items, and border style
' changes are followed by RecalcNonClient. Escape toggles Panel1, with the shared flag rapidinho
' holding "S" when shown and "N" when hidden. The database handlers share oDB, oDataTable and the
' helpers AbrirBanco and CarregarDataSet, always closing and reopening the connection before a
' query and closing it again before showing the dialog.
Namespace KryptonFormExamples
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private WithEvents KryptonButton17 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents QMenuItem132 As Qios.DevSuite.Components.QMenuItem

    Public NOMECOMBO As String = ""

    Dim quantas As Double = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' RecalcNonClient runs before the palette is swapped. Each checked index from 0 to 6 maps to
    ''' one palette mode. For example, index 3 selects Office2007Blue and index 6 selects
    ''' Office2010Silver. Any other index, such as -1 when nothing is checked, leaves the current
    ''' palette unchanged.
    ''' </summary>
    Private Sub kryptonCheckSetPalettes_CheckedButtonChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        RecalcNonClient()

        Select Case kryptonCheckSetPalettes.CheckedIndex
            Case 0
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalSystem
            Case 1
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Black
            Case 2
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver

            Case 3
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Blue
            Case 4
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalOffice2003
            Case 5
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Blue
            Case 6
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver
        End Select
    End Sub

    ''' <summary>
    ''' The border style is set first and RecalcNonClient runs after it, so the non-client area is
    ''' measured with the new style. Index 6 removes the border entirely, and an index outside 0 to
    ''' 6 changes nothing but still triggers the recalculation.
    ''' </summary>
    Private Sub kryptonCheckSetStyles_CheckedButtonChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case kryptonCheckSetStyles.CheckedIndex
            Case 0
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Case 1
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
            Case 2
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
            Case 3
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            Case 4
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            Case 5
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            Case 6
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End Select
        RecalcNonClient()
    End Sub

    ''' <summary>
    ''' Only the Escape character toggles the panel, and every other key is ignored. Only a flag of
    ''' exactly "N" shows the panel; "S" or any other value hides it and resets the flag to "N", so
    ''' an unexpected value settles into the hidden state on the first press.
    ''' </summary>
    Private Sub form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Escape) Then

            If rapidinho = "N" Then
                Panel1.Visible = True
                Panel1.Visible = True
                rapidinho = "S"

            Else

                Panel1.Visible = False
                rapidinho = "N"
            End If


        End If

    End Sub


    ''' <summary>
    ''' The Office2007Black test runs before the mode is overwritten, so the check set index
    ''' reflects the palette in effect at load. After that the form always switches to
    ''' Office2010Silver, whatever the test found.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If KryptonManager.CurrentGlobalPalette Is KryptonManager.PaletteOffice2007Black Then kryptonCheckSetPalettes.CheckedIndex = 1

        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver
    End Sub


    ''' <summary>
    ''' Each toolstrip item below sets a single fixed palette mode, with no link to the check set's
    ''' CheckedIndex. The check set can therefore show a different selection from the palette
    ''' actually in use.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Blue
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Black
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalOffice2003
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Blue
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Black
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalSystem
    End Sub


    ''' <summary>
    ''' A fresh Paciente form is built on every click and shown modally, so no state carries over
    ''' between openings.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim formPaciente As New Paciente
        formPaciente.ShowDialog()
    End Sub

    ''' <summary>
    ''' Hiding the panel and setting the flag to "N" here gives the Escape handler its starting
    ''' state of hidden. This keeps the flag and Panel1.Visible in step.
    ''' </summary>
    Private Sub toolStripContainer1_ContentPanel_Load_1(ByVal sender As Object, ByVal e As System.EventArgs)

        Panel1.Visible = False
        rapidinho = "N"
    End Sub

    Private Sub QMenuItem10_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem10.MenuItemActivated
        Dim m As New Meridiano
        m.ShowDialog()

    End Sub


    ''' <summary>
    ''' The Paciente instance is closed first and then shown modally.
    ''' </summary>
    Private Sub QMenuItem126_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem126.MenuItemActivated
        Paciente.Close()
        Paciente.ShowDialog()
    End Sub

    ''' <summary>
    ''' The day's appointments are built into a new Agenda dialog. The shared connection is closed
    ''' and reopened, the compromisso rows whose data value starts with today's short date are
    ''' loaded in data order, and each row becomes a list entry. The connection is closed before the
    ''' dialog opens.
    ''' </summary>
    Private Sub QMenuItem128_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem128.MenuItemActivated
        Dim a As New Agenda

        oDB.Close()
        AbrirBanco()

        Dim item As ListViewItem

        Dim hoje As Date = DateTime.Now

        ' Assigning the formatted text back to a Date keeps only the calendar day, with the time
        ' at midnight, for use in the group box title.
        Dim hoje1 As Date = FormatDateTime(Date.Now, DateFormat.ShortDate)

        a.GroupBox1.Text = "Compromissos do dia " & hoje1

        Dim sql As String = ""

        sql = ""

        ' The date is turned into short-date text with the current culture, and the query matches rows
        ' whose data value starts with that text.
        sql = " SELECT * FROM compromisso " & _
        " WHERE data LIKE '" & FormatDateTime(hoje, DateFormat.ShortDate) & "%' " & _
        " ORDER BY data "
        CarregarDataSet(sql)
        ' The list is cleared before filling, so it holds only the rows from this query. The
        ' trimmed hora value is the item text, with descricao and codigo as its two subitems in
        ' that order.
        a.agendaC.Items.Clear()
        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                item = a.agendaC.Items.Add(Trim(oDataRow("hora")))
                item.SubItems.Add(oDataRow("descricao"))
                item.SubItems.Add(oDataRow("codigo"))
            End If
        Next
        ' The connection is closed before ShowDialog, so it is not held open while the user works
        ' in the modal agenda.
        oDB.Close()

        a.ShowDialog()


    End Sub

    Private Sub QMenuItem128_MenuItemSelected(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem128.MenuItemSelected

    End Sub

    Private Sub QMenuItem11_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem11.MenuItemActivated

        Dim s As New selecao
        s.ShowDialog()
    End Sub




    ''' <summary>
    ''' This button and QMenuItem11 open the same selecao dialog, as a new instance each time.
    ''' </summary>
    Private Sub KryptonButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton17.Click
        Dim s As New selecao
        s.ShowDialog()
    End Sub

    Private Sub KryptonButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton10.Click
        Dim m As New Meridiano
        m.ShowDialog()
    End Sub

    Private Sub KryptonButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton16.Click
        Dim m As New sindromeS
        m.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both rich text boxes are filled from fixed paths under dir before the dialog is shown.
    ''' Unlike the manual handler, no existence check comes first. QMenuItem13 repeats the same
    ''' loading.
    ''' </summary>
    Private Sub KryptonButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton15.Click
        Dim l As New lingua

        l.introducao.LoadFile(dir & "\lingua\Língua Introdução.rtf", RichTextBoxStreamType.RichText)
        l.hipoglossoR.LoadFile(dir & "\lingua\A Região do Hipoglosso.rtf", RichTextBoxStreamType.RichText)

        l.ShowDialog()
    End Sub

    Private Sub KryptonButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton14.Click
        Dim c As New CadastroAula

        c.ShowDialog()
    End Sub

    Private Sub KryptonButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton13.Click
        Dim c As New procuraAula

        c.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the same close-then-show sequence as QMenuItem126, reached from a button.
    ''' </summary>
    Private Sub KryptonButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton12.Click
        Paciente.Close()
        Paciente.ShowDialog()
    End Sub

    ''' <summary>
    ''' This repeats the QMenuItem128 agenda load step for step, so any change to the query or the
    ''' list columns must be made in both handlers.
    ''' </summary>
    Private Sub KryptonButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton11.Click
        Dim a As New Agenda

        oDB.Close()
        AbrirBanco()

        Dim item As ListViewItem

        Dim hoje As Date = DateTime.Now

        Dim hoje1 As Date = FormatDateTime(Date.Now, DateFormat.ShortDate)

        a.GroupBox1.Text = "Compromissos do dia " & hoje1

        Dim sql As String = ""

        sql = ""

        sql = " SELECT * FROM compromisso " & _
        " WHERE data LIKE '" & FormatDateTime(hoje, DateFormat.ShortDate) & "%' " & _
        " ORDER BY data "
        CarregarDataSet(sql)
        a.agendaC.Items.Clear()
        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                item = a.agendaC.Items.Add(Trim(oDataRow("hora")))
                item.SubItems.Add(oDataRow("descricao"))
                item.SubItems.Add(oDataRow("codigo"))
            End If
        Next
        oDB.Close()

        a.ShowDialog()

    End Sub

    ''' <summary>
    ''' Closing this form ends its message loop and all the handlers in it.
    ''' </summary>
    Private Sub QMenuItem15_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem15.MenuItemActivated
        Me.Close()
    End Sub

    Private Sub QMenuItem19_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem19.MenuItemActivated
        Dim c As New CadastroMateria


        c.ShowDialog()
    End Sub

    ''' <summary>
    ''' The presence of arqaula.aul under dir decides whether the manual opens, not the presence of
    ''' the manual file itself. If the marker is missing, nothing happens. When it is present,
    ''' editando gets the full path, dir &amp; "\materias\MANUAL DO ALUNO.rtf", and quitovendo gets
    ''' the title before the editor loads the file and opens modally.
    ''' </summary>
    Private Sub QMenuItem26_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem26.MenuItemActivated

        arquivo = "\materias\MANUAL DO ALUNO.rtf"


        Dim pasta As String
        pasta = dir & "\arqaula.aul"


        If System.IO.File.Exists(pasta) Then
            Dim r As New criandoED
            editando = dir & arquivo
            quitovendo = "Manual do Aluno".ToString()
            r.Ed.LoadFile(dir & arquivo, RichTextBoxStreamType.RichText)
            r.ShowDialog()

        End If
    End Sub

    Private Sub QMenuItem27_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem27.MenuItemActivated
        Dim c As New CadastroAula

        c.ShowDialog()
    End Sub

    Private Sub QMenuItem29_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem29.MenuItemActivated
        Dim c As New procuraAula

        c.ShowDialog()
    End Sub


    Private Sub QMenuItem6_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem6.MenuItemActivated
        Dim b As New biblio
        b.ShowDialog()

    End Sub

    ''' <summary>
    ''' The Ca dialog is filled from the first row that the USUARIO query returns, and any further
    ''' rows are never read. The connection follows the same close, reopen and close pattern as the
    ''' agenda handlers.
    ''' </summary>
    Private Sub QMenuItem9_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem9.MenuItemActivated
        Dim c As New Ca

        oDB.Close()
        AbrirBanco()
        ' Any exception inside the block is caught and ignored, for example when Read finds no row
        ' or a column is missing or null. Fields assigned before the failure keep their new
        ' values, R.Close is skipped, and the dialog still opens after oDB.Close.
        Try
            Dim lista As OleDb.OleDbCommand
            lista = New OleDb.OleDbCommand("select * from USUARIO ", oDB)

            Dim R As OleDb.OleDbDataReader

            R = lista.ExecuteReader()
            Dim carregou As String

            R.Read()
            ' Each column is copied straight into a control, so a DBNull value in any column
            ' raises an exception and stops the copying at that point.
            Ca.TextBox1.Text = R.Item("NOME")
            Ca.DateTimePicker1.Text = R.Item("NASCIMENTO")
            Ca.TextBox2.Text = R.Item("ESTADOCIVIL")
            Ca.ComboBox1.Text = R.Item("SEXO")
            Ca.Textbox4.Text = R.Item("CPF")
            Ca.TextBox5.Text = R.Item("EMAIL")
            Ca.TextBox6.Text = R.Item("ENDERECO")
            Ca.TextBox7.Text = R.Item("NUMERO")
            Ca.TextBox8.Text = R.Item("BAIRRO")
            Ca.TextBox9.Text = R.Item("COMPLEMENTO")
            Ca.TextBox10.Text = R.Item("CIDADE")
            Ca.TextBox11.Text = R.Item("ESTADO")
            Ca.TextBox12.Text = R.Item("CEP")
            Ca.TextBox13.Text = R.Item("PROFISSAO")
            Ca.TextBox14.Text = R.Item("TELEFONE")
            Ca.TextBox3.Text = R.Item("CA1")
            Ca.TextBox15.Text = R.Item("CA2")
            Ca.TextBox16.Text = R.Item("CA3")
            Ca.TextBox17.Text = R.Item("RODAP")
            carregou = R.Item("logo")
            ' The logo loads only when the stored path exists. The image is copied so the file
            ' is not kept open.
            If System.IO.File.Exists(carregou) Then
                ' The previous picture is disposed before it is replaced, which releases its
                ' resources instead of leaving them for the garbage collector.
                If Ca.cara.Image IsNot Nothing Then Ca.cara.Image.Dispose()
                Using img As Image = Image.FromFile(R.Item("logo"))
                    Ca.cara.Image = New Bitmap(img)
                End Using
            End If
            R.Close()
        Catch ex As Exception

        End Try
        oDB.Close()

        ' The dialog opens whether or not the load succeeded.
        Ca.ShowDialog()

    End Sub


    Private Sub QMenuItem129_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem129.MenuItemActivated
        Dim s As New sobre
        s.ShowDialog()

    End Sub

    Private Sub QMainMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QMainMenu1.Click

    End Sub

    ''' <summary>
    ''' This is the same lingua load as KryptonButton15, with both rich text files read from dir
    ''' before the modal dialog appears.
    ''' </summary>
    Private Sub QMenuItem13_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem13.MenuItemActivated
        Dim l As New lingua
        l.introducao.LoadFile(dir & "\lingua\Língua Introdução.rtf", RichTextBoxStreamType.RichText)
        l.hipoglossoR.LoadFile(dir & "\lingua\A Região do Hipoglosso.rtf", RichTextBoxStreamType.RichText)

        l.ShowDialog()
    End Sub

    ''' <summary>
    ''' This menu item and KryptonButton16 both open a new sindromeS dialog modally.
    ''' </summary>
    Private Sub QMenuItem12_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem12.MenuItemActivated
        Dim s As New sindromeS

        s.ShowDialog()

    End Sub
End Class
End Namespace
