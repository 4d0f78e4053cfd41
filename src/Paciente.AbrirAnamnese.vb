Imports System.Data.OleDb

Partial Public Class Paciente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the Anamnese form for the consultation selected in descricao and fills it from the
    ''' ficha, fichaa, ficha3, fichab, ficha1, outro, pulso, dor and tratamento tables, then shows
    ''' it modally. Each table is loaded in its own Try, so a failure in one leaves that section
    ''' partly filled and moves on to the next.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' A new Anamnese form is built on every click, so each control that no block below assigns
        ' keeps whatever value the form starts with, and nothing from an earlier opening carries
        ' over. The instance is shown only at the very end, after every block has loaded or
        ' failed, so the user never sees it half-filled. If the selection check below exits early,
        ' this instance is dropped without ever being shown.
        Dim aname As New Anamnese()
        ' These copy the patient screen's current values into variables declared outside this
        ' method, before any data is loaded.
        t1 = TextBox1.Text
        t2 = TextBox2.Text
        t3 = TextBox3.Text
        t8 = TextBox8.Text
        t10 = TextBox10.Text
        t7 = TextBox7.Text
        ' With MaskedTextBox's default TextMaskFormat, the text copied into m3 and m1 includes the
        ' mask's literal characters as well as the typed characters.
        m3 = MaskedTextBox3.Text
        t9 = TextBox9.Text
        m1 = MaskedTextBox1.Text
        ' MaskedTextBox2 must hold text CDate accepts. This line is outside any Try, so invalid
        ' text throws before the form is built or any table is read.
        m2 = CDate(MaskedTextBox2.Text)
        t4 = TextBox4.Text
        t5 = TextBox5.Text
        ' codigu1 is set from codigu.Text here and set again from the same control after the
        ' selection check, so it ends up holding the control's text as read at that later point.
        codigu1 = codigu.Text

        t6 = TextBox6.Text
        m4 = MaskedTextBox4.Text
        c1 = ComboBox1.Text

        Dim nome As String
        Dim contafoto1 As String
        ' agora is declared as String, so assigning DateTime.Now turns the moment into text using
        ' VB's conversion rules, which follow the current culture's date and time format.
        Dim agora As String
        Dim dia As String
        ' oDataReader starts as Nothing, so the guard before the first ExecuteReader skips Close.
        ' After that, each parameterised block closes the reader left by the block before it,
        ' because an OleDb connection serves only one open data reader at a time. A block that
        ' fails after its ExecuteReader leaves its reader open until the next guard closes it.
        Dim oDataReader As OleDbDataReader
        ' paciente keeps the text exactly as typed, with its casing and any surrounding spaces.
        ' Only this raw copy goes to the Anamnese form, while every query uses nome.
        Dim paciente As String = TextBox1.Text
        Dim pacienteass As String
        Dim mes As String
        Dim ano As String
        Dim datahoje As String
        Dim oCommand As OleDbCommand
        ' sSQL2 is reused for ficha, fichaa, ficha3, fichab and both ficha1 reads, and each block
        ' overwrites it before building its command. sSQL3, sSQL4, sSQL16 and sSQL17 each belong
        ' to a single block.
        Dim sSQL2 As String
        Dim sSQL3 As String
        Dim sSQL4 As String
        Dim sSQL16 As String
        Dim sSQL17 As String

        ' This is set before any query runs, so the Anamnese form shows the patient name even when
        ' every table below fails to load.
        aname.TextBox1.Text = paciente
        ' contafoto1 holds "1", the column argument passed to every
        ' GetSelectedColumnItemsInListView call in this method. Changing it changes the key used
        ' for all nine tables at once.
        contafoto1 = "1"
        For Each itm As ListViewItem In descricao.SelectedItems

            ' The loop body runs once per selected row but makes the same call each time, so
            ' iDSelect ends with the result of the last call. With nothing selected the body never
            ' runs, and iDSelect keeps whatever value it held before this click.
            iDSelect = GetSelectedColumnItemsInListView(descricao, contafoto1.ToString)
        Next
        ' Queries match on this normalised form, while the Anamnese form shows the raw text. For
        ' example, " abc " is shown as typed but searched as "ABC".
        nome = TextBox1.Text.ToUpper.Trim
        ' Day and month have two digits each, as in the key that "Fazer avaliação" writes.
        agora = DateTime.Now
        dia = DateTime.Now.ToString("dd")
        mes = DateTime.Now.ToString("MM")
        ano = DateTime.Now.Year
        ' Worked example: on day 5 of month 3, dia is "05" and mes is "03", so datahoje is "0503"
        ' followed by the four digits of the year, eight characters in all. ano is assigned from
        ' the Integer Year and becomes a String on assignment, so it carries no padding.
        datahoje = Trim(dia) & Trim(mes) & Trim(ano)

        ' An empty result stops the method here. Button4 is greyed out and no query runs, so the
        ' form is never shown.
        pacienteass = GetSelectedColumnItemsInListView(descricao, contafoto1.ToString)
        If pacienteass = "" Then
            ' Nothing in this method sets Button4.Enabled back to True. After one click with no
            ' usable selection, the button stays disabled and grey until something outside this
            ' method enables it again.
            Button4.Enabled = False
            Button4.ForeColor = Color.Gray
            Exit Sub
        End If

        ' coisona and tudu1 are declared outside this method. They receive the normalised name and
        ' the same day-month-year digits as datahoje only after the selection check, so an early
        ' exit leaves them with their previous values.
        coisona = nome
        tudu1 = Trim(dia) & Trim(mes) & Trim(ano)
        codigu1 = codigu.Text

        ' AbrirBanco is called straight after Close, so all reads below run on the connection it
        ' leaves in oDB.
        oDB.Close()
        AbrirBanco()

        'inicio codigo de carregar
        Try
            ' OleDb binds "?" placeholders by position, not by name. The two parameters must be
            ' added in the same order as the placeholders: nome first, then busca. The "@nome" and
            ' "@busca" labels play no part in matching.
            sSQL2 = "select * from ficha WHERE nome = ?  AND busca = ?  ORDER BY nome"
            ' A fresh command is created for each table, so parameters added for one query are
            ' never carried into the next.
            oCommand = New OleDbCommand(sSQL2, oDB)
            oCommand.Parameters.AddWithValue("@nome", nome)
            ' Every table in this method is keyed by the same pair: the upper-cased, trimmed name
            ' and the value read from column "1" of the selected row in descricao.
            oCommand.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, contafoto1.ToString))
            If oDataReader IsNot Nothing Then oDataReader.Close()
            ' ExecuteReader needs oDB to be open, which is why the reopen above comes first. If
            ' the connection is not open, the throw lands in this block's Catch, and the message
            ' shows the exception text.
            oDataReader = oCommand.ExecuteReader()
            ' The result of Read() is not checked. If no row matches, the first column access
            ' throws, the Catch says so, and every control in this block keeps its designer value.
            oDataReader.Read()


            ' A null column cannot convert to String or Boolean, so it throws here. The Catch then
            ' skips every assignment after it in this block, so one empty field leaves the rest of
            ' the ficha section unloaded, with a message.
            aname.RichTextBox1.Text = oDataReader("queixaprincipal")
            ' The data column is turned into text by VB's conversion rules, so a Date value
            ' appears in the current culture's date format.
            aname.dt.Text = oDataReader("data")
            aname.RichTextBox2.Text = oDataReader("historico")
            aname.RichTextBox3.Text = oDataReader("medicamentos")
            aname.tud.Text = oDataReader("busca")
            aname.ComboBox3.Text = oDataReader("rosto")
            aname.comodorm.Text = oDataReader("comosono")
            aname.comosaosonhos.Text = oDataReader("comosonho")
            ' Assigning a numeric column to Text converts the number to its string form, so
            ' dormehoras does not need to be a text column for this line to work.
            aname.TextBox6.Text = oDataReader("dormehoras")
            aname.dormerapid.Text = oDataReader("dormer")
            aname.sonh.Text = oDataReader("sonha")
            aname.ComboBox14.Text = oDataReader("apetite")
            aname.ComboBox15.Text = oDataReader("comemuito")
            aname.ComboBox16.Text = oDataReader("refeicoes")
            aname.ComboBox17.Text = oDataReader("sede")
            aname.ComboBox20.Text = oDataReader("sentesede")
            aname.ComboBox18.Text = oDataReader("liquido")
            aname.TextBox10.Text = oDataReader("frequencia")
            aname.ComboBox2.Text = oDataReader("saborboca")
            aname.ComboBox4.Text = oDataReader("corpreferida")
            aname.ComboBox21.Text = oDataReader("saborpreferido")

            aname.ComboBox5.Text = oDataReader("estacao")
            aname.ComboBox22.Text = oDataReader("ouve")

            aname.senteouvidu.Text = oDataReader("senteouvido")
            aname.emoco.Text = oDataReader("emocoes")

            aname.quesenteouvidos.Text = oDataReader("queouvido")
            aname.ComboBox25.Text = oDataReader("enxerga")

            aname.algoolhos.Text = oDataReader("senteolhos")
            aname.sentenosolhos.Text = oDataReader("queolho")
            aname.ComboBox31.Text = oDataReader("gravida")
            aname.TextBox20.Text = oDataReader("gravidatempo")
            ' The column value is converted to the type of escala.Value on assignment. A value
            ' that does not convert throws and skips the rest of this block, including every
            ' checkbox below it.
            aname.escala.Value = oDataReader("escala")

            aname.TextBox2.Text = oDataReader("duracaom")
            aname.RichTextBox4.Text = oDataReader("situacaodor")
            ' Each column is converted to Boolean for Checked, so the stored value must be one VB
            ' can convert, such as a yes/no field.
            aname.CheckBox121.Checked = oDataReader("cabelo1")
            aname.CheckBox120.Checked = oDataReader("cabelo2")
            aname.CheckBox119.Checked = oDataReader("cabelo3")
            aname.CheckBox118.Checked = oDataReader("cabelo4")
            aname.CheckBox134.Checked = oDataReader("cabelo5")
            aname.CheckBox138.Checked = oDataReader("cabelo6")
            aname.CheckBox139.Checked = oDataReader("cabelo7")


            ' The transp, fezes, urina and mens columns read here as Booleans are read a second
            ' time further down through "True" string checks. Those later checks can only set a
            ' box to checked, so wherever this assignment ran, they leave the box as it is now.
            aname.CheckBox198.Checked = oDataReader("transp1")
            aname.CheckBox197.Checked = oDataReader("transp2")
            aname.CheckBox196.Checked = oDataReader("transp3")
            aname.CheckBox195.Checked = oDataReader("transp4")
            aname.CheckBox194.Checked = oDataReader("transp5")
            aname.CheckBox193.Checked = oDataReader("transp6")
            aname.CheckBox104.Checked = oDataReader("transp7")
            aname.CheckBox203.Checked = oDataReader("transp8")
            aname.CheckBox202.Checked = oDataReader("transp9")
            aname.CheckBox201.Checked = oDataReader("transp10")
            aname.CheckBox200.Checked = oDataReader("transp11")
            aname.CheckBox199.Checked = oDataReader("transp12")
            aname.CheckBox192.Checked = oDataReader("transp13")
            aname.CheckBox103.Checked = oDataReader("transp14")

            aname.CheckBox209.Checked = oDataReader("fezes1")
            aname.CheckBox111.Checked = oDataReader("fezes2")
            aname.CheckBox110.Checked = oDataReader("fezes3")
            aname.CheckBox109.Checked = oDataReader("fezes4")
            aname.CheckBox108.Checked = oDataReader("fezes5")
            aname.CheckBox107.Checked = oDataReader("fezes6")
            aname.CheckBox214.Checked = oDataReader("fezes7")
            aname.CheckBox213.Checked = oDataReader("fezes8")
            aname.CheckBox212.Checked = oDataReader("fezes9")
            aname.CheckBox106.Checked = oDataReader("fezes10")
            aname.CheckBox210.Checked = oDataReader("fezes11")


            aname.CheckBox129.Checked = oDataReader("urina1")
            aname.CheckBox128.Checked = oDataReader("urina2")
            aname.CheckBox127.Checked = oDataReader("urina3")
            aname.CheckBox126.Checked = oDataReader("urina4")
            aname.CheckBox113.Checked = oDataReader("urina5")
            aname.CheckBox125.Checked = oDataReader("urina6")
            aname.CheckBox124.Checked = oDataReader("urina7")
            aname.CheckBox123.Checked = oDataReader("urina8")
            aname.CheckBox122.Checked = oDataReader("urina9")
            aname.CheckBox215.Checked = oDataReader("urina10")

            aname.CheckBox137.Checked = oDataReader("mens1")
            aname.CheckBox136.Checked = oDataReader("mens2")
            aname.CheckBox249.Checked = oDataReader("mens3")
            aname.CheckBox130.Checked = oDataReader("mens4")
            aname.CheckBox132.Checked = oDataReader("mens5")
            aname.CheckBox133.Checked = oDataReader("mens6")
            aname.CheckBox218.Checked = oDataReader("mens7")
            aname.CheckBox135.Checked = oDataReader("mens8")
            aname.CheckBox221.Checked = oDataReader("mens9")
            aname.CheckBox220.Checked = oDataReader("mens10")
            aname.CheckBox219.Checked = oDataReader("mens11")
            aname.CheckBox223.Checked = oDataReader("mens12")
            aname.CheckBox224.Checked = oDataReader("mens13")
            aname.CheckBox225.Checked = oDataReader("mens14")
            aname.CheckBox211.Checked = oDataReader("mens15")
            ' This runs only if every earlier column in this block converted without error.
            aname.PictureBox8.Image = My.Resources.Resources.branco


            ' These checks only ever set a box to checked, never clear it. A value other than
            ' "True" leaves the box as the designer left it.
            If oDataReader("fala1") = "True" Then
                aname.CheckBox87.Checked = True

            End If

            If oDataReader("fala2") = "True" Then
                aname.CheckBox88.Checked = True

            End If

            If oDataReader("fala3") = "True" Then
                aname.CheckBox90.Checked = True

            End If

            If oDataReader("fala4") = "True" Then
                aname.CheckBox89.Checked = True

            End If

            If oDataReader("fala5") = "True" Then
                aname.CheckBox91.Checked = True

            End If

            If oDataReader("fala6") = "True" Then
                aname.CheckBox99.Checked = True

            End If

            If oDataReader("fala7") = "True" Then
                aname.CheckBox100.Checked = True

            End If


            If oDataReader("fala8") = "True" Then
                aname.CheckBox105.Checked = True

            End If

            If oDataReader("fala9") = "True" Then
                aname.CheckBox102.Checked = True

            End If

            If oDataReader("fala10") = "True" Then
                aname.CheckBox101.Checked = True

            End If

            ' fala1 to fala10 and resp1 to resp17 are read only through these string checks,
            ' unlike the transp group. A stored value other than "True" leaves the matching box as
            ' the form started. These lines run only if every Boolean assignment above succeeded.
            If oDataReader("resp1") = "True" Then
                aname.CheckBox96.Checked = True

            End If

            If oDataReader("resp2") = "True" Then
                aname.CheckBox148.Checked = True

            End If


            If oDataReader("resp3") = "True" Then
                aname.CheckBox147.Checked = True

            End If

            If oDataReader("resp4") = "True" Then
                aname.CheckBox93.Checked = True

            End If


            If oDataReader("resp5") = "True" Then
                aname.CheckBox94.Checked = True

            End If


            If oDataReader("resp6") = "True" Then
                aname.CheckBox98.Checked = True

            End If


            If oDataReader("resp7") = "True" Then
                aname.CheckBox97.Checked = True

            End If


            If oDataReader("resp8") = "True" Then
                aname.CheckBox146.Checked = True

            End If

            If oDataReader("resp9") = "True" Then
                aname.CheckBox92.Checked = True

            End If


            If oDataReader("resp10") = "True" Then
                aname.CheckBox205.Checked = True

            End If


            If oDataReader("resp11") = "True" Then
                aname.CheckBox206.Checked = True

            End If

            If oDataReader("resp12") = "True" Then
                aname.CheckBox95.Checked = True

            End If

            If oDataReader("resp13") = "True" Then
                aname.CheckBox151.Checked = True

            End If

            If oDataReader("resp14") = "True" Then
                aname.CheckBox150.Checked = True

            End If

            If oDataReader("resp15") = "True" Then
                aname.CheckBox149.Checked = True

            End If


            If oDataReader("resp16") = "True" Then
                aname.CheckBox208.Checked = True

            End If

            If oDataReader("resp17") = "True" Then
                aname.CheckBox207.Checked = True

            End If

            ' This second pass over transp reads the same columns into the same boxes as the
            ' Boolean assignments higher up. The box-to-column pairs here must stay identical to
            ' those, or one column would end up driving two different boxes.
            If oDataReader("transp1") = "True" Then
                aname.CheckBox198.Checked = True


            End If

            If oDataReader("transp2") = "True" Then
                aname.CheckBox197.Checked = True

            End If

            If oDataReader("transp3") = "True" Then
                aname.CheckBox196.Checked = True


            End If
            If oDataReader("transp4") = "True" Then
                aname.CheckBox195.Checked = True


            End If
            If oDataReader("transp5") = "True" Then
                aname.CheckBox194.Checked = True


            End If
            If oDataReader("transp6") = "True" Then
                aname.CheckBox193.Checked = True


            End If
            If oDataReader("transp7") = "True" Then
                aname.CheckBox104.Checked = True


            End If
            If oDataReader("transp8") = "True" Then
                aname.CheckBox203.Checked = True


            End If
            If oDataReader("transp9") = "True" Then
                aname.CheckBox202.Checked = True


            End If
            If oDataReader("transp10") = "True" Then
                aname.CheckBox201.Checked = True


            End If
            If oDataReader("transp11") = "True" Then
                aname.CheckBox200.Checked = True


            End If
            If oDataReader("transp12") = "True" Then
                aname.CheckBox199.Checked = True


            End If
            If oDataReader("transp13") = "True" Then
                aname.CheckBox192.Checked = True


            End If
            If oDataReader("transp14") = "True" Then
                aname.CheckBox103.Checked = True


            End If

            If oDataReader("fezes1") = "True" Then
                aname.CheckBox209.Checked = True


            End If

            If oDataReader("fezes2") = "True" Then
                aname.CheckBox111.Checked = True


            End If
            If oDataReader("fezes3") = "True" Then
                aname.CheckBox110.Checked = True


            End If
            If oDataReader("fezes4") = "True" Then
                aname.CheckBox109.Checked = True


            End If
            If oDataReader("fezes5") = "True" Then
                aname.CheckBox108.Checked = True


            End If
            If oDataReader("fezes6") = "True" Then
                aname.CheckBox107.Checked = True


            End If
            If oDataReader("fezes7") = "True" Then
                aname.CheckBox214.Checked = True


            End If
            If oDataReader("fezes8") = "True" Then
                aname.CheckBox213.Checked = True


            End If
            If oDataReader("fezes9") = "True" Then
                aname.CheckBox212.Checked = True


            End If
            If oDataReader("fezes10") = "True" Then
                aname.CheckBox106.Checked = True


            End If
            If oDataReader("fezes11") = "True" Then
                aname.CheckBox210.Checked = True


            End If

            If oDataReader("urina1") = "True" Then
                aname.CheckBox129.Checked = True


            End If

            If oDataReader("urina2") = "True" Then
                aname.CheckBox128.Checked = True


            End If
            If oDataReader("urina3") = "True" Then
                aname.CheckBox127.Checked = True


            End If
            If oDataReader("urina4") = "True" Then
                aname.CheckBox126.Checked = True


            End If
            If oDataReader("urina5") = "True" Then
                aname.CheckBox113.Checked = True


            End If
            If oDataReader("urina6") = "True" Then
                aname.CheckBox125.Checked = True


            End If
            If oDataReader("urina7") = "True" Then
                aname.CheckBox124.Checked = True


            End If
            If oDataReader("urina8") = "True" Then
                aname.CheckBox123.Checked = True


            End If
            If oDataReader("urina9") = "True" Then
                aname.CheckBox122.Checked = True


            End If
            If oDataReader("urina10") = "True" Then
                aname.CheckBox215.Checked = True


            End If

            If oDataReader("mens1") = "True" Then
                aname.CheckBox137.Checked = True


            End If

            If oDataReader("mens2") = "True" Then
                aname.CheckBox136.Checked = True


            End If
            If oDataReader("mens3") = "True" Then
                aname.CheckBox249.Checked = True


            End If
            If oDataReader("mens4") = "True" Then
                aname.CheckBox130.Checked = True


            End If
            If oDataReader("mens5") = "True" Then
                aname.CheckBox132.Checked = True


            End If
            If oDataReader("mens6") = "True" Then
                aname.CheckBox133.Checked = True


            End If
            If oDataReader("mens7") = "True" Then
                aname.CheckBox218.Checked = True


            End If
            If oDataReader("mens8") = "True" Then
                aname.CheckBox135.Checked = True


            End If
            If oDataReader("mens9") = "True" Then
                aname.CheckBox221.Checked = True


            End If
            If oDataReader("mens10") = "True" Then
                aname.CheckBox220.Checked = True


            End If
            If oDataReader("mens11") = "True" Then
                aname.CheckBox219.Checked = True


            End If

            If oDataReader("mens12") = "True" Then
                aname.CheckBox223.Checked = True


            End If
            If oDataReader("mens13") = "True" Then
                aname.CheckBox224.Checked = True


            End If
            If oDataReader("mens14") = "True" Then
                aname.CheckBox225.Checked = True


            End If
            If oDataReader("mens15") = "True" Then
                aname.CheckBox211.Checked = True


            End If

        Catch ex As Exception
            ' Only this first block reports a failure. Every later Catch in this method is empty,
            ' so a missing row or a bad column in those tables leaves their sections unfilled
            ' without any message.
            MessageBox.Show("Não foi possível carregar a ficha completa: " & ex.Message)
        End Try

        ' A failure anywhere in fichaa is swallowed without a message, and the form is still shown
        ' with the remaining fichaa boxes as it started.
        Try
            ' Same lookup pattern as ficha: first matching row only, and any failed column ends
            ' the block.
            sSQL2 = "select * from fichaa WHERE nome = ?  AND busca = ?  ORDER BY nome"
            oCommand = New OleDbCommand(sSQL2, oDB)
            oCommand.Parameters.AddWithValue("@nome", nome)
            oCommand.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, contafoto1.ToString))
            If oDataReader IsNot Nothing Then oDataReader.Close()
            oDataReader = oCommand.ExecuteReader()
            oDataReader.Read()

            ' Every column here is assigned straight to Checked, so each one must convert to
            ' Boolean. A failure in any of them ends the block and leaves every later fichaa box
            ' unset.
            aname.CheckBox4.Checked = oDataReader("linguac1")
            aname.CheckBox3.Checked = oDataReader("linguac2")
            aname.CheckBox21.Checked = oDataReader("linguac3")
            aname.CheckBox20.Checked = oDataReader("linguac4")
            aname.CheckBox32.Checked = oDataReader("linguac5")
            aname.CheckBox62.Checked = oDataReader("linguac6")
            aname.CheckBox33.Checked = oDataReader("linguac7")
            aname.CheckBox35.Checked = oDataReader("linguac8")
            aname.CheckBox34.Checked = oDataReader("linguac9")
            ' The column read for CheckBox25 is linguac1a, spelled as in the table. No column
            ' named linguac10 is read.
            aname.CheckBox25.Checked = oDataReader("linguac1a")
            aname.CheckBox24.Checked = oDataReader("linguac11")
            aname.CheckBox31.Checked = oDataReader("linguac12")
            aname.CheckBox23.Checked = oDataReader("linguac13")
            aname.CheckBox22.Checked = oDataReader("linguac14")
            aname.CheckBox29.Checked = oDataReader("linguac15")
            aname.CheckBox28.Checked = oDataReader("linguac16")
            aname.CheckBox27.Checked = oDataReader("linguac17")
            aname.CheckBox26.Checked = oDataReader("linguac18")
            aname.CheckBox30.Checked = oDataReader("linguac19")

            aname.CheckBox53.Checked = oDataReader("linguas1")
            aname.CheckBox52.Checked = oDataReader("linguas2")
            aname.CheckBox51.Checked = oDataReader("linguas3")
            aname.CheckBox50.Checked = oDataReader("linguas4")
            aname.CheckBox40.Checked = oDataReader("linguas5")
            aname.CheckBox41.Checked = oDataReader("linguas6")
            aname.CheckBox37.Checked = oDataReader("linguas7")
            aname.CheckBox36.Checked = oDataReader("linguas8")
            aname.CheckBox49.Checked = oDataReader("linguas9")
            aname.CheckBox48.Checked = oDataReader("linguas10")

            aname.CheckBox39.Checked = oDataReader("linguas11")
            aname.CheckBox47.Checked = oDataReader("linguas12")
            aname.CheckBox46.Checked = oDataReader("linguas13")


            aname.CheckBox61.Checked = oDataReader("linguao1")
            aname.CheckBox60.Checked = oDataReader("linguao2")
            aname.CheckBox59.Checked = oDataReader("linguao3")
            aname.CheckBox58.Checked = oDataReader("linguao4")
            aname.CheckBox44.Checked = oDataReader("linguao5")
            aname.CheckBox45.Checked = oDataReader("linguao6")
            aname.CheckBox42.Checked = oDataReader("linguao7")
            aname.CheckBox38.Checked = oDataReader("linguao8")
            aname.CheckBox57.Checked = oDataReader("linguao9")
            aname.CheckBox56.Checked = oDataReader("linguao10")

            aname.CheckBox43.Checked = oDataReader("linguao11")
            aname.CheckBox55.Checked = oDataReader("linguao12")
            aname.CheckBox54.Checked = oDataReader("linguao13")
            aname.CheckBox64.Checked = oDataReader("linguao14")
            aname.CheckBox63.Checked = oDataReader("linguao15")


            ' fisio1 to fisio22 come from fichaa, while fisio23 to fisio26 are read from fichab at
            ' the end of that block.
            aname.CheckBox67.Checked = oDataReader("fisio1")
            aname.CheckBox66.Checked = oDataReader("fisio2")
            aname.CheckBox65.Checked = oDataReader("fisio3")
            aname.CheckBox70.Checked = oDataReader("fisio4")
            aname.CheckBox69.Checked = oDataReader("fisio5")
            aname.CheckBox68.Checked = oDataReader("fisio6")
            aname.CheckBox73.Checked = oDataReader("fisio7")
            aname.CheckBox72.Checked = oDataReader("fisio8")
            aname.CheckBox71.Checked = oDataReader("fisio9")
            aname.CheckBox76.Checked = oDataReader("fisio10")
            aname.CheckBox75.Checked = oDataReader("fisio11")
            aname.CheckBox74.Checked = oDataReader("fisio12")
            aname.CheckBox79.Checked = oDataReader("fisio13")
            aname.CheckBox78.Checked = oDataReader("fisio14")
            aname.CheckBox77.Checked = oDataReader("fisio15")
            aname.CheckBox84.Checked = oDataReader("fisio16")
            aname.CheckBox83.Checked = oDataReader("fisio17")
            aname.CheckBox82.Checked = oDataReader("fisio18")
            aname.CheckBox81.Checked = oDataReader("fisio19")
            aname.CheckBox80.Checked = oDataReader("fisio20")
            aname.CheckBox86.Checked = oDataReader("fisio21")
            aname.CheckBox85.Checked = oDataReader("fisio22")



        Catch ex As Exception

        End Try

        ' ficha3 fills the leucorreia, soluco, olfacao and vertigem boxes. Its Catch is empty, so
        ' one failed column silently leaves that box and every later one in this block unset.
        Try
            sSQL2 = "select * from ficha3 WHERE nome = ?  AND busca = ?  ORDER BY nome"
            oCommand = New OleDbCommand(sSQL2, oDB)
            oCommand.Parameters.AddWithValue("@nome", nome)
            oCommand.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, contafoto1.ToString))
            If oDataReader IsNot Nothing Then oDataReader.Close()
            oDataReader = oCommand.ExecuteReader()
            oDataReader.Read()




            aname.CheckBox227.Checked = oDataReader("leucorreia1")
            aname.CheckBox226.Checked = oDataReader("leucorreia2")
            aname.CheckBox228.Checked = oDataReader("leucorreia3")
            aname.CheckBox222.Checked = oDataReader("leucorreia4")
            aname.CheckBox131.Checked = oDataReader("leucorreia5")
            aname.CheckBox232.Checked = oDataReader("soluco1")
            aname.CheckBox231.Checked = oDataReader("soluco2")
            aname.CheckBox230.Checked = oDataReader("soluco3")
            aname.CheckBox229.Checked = oDataReader("soluco4")
            aname.CheckBox216.Checked = oDataReader("soluco5")
            aname.CheckBox235.Checked = oDataReader("soluco6")
            aname.CheckBox234.Checked = oDataReader("soluco7")
            aname.CheckBox233.Checked = oDataReader("soluco8")
            aname.CheckBox217.Checked = oDataReader("soluco9")
            aname.CheckBox241.Checked = oDataReader("olfacao1")
            aname.CheckBox240.Checked = oDataReader("olfacao2")
            aname.CheckBox239.Checked = oDataReader("olfacao3")
            aname.CheckBox238.Checked = oDataReader("olfacao4")
            aname.CheckBox237.Checked = oDataReader("olfacao5")
            aname.CheckBox236.Checked = oDataReader("olfacao6")

            aname.CheckBox245.Checked = oDataReader("vertigem1")
            aname.CheckBox242.Checked = oDataReader("vertigem2")
            aname.CheckBox204.Checked = oDataReader("vertigem3")
            aname.CheckBox243.Checked = oDataReader("vertigem4")
            aname.CheckBox244.Checked = oDataReader("vertigem5")
            aname.CheckBox251.Checked = oDataReader("vertigem6")


        Catch ex As Exception

        End Try



        ' fichab stores each choice as a text code. For every xi, shu and mo column, "1" checks
        ' the first radio button of its pair and "2" checks the second. Any other value, including
        ' an empty string, checks neither. Any exception ends the block, so the iris checks and
        ' fisio23 to fisio26 further down depend on every pair above loading.
        Try
            sSQL2 = "select * from fichab WHERE nome = ?  AND busca = ?  ORDER BY nome"
            oCommand = New OleDbCommand(sSQL2, oDB)
            oCommand.Parameters.AddWithValue("@nome", nome)
            oCommand.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, contafoto1.ToString))
            If oDataReader IsNot Nothing Then oDataReader.Close()
            oDataReader = oCommand.ExecuteReader()
            oDataReader.Read()


            ' outra tabela
            If oDataReader("xi1") = "1" Then
                ' Example: if xi1 holds "2", the first test fails and RadioButton86 is left alone,
                ' then the second test passes and RadioButton87 is checked. Each code column is
                ' read twice, once for each test.
                aname.RadioButton86.Checked = True

            End If

            If oDataReader("xi1") = "2" Then
                aname.RadioButton87.Checked = True

            End If
            If oDataReader("xi2") = "1" Then
                aname.RadioButton88.Checked = True

            End If
            If oDataReader("xi2") = "2" Then
                aname.RadioButton89.Checked = True

            End If
            ' xi3

            If oDataReader("xi3") = "1" Then
                aname.RadioButton90.Checked = True

            End If
            If oDataReader("xi3") = "2" Then
                aname.RadioButton91.Checked = True

            End If
            ' xi4

            If oDataReader("xi4") = "1" Then
                aname.RadioButton92.Checked = True

            End If
            If oDataReader("xi4") = "2" Then
                aname.RadioButton93.Checked = True

            End If


            ' xi5

            If oDataReader("xi5") = "1" Then
                aname.RadioButton94.Checked = True

            End If
            If oDataReader("xi5") = "2" Then
                aname.RadioButton95.Checked = True

            End If
            ' xi6

            If oDataReader("xi6") = "1" Then
                aname.RadioButton96.Checked = True

            End If
            If oDataReader("xi6") = "2" Then
                aname.RadioButton97.Checked = True

            End If
            ' xi7

            If oDataReader("xi7") = "1" Then
                aname.RadioButton98.Checked = True

            End If
            If oDataReader("xi7") = "2" Then
                aname.RadioButton99.Checked = True

            End If
            ' xi8

            If oDataReader("xi8") = "1" Then
                aname.RadioButton100.Checked = True

            End If
            If oDataReader("xi8") = "2" Then
                aname.RadioButton101.Checked = True

            End If
            ' xi9

            If oDataReader("xi9") = "1" Then
                aname.RadioButton102.Checked = True

            End If
            If oDataReader("xi9") = "2" Then
                aname.RadioButton103.Checked = True

            End If
            ' xi10

            If oDataReader("xi10") = "1" Then
                aname.RadioButton104.Checked = True

            End If
            If oDataReader("xi10") = "2" Then
                aname.RadioButton105.Checked = True

            End If
            ' xi11

            If oDataReader("xi11") = "1" Then
                aname.RadioButton106.Checked = True

            End If
            If oDataReader("xi11") = "2" Then
                aname.RadioButton107.Checked = True

            End If
            ' xi12

            If oDataReader("xi12") = "1" Then
                aname.RadioButton108.Checked = True

            End If
            If oDataReader("xi12") = "2" Then
                aname.RadioButton109.Checked = True

            End If

            ' vaso shu
            If oDataReader("shu1") = "1" Then
                ' The shu buttons are not numbered in sequence. shu4 maps to RadioButton68 and 69,
                ' shu5 to 76 and 77, and shu9 to 84 and 85. This mapping exists only in these
                ' pairs, so any change to the form's buttons has to be matched here.
                aname.RadioButton61.Checked = True

            End If
            If oDataReader("shu1") = "2" Then
                aname.RadioButton63.Checked = True

            End If

            If oDataReader("shu2") = "1" Then
                aname.RadioButton62.Checked = True

            End If
            If oDataReader("shu2") = "2" Then
                aname.RadioButton64.Checked = True

            End If

            If oDataReader("shu3") = "1" Then
                aname.RadioButton65.Checked = True

            End If
            If oDataReader("shu3") = "2" Then
                aname.RadioButton66.Checked = True

            End If

            If oDataReader("shu4") = "1" Then
                aname.RadioButton68.Checked = True

            End If
            If oDataReader("shu4") = "2" Then
                aname.RadioButton69.Checked = True

            End If

            If oDataReader("shu5") = "1" Then
                aname.RadioButton76.Checked = True

            End If
            If oDataReader("shu5") = "2" Then
                aname.RadioButton77.Checked = True

            End If

            If oDataReader("shu6") = "1" Then
                aname.RadioButton74.Checked = True

            End If
            If oDataReader("shu6") = "2" Then
                aname.RadioButton75.Checked = True

            End If

            If oDataReader("shu7") = "1" Then
                aname.RadioButton72.Checked = True

            End If
            If oDataReader("shu7") = "2" Then
                aname.RadioButton73.Checked = True

            End If

            If oDataReader("shu8") = "1" Then
                aname.RadioButton70.Checked = True

            End If
            If oDataReader("shu8") = "2" Then
                aname.RadioButton71.Checked = True

            End If

            If oDataReader("shu9") = "1" Then
                aname.RadioButton84.Checked = True

            End If
            If oDataReader("shu9") = "2" Then
                aname.RadioButton85.Checked = True

            End If

            If oDataReader("shu10") = "1" Then
                aname.RadioButton82.Checked = True

            End If
            If oDataReader("shu10") = "2" Then
                aname.RadioButton83.Checked = True

            End If

            If oDataReader("shu11") = "1" Then
                aname.RadioButton80.Checked = True

            End If
            If oDataReader("shu11") = "2" Then
                aname.RadioButton81.Checked = True

            End If

            If oDataReader("shu12") = "1" Then
                aname.RadioButton78.Checked = True

            End If
            If oDataReader("shu12") = "2" Then
                aname.RadioButton79.Checked = True

            End If

            ' mo1 to mo3 use RadioButton128 to 133, then mo4 jumps to 152, and mo12 ends at 169.
            ' As with shu, these pairs are the only record of which button belongs to which
            ' column.
            If oDataReader("mo1") = "1" Then
                aname.RadioButton128.Checked = True

            End If

            If oDataReader("mo1") = "2" Then
                aname.RadioButton129.Checked = True

            End If

            If oDataReader("mo2") = "1" Then
                aname.RadioButton130.Checked = True

            End If

            If oDataReader("mo2") = "2" Then
                aname.RadioButton131.Checked = True

            End If

            If oDataReader("mo3") = "1" Then
                aname.RadioButton132.Checked = True

            End If

            If oDataReader("mo3") = "2" Then
                aname.RadioButton133.Checked = True

            End If

            If oDataReader("mo4") = "1" Then
                aname.RadioButton152.Checked = True

            End If

            If oDataReader("mo4") = "2" Then
                aname.RadioButton153.Checked = True

            End If

            If oDataReader("mo5") = "1" Then
                aname.RadioButton154.Checked = True

            End If

            If oDataReader("mo5") = "2" Then
                aname.RadioButton155.Checked = True

            End If

            If oDataReader("mo6") = "1" Then
                aname.RadioButton156.Checked = True

            End If

            If oDataReader("mo6") = "2" Then
                aname.RadioButton157.Checked = True

            End If

            If oDataReader("mo7") = "1" Then
                aname.RadioButton158.Checked = True

            End If

            If oDataReader("mo7") = "2" Then
                aname.RadioButton159.Checked = True

            End If

            If oDataReader("mo8") = "1" Then
                aname.RadioButton160.Checked = True

            End If

            If oDataReader("mo8") = "2" Then
                aname.RadioButton161.Checked = True

            End If

            If oDataReader("mo9") = "1" Then
                aname.RadioButton162.Checked = True

            End If

            If oDataReader("mo9") = "2" Then
                aname.RadioButton163.Checked = True

            End If

            If oDataReader("mo10") = "1" Then
                aname.RadioButton164.Checked = True

            End If

            If oDataReader("mo10") = "2" Then
                aname.RadioButton165.Checked = True

            End If

            If oDataReader("mo11") = "1" Then
                aname.RadioButton166.Checked = True

            End If

            If oDataReader("mo11") = "2" Then
                aname.RadioButton167.Checked = True

            End If

            If oDataReader("mo12") = "1" Then
                aname.RadioButton168.Checked = True

            End If

            If oDataReader("mo12") = "2" Then
                aname.RadioButton169.Checked = True

            End If

            ' As with the fala checks, only "True" sets a box here; nothing is unchecked.
            If oDataReader("iris1") = "True" Then
                aname.CheckBox1.Checked = True


            End If
            If oDataReader("iris2") = "True" Then
                aname.CheckBox2.Checked = True


            End If
            If oDataReader("iris3") = "True" Then
                aname.CheckBox6.Checked = True


            End If
            If oDataReader("iris4") = "True" Then
                aname.CheckBox5.Checked = True


            End If
            If oDataReader("iris5") = "True" Then
                aname.CheckBox10.Checked = True


            End If
            If oDataReader("iris6") = "True" Then
                aname.CheckBox9.Checked = True


            End If
            If oDataReader("iris7") = "True" Then
                aname.CheckBox8.Checked = True


            End If

            If oDataReader("iris8") = "True" Then
                aname.CheckBox7.Checked = True


            End If
            If oDataReader("iris9") = "True" Then
                aname.CheckBox14.Checked = True


            End If
            If oDataReader("iris10") = "True" Then
                aname.CheckBox13.Checked = True


            End If
            If oDataReader("iris11") = "True" Then
                aname.CheckBox12.Checked = True


            End If
            If oDataReader("iris12") = "True" Then
                aname.CheckBox11.Checked = True


            End If
            If oDataReader("iris13") = "True" Then
                aname.CheckBox18.Checked = True

            End If

            If oDataReader("iris14") = "True" Then
                aname.CheckBox17.Checked = True


            End If
            If oDataReader("iris15") = "True" Then
                aname.CheckBox16.Checked = True


            End If
            If oDataReader("iris16") = "True" Then
                aname.CheckBox15.Checked = True


            End If
            If oDataReader("iris17") = "True" Then
                aname.CheckBox19.Checked = True


            End If

            If oDataReader("iris18") = "True" Then
                ' iris18 maps to CheckBox257, while the rest of the iris group uses CheckBox1 to
                ' CheckBox19. As with the others, only "True" checks it.
                aname.CheckBox257.Checked = True


            End If

            ' These four Boolean assignments run last in the fichab block, so they are reached
            ' only if every radio pair and iris check above succeeded. A failure in any of them
            ' ends the block but leaves the earlier controls set.
            aname.CheckBox253.Checked = oDataReader("fisio23")
            aname.CheckBox254.Checked = oDataReader("fisio24")
            aname.CheckBox255.Checked = oDataReader("fisio25")
            aname.CheckBox256.Checked = oDataReader("fisio26")


        Catch ex As Exception

        End Try

        Try
            ' This first read of ficha1 fills only the two yin-yang boxes. A failure here does not
            ' stop the later full ficha1 read.
            sSQL2 = "select * from ficha1 WHERE nome = ?  AND busca = ?  ORDER BY nome"
            oCommand = New OleDbCommand(sSQL2, oDB)
            oCommand.Parameters.AddWithValue("@nome", nome)
            oCommand.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, contafoto1.ToString))
            If oDataReader IsNot Nothing Then oDataReader.Close()
            oDataReader = oCommand.ExecuteReader()
            oDataReader.Read()


            ' If this first read fails, the second ficha1 read below can still fill these two
            ' boxes. If it succeeds, the second read sets them again from the same columns.
            aname.ComboBox8.Text = oDataReader("yinyang")
            aname.ComboBox19.Text = oDataReader("equilibrioyinyang")
        Catch ex As Exception

        End Try

        Try
            ' Quotes are doubled because these values are spliced into the SQL text rather than
            ' bound as parameters. Doubling each ' keeps the value inside its string literal.
            sSQL16 = "select * from outro WHERE nome = '" & nome.Replace("'", "''") & "' AND busca = '" & GetSelectedColumnItemsInListView(descricao, contafoto1.ToString).Replace("'", "''") & "'"
            ' CarregarDataSet receives finished SQL text with both key values already embedded, so
            ' no parameters are involved for outro, dor or tratamento.
            CarregarDataSet(sSQL16)
            ' The loop reads oDataTable after CarregarDataSet, so that table must hold this
            ' query's rows by this point.
            For Each oDataRow In oDataTable.Rows
                ' sintomaspaciente is not cleared first, so any items already in it stay ahead of
                ' these rows. A row failing mid-way leaves a partial item and ends the loop.
                Dim paax As ListViewItem = aname.sintomaspaciente.Items.Add(oDataRow.Item("dor"))
                ' Subitems are added in the order of the list view's columns. Changing this order
                ' shifts every column to the right of it.
                paax.SubItems.Add(oDataRow.Item("orgao1"))
                paax.SubItems.Add(oDataRow.Item("valor1"))
                paax.SubItems.Add(oDataRow.Item("tecnica1"))
                paax.SubItems.Add(oDataRow.Item("orgao2"))
                paax.SubItems.Add(oDataRow.Item("vav"))
                ' DataRow lookup by column name ignores case when no two columns differ only by
                ' case, so "Tecnica2" and "Tecnica3" find their columns whatever capitalisation
                ' the table uses.
                paax.SubItems.Add(oDataRow.Item("Tecnica2"))


                paax.SubItems.Add(oDataRow.Item("orgao3"))
                paax.SubItems.Add(oDataRow.Item("vav3"))
                paax.SubItems.Add(oDataRow.Item("Tecnica3"))
            Next
        Catch ex As Exception

        End Try
        ' pulso failures are silent. Each column here is converted to Boolean for a radio button's
        ' Checked, so a value that does not convert ends the block and leaves every later button
        ' as the form started.
        Try
            sSQL3 = "select * from pulso WHERE nome = ?  AND busca = ?  ORDER BY nome"
            oCommand = New OleDbCommand(sSQL3, oDB)
            oCommand.Parameters.AddWithValue("@nome", nome)
            oCommand.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, contafoto1.ToString))
            If oDataReader IsNot Nothing Then oDataReader.Close()
            oDataReader = oCommand.ExecuteReader()
            oDataReader.Read()

            ' Rows in pulso are Boolean per button. If buttons in a group share a container, a
            ' later True clears an earlier one, because a checked radio button unchecks its
            ' siblings.
            aname.RadioButton1.Checked = oDataReader("idp")
            aname.RadioButton2.Checked = oDataReader("idf")

            aname.RadioButton4.Checked = oDataReader("id1")
            aname.RadioButton5.Checked = oDataReader("id2")
            aname.RadioButton6.Checked = oDataReader("id3")

            ' Assignments run from top to bottom, so within one container the last True wins. For
            ' example, with vb1 and vb3 both True, RadioButton14 is checked first and then cleared
            ' when RadioButton13 is checked, and the form shows vb3.
            aname.RadioButton8.Checked = oDataReader("vbp")
            aname.RadioButton9.Checked = oDataReader("vbf")

            aname.RadioButton14.Checked = oDataReader("vb1")
            aname.RadioButton15.Checked = oDataReader("vb2")
            aname.RadioButton13.Checked = oDataReader("vb3")

            aname.RadioButton10.Checked = oDataReader("bp")
            aname.RadioButton11.Checked = oDataReader("bf")

            aname.RadioButton7.Checked = oDataReader("b1")
            aname.RadioButton12.Checked = oDataReader("b2")
            aname.RadioButton3.Checked = oDataReader("b3")

            aname.RadioButton23.Checked = oDataReader("cp")
            aname.RadioButton24.Checked = oDataReader("cf")

            aname.RadioButton29.Checked = oDataReader("c1")
            aname.RadioButton30.Checked = oDataReader("c2")
            aname.RadioButton28.Checked = oDataReader("c3")

            aname.RadioButton21.Checked = oDataReader("fp")
            aname.RadioButton22.Checked = oDataReader("ff")

            aname.RadioButton26.Checked = oDataReader("f1")
            aname.RadioButton27.Checked = oDataReader("f2")
            aname.RadioButton25.Checked = oDataReader("f3")

            aname.RadioButton19.Checked = oDataReader("rp")
            aname.RadioButton20.Checked = oDataReader("rf")

            aname.RadioButton17.Checked = oDataReader("r1")
            aname.RadioButton18.Checked = oDataReader("r2")
            aname.RadioButton16.Checked = oDataReader("r3")

            aname.RadioButton38.Checked = oDataReader("igp")
            aname.RadioButton39.Checked = oDataReader("igf")

            aname.RadioButton44.Checked = oDataReader("ig1")
            aname.RadioButton45.Checked = oDataReader("ig2")
            aname.RadioButton43.Checked = oDataReader("ig3")

            aname.RadioButton36.Checked = oDataReader("ep")
            aname.RadioButton37.Checked = oDataReader("ef")

            aname.RadioButton41.Checked = oDataReader("e1")
            aname.RadioButton42.Checked = oDataReader("e2")
            aname.RadioButton40.Checked = oDataReader("e3")

            aname.RadioButton34.Checked = oDataReader("tap")
            aname.RadioButton35.Checked = oDataReader("taf")

            aname.RadioButton32.Checked = oDataReader("ta1")
            aname.RadioButton33.Checked = oDataReader("ta2")
            aname.RadioButton31.Checked = oDataReader("ta3")

            aname.RadioButton53.Checked = oDataReader("pp")
            aname.RadioButton54.Checked = oDataReader("pf")

            aname.RadioButton59.Checked = oDataReader("p1")
            aname.RadioButton60.Checked = oDataReader("p2")
            aname.RadioButton58.Checked = oDataReader("p3")

            aname.RadioButton51.Checked = oDataReader("bpp")
            aname.RadioButton52.Checked = oDataReader("bpf")

            aname.RadioButton56.Checked = oDataReader("bp1")
            aname.RadioButton57.Checked = oDataReader("bp2")
            aname.RadioButton55.Checked = oDataReader("bp3")

            aname.RadioButton49.Checked = oDataReader("pcp")
            aname.RadioButton50.Checked = oDataReader("pcf")

            aname.RadioButton47.Checked = oDataReader("pc1")
            aname.RadioButton48.Checked = oDataReader("pc2")
            aname.RadioButton46.Checked = oDataReader("pc3")


        Catch ex As Exception

        End Try


        ' dor is keyed like the other tables but built as SQL text with its quotes doubled, as in
        ' the outro block. Its Catch is empty.
        Try
            ' Rows come sorted by dor, and that is the order they appear in dorpaciente.
            sSQL4 = "select * from dor  WHERE nome = '" & nome.Replace("'", "''") & "'  AND busca = '" & GetSelectedColumnItemsInListView(descricao, contafoto1.ToString).Replace("'", "''") & "'  ORDER BY dor"
            CarregarDataSet(sSQL4)
            ' Clearing first means only this consultation's rows are listed. If the query fails
            ' before this line, the list keeps its earlier items.
            aname.dorpaciente.Items.Clear()

            For Each oDataRow In oDataTable.Rows
                ' Each item carries nine columns: the dor text, then orgao and valor for slots 1
                ' to 4, in that order. Here the values come from valor1 to valor4, whereas outro
                ' takes its second and third values from vav and vav3.
                Dim daor As ListViewItem = aname.dorpaciente.Items.Add(oDataRow.Item("dor"))

                daor.SubItems.Add(oDataRow.Item("orgao1"))
                daor.SubItems.Add(oDataRow.Item("valor1"))

                daor.SubItems.Add(oDataRow.Item("orgao2"))
                daor.SubItems.Add(oDataRow.Item("valor2"))

                daor.SubItems.Add(oDataRow.Item("orgao3"))

                daor.SubItems.Add(oDataRow.Item("valor3"))


                daor.SubItems.Add(oDataRow.Item("orgao4"))
                daor.SubItems.Add(oDataRow.Item("valor4"))

            Next
        Catch ex As Exception

        End Try
        ' The connection is reset again here, before the treatment and ficha1 reads.
        oDB.Close()
        ' After this Close, the reader still held from the pulso block can no longer be read,
        ' though the guard in the second ficha1 block still calls Close on it. Reopening gives the
        ' tratamento and second ficha1 reads a connection with no reader attached.
        AbrirBanco()


        ' A failure here leaves pontostratado as the form started and shows no message.
        Try
            ' Treated points are listed in order of tecnica.
            sSQL17 = "select * from tratamento  WHERE nome = '" & nome.Replace("'", "''") & "'  AND busca = '" & GetSelectedColumnItemsInListView(descricao, contafoto1.ToString).Replace("'", "''") & "'  ORDER BY tecnica"
            CarregarDataSet(sSQL17)
            ' The list is cleared only after CarregarDataSet returns, so a throw from that call
            ' leaves any starting items in place.
            aname.pontostratado.Items.Clear()

            For Each oDataRow In oDataTable.Rows
                ' Each item shows three columns in this order: ponto, acao, tecnica.
                Dim daor As ListViewItem = aname.pontostratado.Items.Add(oDataRow.Item("ponto"))

                daor.SubItems.Add(oDataRow.Item("acao"))
                daor.SubItems.Add(oDataRow.Item("tecnica"))

            Next
        Catch ex As Exception

        End Try
        ' This second ficha1 read sets the same two yin-yang boxes again, so the form ends up
        ' showing these values. All other ficha1 fields are loaded only here.
        Try
            ' This read uses the same key as every other table. A failure part way through keeps
            ' the fields assigned before it and leaves everything after it as the form started,
            ' with no message.
            sSQL2 = "select * from ficha1 WHERE nome = ?  AND busca = ?  ORDER BY nome"
            oCommand = New OleDbCommand(sSQL2, oDB)
            oCommand.Parameters.AddWithValue("@nome", nome)
            oCommand.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, contafoto1.ToString))
            If oDataReader IsNot Nothing Then oDataReader.Close()
            oDataReader = oCommand.ExecuteReader()
            oDataReader.Read()


            aname.ComboBox8.Text = oDataReader("yinyang")
            aname.ComboBox19.Text = oDataReader("equilibrioyinyang")
            ' aqui estao os 2 de cima


            aname.afetahumor.Text = oDataReader("humor")
            aname.humo.Text = oDataReader("humors")

            aname.afetafun.Text = oDataReader("funcao")
            aname.funca.Text = oDataReader("funcaos")

            aname.houvele.Text = oDataReader("lesao")
            aname.lesa.Text = oDataReader("lesaos")
            aname.ComboBox13.Text = oDataReader("alternancia")
            aname.ComboBox12.Text = oDataReader("friocalor")

            ' The cabeca, olhos, orelhas, nariz, labios and dentes columns are Boolean
            ' assignments. A failure in one ends this block and skips trismo, garganta and
            ' degeneracao further down.
            aname.CheckBox117.Checked = oDataReader("cabeca1")
            aname.CheckBox116.Checked = oDataReader("cabeca2")
            aname.CheckBox115.Checked = oDataReader("cabeca3")
            aname.CheckBox114.Checked = oDataReader("cabeca4")

            aname.CheckBox153.Checked = oDataReader("olhos1")
            aname.CheckBox145.Checked = oDataReader("olhos2")
            aname.CheckBox144.Checked = oDataReader("olhos3")
            aname.CheckBox143.Checked = oDataReader("olhos4")
            aname.CheckBox142.Checked = oDataReader("olhos5")
            aname.CheckBox141.Checked = oDataReader("olhos6")
            aname.CheckBox140.Checked = oDataReader("olhos7")
            aname.CheckBox154.Checked = oDataReader("olhos8")
            aname.CheckBox155.Checked = oDataReader("olhos9")

            aname.CheckBox156.Checked = oDataReader("orelhas1")
            aname.CheckBox157.Checked = oDataReader("orelhas2")
            aname.CheckBox174.Checked = oDataReader("orelhas3")

            aname.CheckBox177.Checked = oDataReader("nariz1")
            aname.CheckBox248.Checked = oDataReader("nariz2")
            aname.CheckBox176.Checked = oDataReader("nariz3")
            aname.CheckBox250.Checked = oDataReader("nariz4")
            aname.CheckBox175.Checked = oDataReader("nariz5")

            aname.CheckBox184.Checked = oDataReader("labios1")
            aname.CheckBox183.Checked = oDataReader("labios2")
            aname.CheckBox182.Checked = oDataReader("labios3")
            aname.CheckBox181.Checked = oDataReader("labios4")
            aname.CheckBox180.Checked = oDataReader("labios5")
            aname.CheckBox179.Checked = oDataReader("labios6")
            aname.CheckBox178.Checked = oDataReader("labios7")
            ' trismo is the only text field among the checkbox groups. Because it sits after
            ' labios, a failure in any labios column also leaves trism unset.
            aname.trism.Text = oDataReader("trismo")

            aname.CheckBox191.Checked = oDataReader("dentes1")
            aname.CheckBox190.Checked = oDataReader("dentes2")
            aname.CheckBox189.Checked = oDataReader("dentes3")
            aname.CheckBox188.Checked = oDataReader("dentes4")
            aname.CheckBox246.Checked = oDataReader("dentes5")
            aname.CheckBox187.Checked = oDataReader("dentes6")
            aname.CheckBox186.Checked = oDataReader("dentes7")
            aname.CheckBox185.Checked = oDataReader("dentes8")
            aname.CheckBox112.Checked = oDataReader("dentes9")
            aname.CheckBox247.Checked = oDataReader("dentes10")


            aname.ComboBox7.Text = oDataReader("garganta")
            ' This is the last assignment of the block, and it runs only if every ficha1 column
            ' above converted.
            aname.estadodegeneracao.Text = oDataReader("degeneracao")



        Catch ex As Exception

        End Try
        ' This closes whichever reader the last successful ExecuteReader left behind, so none
        ' stays open while the dialog is showing. oDB itself stays open.
        If oDataReader IsNot Nothing Then oDataReader.Close()

        ' lesa is only ever enabled here, never disabled. funca and humo below are set both ways.
        ' These checks run outside any Try, so they apply even when the ficha1 read failed and the
        ' boxes kept their defaults.
        If aname.houvele.Text = "Sim" Then aname.lesa.Enabled = True

        ' Any text other than "Sim" disables funca, including the starting text left when the
        ' ficha1 read fails. For example, afetafun reading "Não" turns funca off.
        If aname.afetafun.Text = "Sim" Then
            aname.funca.Enabled = True
        Else
            aname.funca.Enabled = False
        End If

        ' humo follows the same rule: afetahumor "Sim" enables it and any other text disables it.
        ' Its state therefore always follows the loaded text or, if loading failed, the form's
        ' starting text.
        If aname.afetahumor.Text = "Sim" Then
            aname.humo.Enabled = True
        Else
            aname.humo.Enabled = False
        End If


        ' ShowDialog blocks until the Anamnese form is closed, so anything after this call would
        ' run only after the user leaves the form.
        aname.ShowDialog()
    End Sub

End Class
