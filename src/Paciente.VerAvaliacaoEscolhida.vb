Imports System.Data.OleDb

Partial Public Class Paciente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the consultation selected in descricao for the patient named in TextBox1 into a new
    ''' anamneseNew.form1 and shows it modally. Each table is read in its own Try; the ficha block's
    ''' Catch shows a message, the others are empty. A missing row or a bad value only leaves that
    ''' part of the form unfilled, and the form still opens.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The detail form is created before the fields are copied and before the selection check.
        ' It is disposed at the end of the handler on both branches of that check, so a click that
        ' only greys out Button4 still builds and releases a form. Until a query below fills a
        ' control, that control keeps whatever value the form gave it when it was constructed.
        Dim form As New FENLALOR.anamneseNew.form1

        ' These shared fields are filled before the selection check, so they change even when no
        ' consultation is selected and the form is not opened.
        t1 = TextBox1.Text
        t2 = TextBox2.Text
        t3 = TextBox3.Text
        t8 = TextBox8.Text
        t10 = TextBox10.Text
        t7 = TextBox7.Text
        m3 = MaskedTextBox3.Text
        t9 = TextBox9.Text
        m1 = MaskedTextBox1.Text
        ' CDate throws when MaskedTextBox2 does not hold a date that the current culture can
        ' parse. This line is outside every Try, so the exception leaves the handler before the
        ' selection check, and the form never opens.
        m2 = CDate(MaskedTextBox2.Text)
        ' The copies run in the order written. When the CDate line above throws, the fields
        ' assigned before it already hold the new text, while m2 and every field from here down
        ' keep their previous values. The class is then left with a mix of old and new copies.
        t4 = TextBox4.Text
        t5 = TextBox5.Text
        codigu1 = codigu.Text
        t6 = TextBox6.Text
        m4 = MaskedTextBox4.Text
        c1 = ComboBox1.Text


        ' The As clause covers the whole list, so every name in this Dim is a String. ano later
        ' receives the Integer from Now().Year through an implicit conversion, so it holds the
        ' plain year digits with no padding or separators.
        Dim x, fica, dia, mes, ano, cod As String
        ' A new OleDbCommand is created for each parameterised table. Each query therefore starts
        ' with an empty Parameters collection, and the two AddWithValue calls never add to values
        ' left by an earlier query.
        Dim objCMD As OleDbCommand

        Dim part5 As String

        ' fica is used only to fill TextBox1 of the detail form on the next line. The value that
        ' filters the queries comes from cod instead.
        fica = TextBox1.Text
        form.TextBox1.Text = fica

        ' The selection is read again through this column argument for each query rather than
        ' once. All queries see the same consultation only because nothing here changes the
        ' selection of descricao.
        Dim var As String = "1"

        ' The call inside the loop does not use item, so every pass stores the same value. With no
        ' selection the body never runs, and iDSelect keeps whatever it held before.
        For Each item As ListViewItem In descricao.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(descricao, var.ToString)
        Next
        ' Every query filters on this upper-cased, trimmed form of the name. fica and
        ' form.TextBox1 get the raw text instead.
        cod = TextBox1.Text.ToUpper.Trim
        ' Assigning Now() to a String formats it with the current culture, so the layout of part5
        ' follows the machine's regional settings.
        part5 = Now()
        dia = Now().ToString("dd")
        mes = Now().ToString("MM")
        ' Year returns an Integer and is stored as its digit string. With a four-digit year, the
        ' pieces joined below make an eight-character key: two day digits, then two month digits,
        ' then the four year digits.
        ano = Now().Year
        ' Day and month have two digits each, as in the key that "Fazer avaliação" writes. tudu1
        ' below is built the same way.
        Dim DataPart1 As String = Trim(dia) + Trim(mes) + Trim(ano)

        ' An empty value in column "1" disables and greys Button4, and the detail form is not
        ' shown. Nothing in this handler enables the button again.
        If GetSelectedColumnItemsInListView(descricao, var.ToString) = "" Then

            Me.Button4.Enabled = False
            Me.Button4.ForeColor = Color.Gray
        Else

            ' coisona and tudu1 are assigned only when a consultation is selected.
            coisona = cod

            ' Trim has nothing to remove from these pieces, because the formatted day, month and
            ' year contain no spaces. tudu1 therefore ends up with the same text as DataPart1.
            tudu1 = Trim(dia) + Trim(mes) + Trim(ano)




            ' DR1 starts as Nothing and gets a reader only when an ExecuteReader succeeds. If the
            ' ficha query throws before a reader exists, DR1 stays Nothing, which is why each
            ' later Close is guarded by an IsNot Nothing check.
            Dim DR1 As OleDbDataReader


            codigu1 = codigu.Text

            ' oDB is closed and AbrirBanco is called before the first query. Every OleDbCommand
            ' below runs on oDB from this point on.
            oDB.Close()
            ' Close on an OleDbConnection that is already closed does not throw, so the pair above
            ' works whatever state oDB was in. ExecuteReader needs an open connection, so every
            ' query below depends on AbrirBanco leaving oDB open. If it does not, each block fails
            ' at its ExecuteReader, and only the ficha block says so.
            AbrirBanco()


            ' Every failure in this Try ends in its one Catch, from building the command to the
            ' last check box. A missing row, a DBNull cell and a connection problem all show the
            ' same lead-in text, and only ex.Message tells them apart.
            Try

                ' OLE DB binds parameters by position, not by name. The "@nome" and "@busca"
                ' labels are ignored, so the AddWithValue calls must stay in the same order as the
                ' ? marks. Every parameterised query in this method relies on that order.
                objCMD = New OleDbCommand("select * from ficha WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
                objCMD.Parameters.AddWithValue("@nome", cod)
                ' This is the same helper value that the If above found non-empty, so busca is
                ' never compared with an empty string in these queries.
                objCMD.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, var.ToString))
                ' ExecuteReader returns a forward-only reader positioned before the first row. The
                ' Read on the next line moves it onto the first match, and no later line in the
                ' block moves it further.
                DR1 = objCMD.ExecuteReader
                ' The result of Read is not checked. With no matching row, the first DR1(...)
                ' access throws and the Catch says so. Every control in this block then keeps its
                ' designer value, and the form still opens.
                DR1.Read()
                ' A DBNull column fails its conversion to String or Boolean and throws, so the
                ' rest of this Try block is skipped. Controls filled before the failing line keep
                ' what they loaded. The same holds for every block below.
                form.RichTextBox1.Text = DR1("queixaprincipal")
                ' dt.Text takes the data cell through VB's implicit conversion to String. If the
                ' column holds a date, the text comes out in the current culture's date format,
                ' not in any fixed layout.
                form.dt.Text = DR1("data")
                form.RichTextBox2.Text = DR1("historico")
                form.RichTextBox3.Text = DR1("medicamentos")
                ' tud receives the row's busca value. Because the WHERE clause matched busca
                ' against the helper value, this shows the consultation key that selected the row.
                form.tud.Text = DR1("busca")
                form.ComboBox3.Text = DR1("rosto")
                form.comodorm.Text = DR1("comosono")
                form.comosaosonhos.Text = DR1("comosonho")
                form.TextBox6.Text = DR1("dormehoras")
                form.dormerapid.Text = DR1("dormer")
                form.sonh.Text = DR1("sonha")
                form.ComboBox14.Text = DR1("apetite")
                form.ComboBox15.Text = DR1("comemuito")
                form.ComboBox16.Text = DR1("refeicoes")
                form.ComboBox17.Text = DR1("sede")
                form.ComboBox20.Text = DR1("sentesede")
                form.ComboBox18.Text = DR1("liquido")
                form.TextBox10.Text = DR1("frequencia")
                form.ComboBox2.Text = DR1("saborboca")
                form.ComboBox4.Text = DR1("corpreferida")
                form.ComboBox21.Text = DR1("saborpreferido")
                form.ComboBox5.Text = DR1("estacao")
                form.ComboBox22.Text = DR1("ouve")
                form.senteouvidu.Text = DR1("senteouvido")
                form.emoco.Text = DR1("emocoes")
                form.quesenteouvidos.Text = DR1("queouvido")
                form.ComboBox25.Text = DR1("enxerga")
                form.algoolhos.Text = DR1("senteolhos")
                form.sentenosolhos.Text = DR1("queolho")

                form.ComboBox31.Text = DR1("gravida")
                form.TextBox20.Text = DR1("gravidatempo")
                ' escala.Value receives the cell through an implicit conversion. If the control's
                ' Value setter rejects the number, that throws like any other failure in this
                ' block and skips everything after it.
                form.escala.Value = DR1("escala")
                form.TextBox2.Text = DR1("duracaom")
                form.RichTextBox4.Text = DR1("situacaodor")
                ' CType from the Object cell to Boolean accepts a stored Boolean as it is. A
                ' number gives False for zero and True for anything else, and text that reads as a
                ' Boolean or a number is parsed. DBNull and other text throw.
                form.CheckBox121.Checked = CType(DR1("cabelo1"), Boolean)
                form.CheckBox120.Checked = CType(DR1("cabelo2"), Boolean)
                form.CheckBox119.Checked = CType(DR1("cabelo3"), Boolean)
                form.CheckBox118.Checked = CType(DR1("cabelo4"), Boolean)
                form.CheckBox134.Checked = CType(DR1("cabelo5"), Boolean)
                form.CheckBox138.Checked = CType(DR1("cabelo6"), Boolean)
                form.CheckBox139.Checked = CType(DR1("cabelo7"), Boolean)
                ' The transp, fezes, urina and mens columns are set here through CType and are
                ' tested again by the "True" checks further down. A row that reaches those checks
                ' already has these boxes in their final state. A change to which box a column
                ' drives has to be made in both places.
                form.CheckBox198.Checked = CType(DR1("transp1"), Boolean)
                form.CheckBox197.Checked = CType(DR1("transp2"), Boolean)
                form.CheckBox196.Checked = CType(DR1("transp3"), Boolean)
                form.CheckBox195.Checked = CType(DR1("transp4"), Boolean)
                form.CheckBox194.Checked = CType(DR1("transp5"), Boolean)
                form.CheckBox193.Checked = CType(DR1("transp6"), Boolean)
                form.CheckBox104.Checked = CType(DR1("transp7"), Boolean)
                form.CheckBox203.Checked = CType(DR1("transp8"), Boolean)
                form.CheckBox202.Checked = CType(DR1("transp9"), Boolean)
                form.CheckBox201.Checked = CType(DR1("transp10"), Boolean)
                form.CheckBox200.Checked = CType(DR1("transp11"), Boolean)
                form.CheckBox199.Checked = CType(DR1("transp12"), Boolean)
                form.CheckBox192.Checked = CType(DR1("transp13"), Boolean)
                form.CheckBox103.Checked = CType(DR1("transp14"), Boolean)
                form.CheckBox209.Checked = CType(DR1("fezes1"), Boolean)
                form.CheckBox111.Checked = CType(DR1("fezes2"), Boolean)
                form.CheckBox110.Checked = CType(DR1("fezes3"), Boolean)
                form.CheckBox109.Checked = CType(DR1("fezes4"), Boolean)
                form.CheckBox108.Checked = CType(DR1("fezes5"), Boolean)
                form.CheckBox107.Checked = CType(DR1("fezes6"), Boolean)
                form.CheckBox214.Checked = CType(DR1("fezes7"), Boolean)
                form.CheckBox213.Checked = CType(DR1("fezes8"), Boolean)
                form.CheckBox212.Checked = CType(DR1("fezes9"), Boolean)
                form.CheckBox106.Checked = CType(DR1("fezes10"), Boolean)
                form.CheckBox210.Checked = CType(DR1("fezes11"), Boolean)
                form.CheckBox129.Checked = CType(DR1("urina1"), Boolean)
                form.CheckBox128.Checked = CType(DR1("urina2"), Boolean)
                form.CheckBox127.Checked = CType(DR1("urina3"), Boolean)
                form.CheckBox126.Checked = CType(DR1("urina4"), Boolean)
                form.CheckBox113.Checked = CType(DR1("urina5"), Boolean)
                form.CheckBox125.Checked = CType(DR1("urina6"), Boolean)
                form.CheckBox124.Checked = CType(DR1("urina7"), Boolean)
                form.CheckBox123.Checked = CType(DR1("urina8"), Boolean)
                form.CheckBox122.Checked = CType(DR1("urina9"), Boolean)
                form.CheckBox215.Checked = CType(DR1("urina10"), Boolean)
                form.CheckBox137.Checked = CType(DR1("mens1"), Boolean)
                form.CheckBox136.Checked = CType(DR1("mens2"), Boolean)
                form.CheckBox249.Checked = CType(DR1("mens3"), Boolean)
                form.CheckBox130.Checked = CType(DR1("mens4"), Boolean)
                form.CheckBox132.Checked = CType(DR1("mens5"), Boolean)
                form.CheckBox133.Checked = CType(DR1("mens6"), Boolean)
                form.CheckBox218.Checked = CType(DR1("mens7"), Boolean)
                form.CheckBox135.Checked = CType(DR1("mens8"), Boolean)
                form.CheckBox221.Checked = CType(DR1("mens9"), Boolean)
                form.CheckBox220.Checked = CType(DR1("mens10"), Boolean)
                form.CheckBox219.Checked = CType(DR1("mens11"), Boolean)
                form.CheckBox223.Checked = CType(DR1("mens12"), Boolean)
                form.CheckBox224.Checked = CType(DR1("mens13"), Boolean)
                form.CheckBox225.Checked = CType(DR1("mens14"), Boolean)
                form.CheckBox211.Checked = CType(DR1("mens15"), Boolean)
                ' This is set only when every ficha value above converted. An earlier failure
                ' skips it, along with all the "True" checks that follow.
                form.PictureBox8.Image = My.Resources.branco

                ' These checks only ever set Checked to True. A stored false leaves the box in its
                ' designer state. The fala and resp columns are read only this way.
                If DR1("fala1") = "True" Then form.CheckBox87.Checked = True
                If DR1("fala2") = "True" Then form.CheckBox88.Checked = True
                If DR1("fala3") = "True" Then form.CheckBox90.Checked = True
                If DR1("fala4") = "True" Then form.CheckBox89.Checked = True
                If DR1("fala5") = "True" Then form.CheckBox91.Checked = True
                If DR1("fala6") = "True" Then form.CheckBox99.Checked = True
                If DR1("fala7") = "True" Then form.CheckBox100.Checked = True
                If DR1("fala8") = "True" Then form.CheckBox105.Checked = True
                If DR1("fala9") = "True" Then form.CheckBox102.Checked = True
                If DR1("fala10") = "True" Then form.CheckBox101.Checked = True

                If DR1("resp1") = "True" Then form.CheckBox96.Checked = True
                If DR1("resp2") = "True" Then form.CheckBox148.Checked = True
                If DR1("resp3") = "True" Then form.CheckBox147.Checked = True
                If DR1("resp4") = "True" Then form.CheckBox93.Checked = True
                If DR1("resp5") = "True" Then form.CheckBox94.Checked = True
                If DR1("resp6") = "True" Then form.CheckBox98.Checked = True
                If DR1("resp7") = "True" Then form.CheckBox97.Checked = True
                If DR1("resp8") = "True" Then form.CheckBox146.Checked = True
                If DR1("resp9") = "True" Then form.CheckBox92.Checked = True
                If DR1("resp10") = "True" Then form.CheckBox205.Checked = True
                If DR1("resp11") = "True" Then form.CheckBox206.Checked = True
                If DR1("resp12") = "True" Then form.CheckBox95.Checked = True
                If DR1("resp13") = "True" Then form.CheckBox151.Checked = True
                If DR1("resp14") = "True" Then form.CheckBox150.Checked = True
                If DR1("resp15") = "True" Then form.CheckBox149.Checked = True
                If DR1("resp16") = "True" Then form.CheckBox208.Checked = True
                If DR1("resp17") = "True" Then form.CheckBox207.Checked = True

                ' These lines run inside the ficha Try. A failure in any of them still shows the
                ' load message, even though every text field and check box above, and PictureBox8,
                ' have already been filled.
                If DR1("transp1") = "True" Then form.CheckBox198.Checked = True
                If DR1("transp2") = "True" Then form.CheckBox197.Checked = True
                If DR1("transp3") = "True" Then form.CheckBox196.Checked = True
                If DR1("transp4") = "True" Then form.CheckBox195.Checked = True
                If DR1("transp5") = "True" Then form.CheckBox194.Checked = True
                If DR1("transp6") = "True" Then form.CheckBox193.Checked = True
                If DR1("transp7") = "True" Then form.CheckBox104.Checked = True
                If DR1("transp8") = "True" Then form.CheckBox203.Checked = True
                If DR1("transp9") = "True" Then form.CheckBox202.Checked = True
                If DR1("transp10") = "True" Then form.CheckBox201.Checked = True
                If DR1("transp11") = "True" Then form.CheckBox200.Checked = True
                If DR1("transp12") = "True" Then form.CheckBox199.Checked = True
                If DR1("transp13") = "True" Then form.CheckBox192.Checked = True
                If DR1("transp14") = "True" Then form.CheckBox103.Checked = True

                If DR1("fezes1") = "True" Then form.CheckBox209.Checked = True
                If DR1("fezes2") = "True" Then form.CheckBox111.Checked = True
                If DR1("fezes3") = "True" Then form.CheckBox110.Checked = True
                If DR1("fezes4") = "True" Then form.CheckBox109.Checked = True
                If DR1("fezes5") = "True" Then form.CheckBox108.Checked = True
                If DR1("fezes6") = "True" Then form.CheckBox107.Checked = True
                If DR1("fezes7") = "True" Then form.CheckBox214.Checked = True
                If DR1("fezes8") = "True" Then form.CheckBox213.Checked = True
                If DR1("fezes9") = "True" Then form.CheckBox212.Checked = True
                If DR1("fezes10") = "True" Then form.CheckBox106.Checked = True
                If DR1("fezes11") = "True" Then form.CheckBox210.Checked = True

                If DR1("urina1") = "True" Then form.CheckBox129.Checked = True
                If DR1("urina2") = "True" Then form.CheckBox128.Checked = True
                If DR1("urina3") = "True" Then form.CheckBox127.Checked = True
                If DR1("urina4") = "True" Then form.CheckBox126.Checked = True
                If DR1("urina5") = "True" Then form.CheckBox113.Checked = True
                If DR1("urina6") = "True" Then form.CheckBox125.Checked = True
                If DR1("urina7") = "True" Then form.CheckBox124.Checked = True
                If DR1("urina8") = "True" Then form.CheckBox123.Checked = True
                If DR1("urina9") = "True" Then form.CheckBox122.Checked = True
                If DR1("urina10") = "True" Then form.CheckBox215.Checked = True

                If DR1("mens1") = "True" Then form.CheckBox137.Checked = True
                If DR1("mens2") = "True" Then form.CheckBox136.Checked = True
                If DR1("mens3") = "True" Then form.CheckBox249.Checked = True
                If DR1("mens4") = "True" Then form.CheckBox130.Checked = True
                If DR1("mens5") = "True" Then form.CheckBox132.Checked = True
                If DR1("mens6") = "True" Then form.CheckBox133.Checked = True
                If DR1("mens7") = "True" Then form.CheckBox218.Checked = True
                If DR1("mens8") = "True" Then form.CheckBox135.Checked = True
                If DR1("mens9") = "True" Then form.CheckBox221.Checked = True
                If DR1("mens10") = "True" Then form.CheckBox220.Checked = True
                If DR1("mens11") = "True" Then form.CheckBox219.Checked = True
                If DR1("mens12") = "True" Then form.CheckBox223.Checked = True
                If DR1("mens13") = "True" Then form.CheckBox224.Checked = True
                If DR1("mens14") = "True" Then form.CheckBox225.Checked = True
                If DR1("mens15") = "True" Then form.CheckBox211.Checked = True

            Catch ex As Exception
                ' MessageBox.Show is modal, so the remaining queries wait until the user dismisses
                ' the message. The text is the fixed lead-in followed by ex.Message.
                MessageBox.Show("Não foi possível carregar a ficha completa: " & ex.Message)
            End Try

            Try

                ' Only the first returned row is read in this block and the other single-row
                ' blocks. ORDER BY nome cannot order rows that all share the filtered name, so
                ' when there are duplicates, the row used is up to the database.
                If DR1 IsNot Nothing Then DR1.Close()
                ' fichaa uses the same name and busca filter as ficha. A missing row here leaves
                ' the linguac, linguas, linguao and fisio1 to fisio22 boxes unfilled, and no
                ' message is shown, because this Catch is empty.
                objCMD = New OleDbCommand("select * from fichaa WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
                objCMD.Parameters.AddWithValue("@nome", cod)
                objCMD.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, var.ToString))
                DR1 = objCMD.ExecuteReader
                DR1.Read()
                ' Every column in this block goes through CType to Boolean. The first DBNull or
                ' unreadable cell ends the block at that line, so the order of these lines decides
                ' which boxes get filled.
                form.CheckBox4.Checked = CType(DR1("linguac1"), Boolean)
                form.CheckBox3.Checked = CType(DR1("linguac2"), Boolean)
                form.CheckBox21.Checked = CType(DR1("linguac3"), Boolean)
                form.CheckBox20.Checked = CType(DR1("linguac4"), Boolean)
                form.CheckBox32.Checked = CType(DR1("linguac5"), Boolean)
                form.CheckBox62.Checked = CType(DR1("linguac6"), Boolean)
                form.CheckBox33.Checked = CType(DR1("linguac7"), Boolean)
                form.CheckBox35.Checked = CType(DR1("linguac8"), Boolean)
                form.CheckBox34.Checked = CType(DR1("linguac9"), Boolean)
                form.CheckBox25.Checked = CType(DR1("linguac1a"), Boolean)
                form.CheckBox24.Checked = CType(DR1("linguac11"), Boolean)
                form.CheckBox31.Checked = CType(DR1("linguac12"), Boolean)
                form.CheckBox23.Checked = CType(DR1("linguac13"), Boolean)
                form.CheckBox22.Checked = CType(DR1("linguac14"), Boolean)
                form.CheckBox29.Checked = CType(DR1("linguac15"), Boolean)
                form.CheckBox28.Checked = CType(DR1("linguac16"), Boolean)
                form.CheckBox27.Checked = CType(DR1("linguac17"), Boolean)
                form.CheckBox26.Checked = CType(DR1("linguac18"), Boolean)
                form.CheckBox30.Checked = CType(DR1("linguac19"), Boolean)

                form.CheckBox53.Checked = CType(DR1("linguas1"), Boolean)
                form.CheckBox52.Checked = CType(DR1("linguas2"), Boolean)
                form.CheckBox51.Checked = CType(DR1("linguas3"), Boolean)
                form.CheckBox50.Checked = CType(DR1("linguas4"), Boolean)
                form.CheckBox40.Checked = CType(DR1("linguas5"), Boolean)
                form.CheckBox41.Checked = CType(DR1("linguas6"), Boolean)
                form.CheckBox37.Checked = CType(DR1("linguas7"), Boolean)
                form.CheckBox36.Checked = CType(DR1("linguas8"), Boolean)
                form.CheckBox49.Checked = CType(DR1("linguas9"), Boolean)
                form.CheckBox48.Checked = CType(DR1("linguas10"), Boolean)
                form.CheckBox39.Checked = CType(DR1("linguas11"), Boolean)
                form.CheckBox47.Checked = CType(DR1("linguas12"), Boolean)
                form.CheckBox46.Checked = CType(DR1("linguas13"), Boolean)

                form.CheckBox61.Checked = CType(DR1("linguao1"), Boolean)
                form.CheckBox60.Checked = CType(DR1("linguao2"), Boolean)
                form.CheckBox59.Checked = CType(DR1("linguao3"), Boolean)
                form.CheckBox58.Checked = CType(DR1("linguao4"), Boolean)
                form.CheckBox44.Checked = CType(DR1("linguao5"), Boolean)
                form.CheckBox45.Checked = CType(DR1("linguao6"), Boolean)
                form.CheckBox42.Checked = CType(DR1("linguao7"), Boolean)
                form.CheckBox38.Checked = CType(DR1("linguao8"), Boolean)
                form.CheckBox57.Checked = CType(DR1("linguao9"), Boolean)
                form.CheckBox56.Checked = CType(DR1("linguao10"), Boolean)
                form.CheckBox43.Checked = CType(DR1("linguao11"), Boolean)
                form.CheckBox55.Checked = CType(DR1("linguao12"), Boolean)
                form.CheckBox54.Checked = CType(DR1("linguao13"), Boolean)
                form.CheckBox64.Checked = CType(DR1("linguao14"), Boolean)
                form.CheckBox63.Checked = CType(DR1("linguao15"), Boolean)

                form.CheckBox67.Checked = CType(DR1("fisio1"), Boolean)
                form.CheckBox66.Checked = CType(DR1("fisio2"), Boolean)
                form.CheckBox65.Checked = CType(DR1("fisio3"), Boolean)
                form.CheckBox70.Checked = CType(DR1("fisio4"), Boolean)
                form.CheckBox69.Checked = CType(DR1("fisio5"), Boolean)
                form.CheckBox68.Checked = CType(DR1("fisio6"), Boolean)
                form.CheckBox73.Checked = CType(DR1("fisio7"), Boolean)
                form.CheckBox72.Checked = CType(DR1("fisio8"), Boolean)
                form.CheckBox71.Checked = CType(DR1("fisio9"), Boolean)
                form.CheckBox76.Checked = CType(DR1("fisio10"), Boolean)
                form.CheckBox75.Checked = CType(DR1("fisio11"), Boolean)
                form.CheckBox74.Checked = CType(DR1("fisio12"), Boolean)
                form.CheckBox79.Checked = CType(DR1("fisio13"), Boolean)
                form.CheckBox78.Checked = CType(DR1("fisio14"), Boolean)
                form.CheckBox77.Checked = CType(DR1("fisio15"), Boolean)
                form.CheckBox84.Checked = CType(DR1("fisio16"), Boolean)
                form.CheckBox83.Checked = CType(DR1("fisio17"), Boolean)
                form.CheckBox82.Checked = CType(DR1("fisio18"), Boolean)
                form.CheckBox81.Checked = CType(DR1("fisio19"), Boolean)
                form.CheckBox80.Checked = CType(DR1("fisio20"), Boolean)
                form.CheckBox86.Checked = CType(DR1("fisio21"), Boolean)
                form.CheckBox85.Checked = CType(DR1("fisio22"), Boolean)

            Catch ex As Exception

            End Try

            Try

                ' If this block's ExecuteReader is the step that fails, DR1 keeps the previous
                ' reader, which is already closed. The IsNot Nothing check does not tell an open
                ' reader from a closed one, so Close may be called on a reader that was closed
                ' before.
                If DR1 IsNot Nothing Then DR1.Close()
                ' ficha3 feeds only check boxes: the leucorreia, soluco, olfacao and vertigem
                ' groups, all through CType. Like fichaa, this block fails silently.
                objCMD = New OleDbCommand("select * from ficha3 WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
                objCMD.Parameters.AddWithValue("@nome", cod)
                objCMD.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, var.ToString))
                DR1 = objCMD.ExecuteReader
                DR1.Read()

                form.CheckBox227.Checked = CType(DR1("leucorreia1"), Boolean)
                form.CheckBox226.Checked = CType(DR1("leucorreia2"), Boolean)
                form.CheckBox228.Checked = CType(DR1("leucorreia3"), Boolean)
                form.CheckBox222.Checked = CType(DR1("leucorreia4"), Boolean)
                form.CheckBox131.Checked = CType(DR1("leucorreia5"), Boolean)
                form.CheckBox232.Checked = CType(DR1("soluco1"), Boolean)
                form.CheckBox231.Checked = CType(DR1("soluco2"), Boolean)
                form.CheckBox230.Checked = CType(DR1("soluco3"), Boolean)
                form.CheckBox229.Checked = CType(DR1("soluco4"), Boolean)
                form.CheckBox216.Checked = CType(DR1("soluco5"), Boolean)
                form.CheckBox235.Checked = CType(DR1("soluco6"), Boolean)
                form.CheckBox234.Checked = CType(DR1("soluco7"), Boolean)
                form.CheckBox233.Checked = CType(DR1("soluco8"), Boolean)
                form.CheckBox217.Checked = CType(DR1("soluco9"), Boolean)

                form.CheckBox241.Checked = CType(DR1("olfacao1"), Boolean)
                form.CheckBox240.Checked = CType(DR1("olfacao2"), Boolean)
                form.CheckBox239.Checked = CType(DR1("olfacao3"), Boolean)
                form.CheckBox238.Checked = CType(DR1("olfacao4"), Boolean)
                form.CheckBox237.Checked = CType(DR1("olfacao5"), Boolean)
                form.CheckBox236.Checked = CType(DR1("olfacao6"), Boolean)

                form.CheckBox245.Checked = CType(DR1("vertigem1"), Boolean)
                form.CheckBox242.Checked = CType(DR1("vertigem2"), Boolean)
                form.CheckBox204.Checked = CType(DR1("vertigem3"), Boolean)
                form.CheckBox243.Checked = CType(DR1("vertigem4"), Boolean)
                form.CheckBox244.Checked = CType(DR1("vertigem5"), Boolean)
                form.CheckBox251.Checked = CType(DR1("vertigem6"), Boolean)

            Catch ex As Exception

            End Try



            Try

                If DR1 IsNot Nothing Then DR1.Close()
                objCMD = New OleDbCommand("select * from fichab WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
                objCMD.Parameters.AddWithValue("@nome", cod)
                objCMD.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, var.ToString))
                DR1 = objCMD.ExecuteReader
                ' Unlike the earlier blocks, fichab mixes three kinds of reads: "1"/"2" tests for
                ' radio pairs, "True" tests that only turn boxes on, and CType conversions for
                ' fisio23 to fisio26. A failure in any group skips the groups after it.
                DR1.Read()
                ' Each xi, shu and mo column checks the first radio button of its pair for "1" and
                ' the second for "2". Any other value, including an empty one, checks neither.
                If (DR1("xi1")) = "1" Then form.RadioButton86.Checked = True
                If (DR1("xi1")) = "2" Then form.RadioButton87.Checked = True

                If (DR1("xi2")) = "1" Then form.RadioButton88.Checked = True
                If (DR1("xi2")) = "2" Then form.RadioButton89.Checked = True

                If (DR1("xi3")) = "1" Then form.RadioButton90.Checked = True
                If (DR1("xi3")) = "2" Then form.RadioButton91.Checked = True

                If (DR1("xi4")) = "1" Then form.RadioButton92.Checked = True
                If (DR1("xi4")) = "2" Then form.RadioButton93.Checked = True

                If (DR1("xi5")) = "1" Then form.RadioButton94.Checked = True
                If (DR1("xi5")) = "2" Then form.RadioButton95.Checked = True

                If (DR1("xi6")) = "1" Then form.RadioButton96.Checked = True
                If (DR1("xi6")) = "2" Then form.RadioButton97.Checked = True

                If (DR1("xi7")) = "1" Then form.RadioButton98.Checked = True
                If (DR1("xi7")) = "2" Then form.RadioButton99.Checked = True

                If (DR1("xi8")) = "1" Then form.RadioButton100.Checked = True
                If (DR1("xi8")) = "2" Then form.RadioButton101.Checked = True

                If (DR1("xi9")) = "1" Then form.RadioButton102.Checked = True
                If (DR1("xi9")) = "2" Then form.RadioButton103.Checked = True

                If (DR1("xi10")) = "1" Then form.RadioButton104.Checked = True
                If (DR1("xi10")) = "2" Then form.RadioButton105.Checked = True

                If (DR1("xi11")) = "1" Then form.RadioButton106.Checked = True
                If (DR1("xi11")) = "2" Then form.RadioButton107.Checked = True

                If (DR1("xi12")) = "1" Then form.RadioButton108.Checked = True
                If (DR1("xi12")) = "2" Then form.RadioButton109.Checked = True

                ' shu and mo follow the same "1"/"2" rule as xi. The radio button numbers do not
                ' follow column order, so each pair has to be matched by name when the form
                ' changes.
                If (DR1("shu1")) = "1" Then form.RadioButton61.Checked = True
                If (DR1("shu1")) = "2" Then form.RadioButton63.Checked = True

                If (DR1("shu2")) = "1" Then form.RadioButton62.Checked = True
                If (DR1("shu2")) = "2" Then form.RadioButton64.Checked = True

                If (DR1("shu3")) = "1" Then form.RadioButton65.Checked = True
                If (DR1("shu3")) = "2" Then form.RadioButton66.Checked = True

                If (DR1("shu4")) = "1" Then form.RadioButton68.Checked = True
                If (DR1("shu4")) = "2" Then form.RadioButton69.Checked = True

                If (DR1("shu5")) = "1" Then form.RadioButton76.Checked = True
                If (DR1("shu5")) = "2" Then form.RadioButton77.Checked = True

                If (DR1("shu6")) = "1" Then form.RadioButton74.Checked = True
                If (DR1("shu6")) = "2" Then form.RadioButton75.Checked = True

                If (DR1("shu7")) = "1" Then form.RadioButton72.Checked = True
                If (DR1("shu7")) = "2" Then form.RadioButton73.Checked = True

                If (DR1("shu8")) = "1" Then form.RadioButton70.Checked = True
                If (DR1("shu8")) = "2" Then form.RadioButton71.Checked = True

                If (DR1("shu9")) = "1" Then form.RadioButton84.Checked = True
                If (DR1("shu9")) = "2" Then form.RadioButton85.Checked = True

                If (DR1("shu10")) = "1" Then form.RadioButton82.Checked = True
                If (DR1("shu10")) = "2" Then form.RadioButton83.Checked = True

                If (DR1("shu11")) = "1" Then form.RadioButton80.Checked = True
                If (DR1("shu11")) = "2" Then form.RadioButton81.Checked = True

                If (DR1("shu12")) = "1" Then form.RadioButton78.Checked = True
                If (DR1("shu12")) = "2" Then form.RadioButton79.Checked = True

                If (DR1("mo1")) = "1" Then form.RadioButton128.Checked = True
                If (DR1("mo1")) = "2" Then form.RadioButton129.Checked = True

                If (DR1("mo2")) = "1" Then form.RadioButton130.Checked = True
                If (DR1("mo2")) = "2" Then form.RadioButton131.Checked = True

                If (DR1("mo3")) = "1" Then form.RadioButton132.Checked = True
                If (DR1("mo3")) = "2" Then form.RadioButton133.Checked = True

                If (DR1("mo4")) = "1" Then form.RadioButton152.Checked = True
                If (DR1("mo4")) = "2" Then form.RadioButton153.Checked = True

                If (DR1("mo5")) = "1" Then form.RadioButton154.Checked = True
                If (DR1("mo5")) = "2" Then form.RadioButton155.Checked = True

                If (DR1("mo6")) = "1" Then form.RadioButton156.Checked = True
                If (DR1("mo6")) = "2" Then form.RadioButton157.Checked = True

                If (DR1("mo7")) = "1" Then form.RadioButton158.Checked = True
                If (DR1("mo7")) = "2" Then form.RadioButton159.Checked = True

                If (DR1("mo8")) = "1" Then form.RadioButton160.Checked = True
                If (DR1("mo8")) = "2" Then form.RadioButton161.Checked = True

                If (DR1("mo9")) = "1" Then form.RadioButton162.Checked = True
                If (DR1("mo9")) = "2" Then form.RadioButton163.Checked = True

                If (DR1("mo10")) = "1" Then form.RadioButton164.Checked = True
                If (DR1("mo10")) = "2" Then form.RadioButton165.Checked = True

                If (DR1("mo11")) = "1" Then form.RadioButton166.Checked = True
                If (DR1("mo11")) = "2" Then form.RadioButton167.Checked = True

                If (DR1("mo12")) = "1" Then form.RadioButton168.Checked = True
                If (DR1("mo12")) = "2" Then form.RadioButton169.Checked = True

                ' Like the fala and resp checks, the iris columns can only turn a box on. A false
                ' value leaves it unchecked by default.
                If (DR1("iris1")) = "True" Then form.CheckBox1.Checked = True
                If (DR1("iris2")) = "True" Then form.CheckBox2.Checked = True
                If (DR1("iris3")) = "True" Then form.CheckBox6.Checked = True
                If (DR1("iris4")) = "True" Then form.CheckBox5.Checked = True
                If (DR1("iris5")) = "True" Then form.CheckBox10.Checked = True
                If (DR1("iris6")) = "True" Then form.CheckBox9.Checked = True
                If (DR1("iris7")) = "True" Then form.CheckBox8.Checked = True
                If (DR1("iris8")) = "True" Then form.CheckBox7.Checked = True
                If (DR1("iris9")) = "True" Then form.CheckBox14.Checked = True
                If (DR1("iris10")) = "True" Then form.CheckBox13.Checked = True
                If (DR1("iris11")) = "True" Then form.CheckBox12.Checked = True
                If (DR1("iris12")) = "True" Then form.CheckBox11.Checked = True
                If (DR1("iris13")) = "True" Then form.CheckBox18.Checked = True
                If (DR1("iris14")) = "True" Then form.CheckBox17.Checked = True
                If (DR1("iris15")) = "True" Then form.CheckBox16.Checked = True
                If (DR1("iris16")) = "True" Then form.CheckBox15.Checked = True
                If (DR1("iris17")) = "True" Then form.CheckBox19.Checked = True
                If (DR1("iris18")) = "True" Then form.CheckBox257.Checked = True

                ' fisio23 to fisio26 come from fichab, while fisio1 to fisio22 come from fichaa. A
                ' failure in one of those two blocks leaves its own fisio boxes unfilled while the
                ' other set can still load.
                form.CheckBox253.Checked = CType(DR1("fisio23"), Boolean)
                form.CheckBox254.Checked = CType(DR1("fisio24"), Boolean)
                form.CheckBox255.Checked = CType(DR1("fisio25"), Boolean)
                form.CheckBox256.Checked = CType(DR1("fisio26"), Boolean)

            Catch ex As Exception

            End Try

            ' This closes the fichab reader outside any Try. The ficha1 block that follows has no
            ' Close of its own at its start and relies on this line.
            If DR1 IsNot Nothing Then DR1.Close()

            Try

                ' The first ficha1 read fills only ComboBox8 and ComboBox19. Its reader is not
                ' closed at the end of this block.
                objCMD = New OleDbCommand("select * from ficha1 WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
                objCMD.Parameters.AddWithValue("@nome", cod)
                objCMD.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, var.ToString))
                DR1 = objCMD.ExecuteReader
                DR1.Read()
                form.ComboBox8.Text = DR1("yinyang")
                form.ComboBox19.Text = DR1("equilibrioyinyang")

            Catch ex As Exception

            End Try

            ' The ficha1 reader opened just above stays open through this outro query. It is
            ' closed at the start of the pulso block.
            Try

                ' The values go into the SQL text as literals. Replace doubles each single quote
                ' so the quote stays inside the literal: ab'c becomes 'ab''c'. The dor and
                ' tratamento queries below build their text the same way.
                x = "select * from outro WHERE nome = '" & Replace(cod, "'", "''") & "' AND busca = '" & Replace(GetSelectedColumnItemsInListView(descricao, var.ToString), "'", "''") & "'"

                ' CarregarDataSet receives the finished SQL text, and the loop below reads its
                ' result from oDataTable. The dor and tratamento blocks use the same pairing, so
                ' each loop depends on that call having just replaced oDataTable.
                CarregarDataSet(x)

                ' The rows come from oDataTable right after CarregarDataSet(x). A cell that fails
                ' to convert ends the loop, and the rows already added stay in the list.
                For Each oDataRow In oDataTable.Rows
                    ' sintomaspaciente is not cleared first. The form was just created, so the
                    ' list holds its designer items plus these rows. The SubItems are added in the
                    ' list's column order, ten values per row.
                    Dim oItem As System.Windows.Forms.ListViewItem = form.sintomaspaciente.Items.Add(oDataRow("dor"))
                    ' After the dor text come three groups of three columns: orgao1, valor1 and
                    ' tecnica1; then orgao2, vav and Tecnica2; then orgao3, vav3 and Tecnica3.
                    ' These must match the order of the list's columns.
                    oItem.SubItems.Add(oDataRow("orgao1"))
                    oItem.SubItems.Add(oDataRow("valor1"))
                    oItem.SubItems.Add(oDataRow("tecnica1"))
                    oItem.SubItems.Add(oDataRow("orgao2"))
                    oItem.SubItems.Add(oDataRow("vav"))
                    ' Looking up a DataRow column by name falls back to a case-insensitive match,
                    ' so "Tecnica2" finds the column even if its stored name differs only in case.
                    oItem.SubItems.Add(oDataRow("Tecnica2"))
                    oItem.SubItems.Add(oDataRow("orgao3"))
                    oItem.SubItems.Add(oDataRow("vav3"))
                    oItem.SubItems.Add(oDataRow("Tecnica3"))
                Next

            Catch ex As Exception

            End Try





            Try

                ' This closes the ficha1 reader that stayed open through the outro block. If the
                ' ficha1 block failed before ExecuteReader, DR1 is the closed fichab reader
                ' instead.
                If DR1 IsNot Nothing Then DR1.Close()
                objCMD = New OleDbCommand("select * from pulso WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
                objCMD.Parameters.AddWithValue("@nome", cod)
                objCMD.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, var.ToString))
                DR1 = objCMD.ExecuteReader
                DR1.Read()
                ' Where these radio buttons share a container, checking one unchecks its siblings,
                ' while setting False never checks another. If two columns of one set are both
                ' true, the later line wins.
                form.RadioButton1.Checked = CType(DR1("idp"), Boolean)
                ' Each prefix comes as a pair of columns followed by three numbered columns. For
                ' example, idp and idf set RadioButton1 and RadioButton2, and id1 to id3 set
                ' RadioButton4 to RadioButton6. Every cell goes through CType to Boolean, so a
                ' DBNull cell stops the block at that point.
                form.RadioButton2.Checked = CType(DR1("idf"), Boolean)

                form.RadioButton4.Checked = CType(DR1("id1"), Boolean)
                form.RadioButton5.Checked = CType(DR1("id2"), Boolean)
                form.RadioButton6.Checked = CType(DR1("id3"), Boolean)

                form.RadioButton8.Checked = CType(DR1("vbp"), Boolean)
                form.RadioButton9.Checked = CType(DR1("vbf"), Boolean)

                form.RadioButton14.Checked = CType(DR1("vb1"), Boolean)
                form.RadioButton15.Checked = CType(DR1("vb2"), Boolean)
                form.RadioButton13.Checked = CType(DR1("vb3"), Boolean)

                form.RadioButton10.Checked = CType(DR1("bp"), Boolean)
                form.RadioButton11.Checked = CType(DR1("bf"), Boolean)

                form.RadioButton7.Checked = CType(DR1("b1"), Boolean)
                form.RadioButton12.Checked = CType(DR1("b2"), Boolean)
                form.RadioButton3.Checked = CType(DR1("b3"), Boolean)

                form.RadioButton23.Checked = CType(DR1("cp"), Boolean)
                form.RadioButton24.Checked = CType(DR1("cf"), Boolean)

                form.RadioButton29.Checked = CType(DR1("c1"), Boolean)
                form.RadioButton30.Checked = CType(DR1("c2"), Boolean)
                form.RadioButton28.Checked = CType(DR1("c3"), Boolean)

                form.RadioButton21.Checked = CType(DR1("fp"), Boolean)
                form.RadioButton22.Checked = CType(DR1("ff"), Boolean)

                form.RadioButton26.Checked = CType(DR1("f1"), Boolean)
                form.RadioButton27.Checked = CType(DR1("f2"), Boolean)
                form.RadioButton25.Checked = CType(DR1("f3"), Boolean)

                form.RadioButton19.Checked = CType(DR1("rp"), Boolean)
                form.RadioButton20.Checked = CType(DR1("rf"), Boolean)

                form.RadioButton17.Checked = CType(DR1("r1"), Boolean)
                form.RadioButton18.Checked = CType(DR1("r2"), Boolean)
                form.RadioButton16.Checked = CType(DR1("r3"), Boolean)

                form.RadioButton38.Checked = CType(DR1("igp"), Boolean)
                form.RadioButton39.Checked = CType(DR1("igf"), Boolean)

                form.RadioButton44.Checked = CType(DR1("ig1"), Boolean)
                form.RadioButton45.Checked = CType(DR1("ig2"), Boolean)
                form.RadioButton43.Checked = CType(DR1("ig3"), Boolean)

                form.RadioButton36.Checked = CType(DR1("ep"), Boolean)
                form.RadioButton37.Checked = CType(DR1("ef"), Boolean)

                form.RadioButton41.Checked = CType(DR1("e1"), Boolean)
                form.RadioButton42.Checked = CType(DR1("e2"), Boolean)
                form.RadioButton40.Checked = CType(DR1("e3"), Boolean)

                form.RadioButton34.Checked = CType(DR1("tap"), Boolean)
                form.RadioButton35.Checked = CType(DR1("taf"), Boolean)

                form.RadioButton32.Checked = CType(DR1("ta1"), Boolean)
                form.RadioButton33.Checked = CType(DR1("ta2"), Boolean)
                form.RadioButton31.Checked = CType(DR1("ta3"), Boolean)

                form.RadioButton53.Checked = CType(DR1("pp"), Boolean)
                form.RadioButton54.Checked = CType(DR1("pf"), Boolean)

                form.RadioButton59.Checked = CType(DR1("p1"), Boolean)
                form.RadioButton60.Checked = CType(DR1("p2"), Boolean)
                form.RadioButton58.Checked = CType(DR1("p3"), Boolean)

                form.RadioButton51.Checked = CType(DR1("bpp"), Boolean)
                form.RadioButton52.Checked = CType(DR1("bpf"), Boolean)

                form.RadioButton56.Checked = CType(DR1("bp1"), Boolean)
                form.RadioButton57.Checked = CType(DR1("bp2"), Boolean)
                form.RadioButton55.Checked = CType(DR1("bp3"), Boolean)

                form.RadioButton49.Checked = CType(DR1("pcp"), Boolean)
                form.RadioButton50.Checked = CType(DR1("pcf"), Boolean)

                form.RadioButton47.Checked = CType(DR1("pc1"), Boolean)
                form.RadioButton48.Checked = CType(DR1("pc2"), Boolean)
                form.RadioButton46.Checked = CType(DR1("pc3"), Boolean)

            Catch ex As Exception

            End Try

            Try

                ' Like the outro query, this filters on cod and the helper value written into the
                ' SQL text. ORDER BY dor makes the list come back sorted by that column, rather
                ' than in storage order.
                x = "select * from dor  WHERE nome = '" & Replace(cod, "'", "''") & "'  AND busca = '" & Replace(GetSelectedColumnItemsInListView(descricao, var.ToString), "'", "''") & "'  ORDER BY dor"
                CarregarDataSet(x)
                ' Unlike sintomaspaciente, this list is cleared before filling. Each row adds nine
                ' values in column order, and the query sorts the rows by dor.
                form.dorpaciente.Items.Clear()

                For Each oDataRow In oDataTable.Rows
                    Dim oItem1 As System.Windows.Forms.ListViewItem = form.dorpaciente.Items.Add(oDataRow("dor"))
                    oItem1.SubItems.Add(oDataRow("orgao1"))
                    oItem1.SubItems.Add(oDataRow("valor1"))
                    oItem1.SubItems.Add(oDataRow("orgao2"))
                    oItem1.SubItems.Add(oDataRow("valor2"))
                    oItem1.SubItems.Add(oDataRow("orgao3"))
                    oItem1.SubItems.Add(oDataRow("valor3"))
                    oItem1.SubItems.Add(oDataRow("orgao4"))
                    oItem1.SubItems.Add(oDataRow("valor4"))
                Next

            Catch ex As Exception

            End Try

            ' oDB is closed and AbrirBanco is called again before the tratamento query. This runs
            ' whether or not the blocks above failed.
            oDB.Close()
            AbrirBanco()


            Try
                ' ORDER BY tecnica lists the treatment points grouped by technique, not by point.
                x = "select * from tratamento  WHERE nome = '" & Replace(cod, "'", "''") & "'  AND busca = '" & Replace(GetSelectedColumnItemsInListView(descricao, var.ToString), "'", "''") & "'  ORDER BY tecnica"
                CarregarDataSet(x)
                ' pontostratado is cleared and then filled with three values per row: ponto as the
                ' item text, followed by acao and tecnica as subitems.
                form.pontostratado.Items.Clear()


                For Each oDataRow In oDataTable.Rows

                    ' A cell that fails to convert ends this loop early, and the rows added before
                    ' it stay in the list.
                    Dim oItem2 As System.Windows.Forms.ListViewItem = form.pontostratado.Items.Add(oDataRow("ponto"))
                    oItem2.SubItems.Add(oDataRow("acao"))
                    oItem2.SubItems.Add(oDataRow("tecnica"))


                Next

            Catch ex As Exception

            End Try

            ' ficha1 is read here in full, after ComboBox8 and ComboBox19 were already set from it
            ' above. If this block fails before reaching those two, they keep the values loaded
            ' earlier.
            Try
                ' DR1 still refers to the pulso reader here, which was opened before oDB was
                ' closed and AbrirBanco was called again. Closing it is the first step, as in the
                ' other blocks.
                If DR1 IsNot Nothing Then DR1.Close()

                ' This second ficha1 query uses a new command with the same filter and reads the
                ' first row again, this time for the full set of ficha1 controls.
                objCMD = New OleDbCommand("select * from ficha1 WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
                objCMD.Parameters.AddWithValue("@nome", cod)
                objCMD.Parameters.AddWithValue("@busca", GetSelectedColumnItemsInListView(descricao, var.ToString))
                DR1 = objCMD.ExecuteReader
                DR1.Read()
                form.ComboBox8.Text = DR1("yinyang")

                form.ComboBox19.Text = DR1("equilibrioyinyang")
                ' afetahumor, afetafun and houvele are the three combos whose text the checks
                ' after the loads compare with "Sim". humo, funca and lesa are the fields those
                ' checks enable. A failure before any of these lines leaves the combos at their
                ' initial text, and the checks then use that text.
                form.afetahumor.Text = DR1("humor")
                form.humo.Text = DR1("humors")
                form.afetafun.Text = DR1("funcao")
                form.funca.Text = DR1("funcaos")
                form.houvele.Text = DR1("lesao")
                form.lesa.Text = DR1("lesaos")
                form.ComboBox13.Text = DR1("alternancia")
                form.ComboBox12.Text = DR1("friocalor")
                form.CheckBox117.Checked = CType(DR1("cabeca1"), Boolean)
                form.CheckBox116.Checked = CType(DR1("cabeca2"), Boolean)
                form.CheckBox115.Checked = CType(DR1("cabeca3"), Boolean)
                form.CheckBox114.Checked = CType(DR1("cabeca4"), Boolean)
                form.CheckBox153.Checked = CType(DR1("olhos1"), Boolean)
                form.CheckBox145.Checked = CType(DR1("olhos2"), Boolean)
                form.CheckBox144.Checked = CType(DR1("olhos3"), Boolean)
                form.CheckBox143.Checked = CType(DR1("olhos4"), Boolean)
                form.CheckBox142.Checked = CType(DR1("olhos5"), Boolean)
                form.CheckBox141.Checked = CType(DR1("olhos6"), Boolean)
                form.CheckBox140.Checked = CType(DR1("olhos7"), Boolean)
                form.CheckBox154.Checked = CType(DR1("olhos8"), Boolean)
                form.CheckBox155.Checked = CType(DR1("olhos9"), Boolean)
                form.CheckBox156.Checked = CType(DR1("orelhas1"), Boolean)
                form.CheckBox157.Checked = CType(DR1("orelhas2"), Boolean)
                form.CheckBox174.Checked = CType(DR1("orelhas3"), Boolean)
                form.CheckBox177.Checked = CType(DR1("nariz1"), Boolean)
                form.CheckBox248.Checked = CType(DR1("nariz2"), Boolean)
                form.CheckBox176.Checked = CType(DR1("nariz3"), Boolean)
                form.CheckBox250.Checked = CType(DR1("nariz4"), Boolean)
                form.CheckBox175.Checked = CType(DR1("nariz5"), Boolean)
                form.CheckBox184.Checked = CType(DR1("labios1"), Boolean)
                form.CheckBox183.Checked = CType(DR1("labios2"), Boolean)
                form.CheckBox182.Checked = CType(DR1("labios3"), Boolean)
                form.CheckBox181.Checked = CType(DR1("labios4"), Boolean)
                form.CheckBox180.Checked = CType(DR1("labios5"), Boolean)
                form.CheckBox179.Checked = CType(DR1("labios6"), Boolean)
                form.CheckBox178.Checked = CType(DR1("labios7"), Boolean)
                ' trism sits between the labios and dentes check boxes. A DBNull trismo cell
                ' therefore stops the dentes boxes, garganta and degeneracao from loading, even
                ' when those cells are fine.
                form.trism.Text = DR1("trismo")
                form.CheckBox191.Checked = CType(DR1("dentes1"), Boolean)
                form.CheckBox190.Checked = CType(DR1("dentes2"), Boolean)
                form.CheckBox189.Checked = CType(DR1("dentes3"), Boolean)
                form.CheckBox188.Checked = CType(DR1("dentes4"), Boolean)
                form.CheckBox246.Checked = CType(DR1("dentes5"), Boolean)
                form.CheckBox187.Checked = CType(DR1("dentes6"), Boolean)
                form.CheckBox186.Checked = CType(DR1("dentes7"), Boolean)
                form.CheckBox185.Checked = CType(DR1("dentes8"), Boolean)
                form.CheckBox112.Checked = CType(DR1("dentes9"), Boolean)
                form.CheckBox247.Checked = CType(DR1("dentes10"), Boolean)


                ' garganta and degeneracao are the last cells read. They load only when every
                ' conversion above them in this block succeeded.
                form.ComboBox7.Text = DR1("garganta")


                form.estadodegeneracao.Text = DR1("degeneracao")


            Catch ex As Exception

            End Try

            ' Only the reader is closed here. oDB is left as AbrirBanco left it, and the handler
            ' does not close it before showing the form.
            If DR1 IsNot Nothing Then DR1.Close()

            ' These checks run after every load and use whatever text the combos ended up with,
            ' including designer defaults when a block failed. lesa is only ever enabled here,
            ' never disabled. funca and humo are set both ways, on an exact match with "Sim".
            If form.houvele.Text = "Sim" Then
                form.lesa.Enabled = True
            End If
            If form.afetafun.Text = "Sim" Then
                form.funca.Enabled = True
            Else
                form.funca.Enabled = False
            End If
            If form.afetahumor.Text = "Sim" Then
                form.humo.Enabled = True
            Else
                form.humo.Enabled = False
            End If

            ' The form is modal, so the handler blocks until the detail form closes.
            form.ShowDialog()

        End If

        ' A form shown with ShowDialog is hidden, not disposed, when the user closes it, so this
        ' call releases it. It runs after ShowDialog returns in the Else branch, and directly in
        ' the branch that only greys out Button4.
        form.Dispose()

    End Sub
End Class
