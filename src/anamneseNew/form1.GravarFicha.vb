Imports RichTextBoxPrintCtrl
Imports System.Management
Imports System.Data.oledb


Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Saves the whole intake form for one consultation, identified by the patient name and the
    ''' search key in tud. The order is: update ficha, fichaa and fichab; replace the treatment
    ''' points; update pulso, ficha1 and ficha3; then replace the symptom rows in outro and the pain
    ''' rows in dor. The UPDATE statements only change rows that already exist for this name and
    ''' key. If none match, nothing is written for that table and no row is created. Any exception
    ''' from ExecutarComando leaves every earlier step already committed, because no transaction
    ''' spans the steps.
    ''' </summary>
    Private Sub gravar()

        ' verifica is called before the connection is reset and before any control is read, so
        ' whatever it sets on the form is already in place when the SQL text below is built from
        ' those controls.
        verifica()
        ' Each step closes oDB and calls AbrirBanco, so it starts on a freshly opened connection.
        ' Statements that use oDB directly assume AbrirBanco has left it open.
        oDB.Close()
        ' Close runs before AbrirBanco so the first statement starts on a connection AbrirBanco
        ' has just opened; calling Close on an OleDbConnection that is already closed does not
        ' throw.
        AbrirBanco()
        ' This name is the key in every WHERE clause and INSERT below. It is uppercased, trimmed
        ' and has its quotes doubled, so it only matches rows whose stored name has that same
        ' form. For example, "  d'arc " becomes D''ARC in the SQL text, which Access reads as
        ' D'ARC.
        Dim nomepaciente As String = TextBox1.Text.ToUpper.Trim.Replace("'", "''")


        ' One string variable is reused for every statement in the method. Each step sets it back
        ' to an empty string before appending, so text from the previous statement never leaks
        ' into the next one.
        Dim Consulta As String = ""
        ' Every fragment starts or ends with spaces, which keeps keywords, column names and
        ' literals apart once the pieces are joined. Dropping those spaces would glue tokens such
        ' as SET and queixaprincipal together and the statement would not parse.
        Consulta &= " UPDATE ficha "
        ' Doubling each single quote keeps an apostrophe in the text from ending the SQL string
        ' literal. Only these three rich text fields are uppercased; the other text fields are
        ' saved with the case the user typed.
        Consulta &= " SET queixaprincipal = '" & RichTextBox1.Text.ToUpper.Replace("'", "''") & "', "
        ' Access does not treat column names as case sensitive, so HISTORICO in capitals addresses
        ' the column the same way a lower-case spelling would.
        Consulta &= "     HISTORICO =       '" & RichTextBox2.Text.ToUpper.Replace("'", "''") & "', "
        Consulta &= "     medicamentos =    '" & RichTextBox3.Text.ToUpper.Replace("'", "''") & "',  "
        ' ComboBox3 contributes its displayed Text, so an empty combo writes the empty literal ''
        ' into rosto rather than a NULL.
        Consulta &= "     rosto =   '" & ComboBox3.Text.Replace("'", "''") & "',   "
        ' Checked.ToString writes the text True or False into the column, so readers of these
        ' columns must compare against those strings, not a numeric flag.
        Consulta &= "     cabelo1 =   '" & CheckBox121.Checked.ToString & "',   "
        ' Box numbers do not follow column numbers here; cabelo5 takes CheckBox134 and cabelo6
        ' takes CheckBox138. The pairing written on each line is what ties a box to its column, so
        ' moving a box to another line moves its value to another column.
        Consulta &= "     cabelo2 =   '" & CheckBox120.Checked.ToString & "',   "
        Consulta &= "     cabelo3 =   '" & CheckBox119.Checked.ToString & "',   "
        Consulta &= "     cabelo4 =   '" & CheckBox118.Checked.ToString & "',   "
        Consulta &= "     cabelo5 =   '" & CheckBox134.Checked.ToString & "',   "
        Consulta &= "     cabelo6 =   '" & CheckBox138.Checked.ToString & "',   "
        Consulta &= "     cabelo7 =   '" & CheckBox139.Checked.ToString & "',   "
        ' Sleep hours come from a free text box and are stored as text, so a typed 7 is written as
        ' '7' and nothing here checks that it is a number.
        Consulta &= "     dormehoras =   '" & TextBox6.Text.Replace("'", "''") & "',   "
        Consulta &= "     dormer =   '" & dormerapid.Text.Replace("'", "''") & "',   "
        Consulta &= "     sonha =   '" & sonh.Text.Replace("'", "''") & "',   "
        Consulta &= "     comosono =   '" & comodorm.Text.Replace("'", "''") & "',   "
        Consulta &= "     comosonho =   '" & comosaosonhos.Text.Replace("'", "''") & "',   "

        ' apetite to liquido each map one combo, but the combo numbers jump, with ComboBox20
        ' feeding sentesede between ComboBox17 and ComboBox18. Check the control name, not the
        ' line position, when changing one of these columns.
        Consulta &= "     apetite =   '" & ComboBox14.Text.Replace("'", "''") & "',   "
        Consulta &= "     comemuito =   '" & ComboBox15.Text.Replace("'", "''") & "',   "
        Consulta &= "     refeicoes =   '" & ComboBox16.Text.Replace("'", "''") & "',   "
        Consulta &= "     sede =   '" & ComboBox17.Text.Replace("'", "''") & "',   "
        Consulta &= "     sentesede =   '" & ComboBox20.Text.Replace("'", "''") & "',   "
        Consulta &= "     liquido =   '" & ComboBox18.Text.Replace("'", "''") & "',   "
        ' frequencia is the only plain text box in this block and is saved exactly as typed;
        ' unlike the patient name, it is not trimmed.
        Consulta &= "     frequencia =   '" & TextBox10.Text.Replace("'", "''") & "',   "
        Consulta &= "     saborboca =   '" & ComboBox2.Text.Replace("'", "''") & "',   "
        Consulta &= "     saborpreferido =   '" & ComboBox21.Text.Replace("'", "''") & "',   "
        Consulta &= "     estacao =   '" & ComboBox5.Text.Replace("'", "''") & "',   "
        Consulta &= "     corpreferida =   '" & ComboBox4.Text.Replace("'", "''") & "',   "
        Consulta &= "     emocoes =   '" & emoco.Text.Replace("'", "''") & "',   "
        Consulta &= "     ouve =   '" & ComboBox22.Text.Replace("'", "''") & "',   "
        Consulta &= "     senteouvido =   '" & senteouvidu.Text.Replace("'", "''") & "',   "
        Consulta &= "     queouvido =   '" & quesenteouvidos.Text.Replace("'", "''") & "',   "
        Consulta &= "     enxerga =   '" & ComboBox25.Text.Replace("'", "''") & "',   "
        Consulta &= "     senteolhos =   '" & algoolhos.Text.Replace("'", "''") & "',   "
        Consulta &= "     queolho =   '" & sentenosolhos.Text.Replace("'", "''") & "',   "
        ' Both pregnancy fields are written on every save with no dependency between them, so
        ' gravidatempo keeps whatever TextBox20 holds even when ComboBox31 is blank.
        Consulta &= "     gravida =   '" & ComboBox31.Text.Replace("'", "''") & "',   "
        Consulta &= "     gravidatempo =   '" & TextBox20.Text.Replace("'", "''") & "',   "
        ' The scale value is written as text inside quotes, like every other field here.
        Consulta &= "     escala =   '" & (escala.Value).ToString & "',   "
        Consulta &= "     situacaodor =   '" & RichTextBox4.Text.Replace("'", "''") & "',   "
        ' Each fala column receives the text True or False; a ticked CheckBox87 makes the fragment
        ' fala1 = 'True'. The box numbers cross over, with fala3 taking CheckBox90 and fala4
        ' taking CheckBox89, so keep each pair intact when reordering lines.
        Consulta &= "     fala1 =   '" & CheckBox87.Checked.ToString & "',   "
        Consulta &= "     fala2 =   '" & CheckBox88.Checked.ToString & "',   "
        Consulta &= "     fala3 =   '" & CheckBox90.Checked.ToString & "',   "
        Consulta &= "     fala4 =   '" & CheckBox89.Checked.ToString & "',   "
        Consulta &= "     fala5 =   '" & CheckBox91.Checked.ToString & "',   "
        Consulta &= "     fala6 =   '" & CheckBox99.Checked.ToString & "',   "
        Consulta &= "     fala7 =   '" & CheckBox100.Checked.ToString & "',   "
        Consulta &= "     fala8 =   '" & CheckBox105.Checked.ToString & "',   "
        Consulta &= "     fala9 =   '" & CheckBox102.Checked.ToString & "',   "
        Consulta &= "     fala10 =   '" & CheckBox101.Checked.ToString & "',   "
        ' The resp block pairs seventeen columns with boxes from three ranges: 92 to 98, 146 to
        ' 151 and 205 to 208. Adding a box means adding both a line here and a matching column in
        ' ficha.
        Consulta &= "     resp1 =   '" & CheckBox96.Checked.ToString & "',   "
        Consulta &= "     resp2 =   '" & CheckBox148.Checked.ToString & "',   "
        Consulta &= "     resp3 =   '" & CheckBox147.Checked.ToString & "',   "
        Consulta &= "     resp4 =   '" & CheckBox93.Checked.ToString & "',   "
        Consulta &= "     resp5 =   '" & CheckBox94.Checked.ToString & "',   "
        Consulta &= "     resp6 =   '" & CheckBox98.Checked.ToString & "',   "
        Consulta &= "     resp7 =   '" & CheckBox97.Checked.ToString & "',   "
        Consulta &= "     resp8 =   '" & CheckBox146.Checked.ToString & "',   "
        Consulta &= "     resp9 =   '" & CheckBox92.Checked.ToString & "',   "
        Consulta &= "     resp10 =   '" & CheckBox205.Checked.ToString & "',   "
        Consulta &= "     resp11 =   '" & CheckBox206.Checked.ToString & "',   "
        Consulta &= "     resp12 =   '" & CheckBox95.Checked.ToString & "',   "
        Consulta &= "     resp13 =   '" & CheckBox151.Checked.ToString & "',   "
        Consulta &= "     resp14 =   '" & CheckBox150.Checked.ToString & "',   "
        Consulta &= "     resp15 =   '" & CheckBox149.Checked.ToString & "',   "
        Consulta &= "     resp16 =   '" & CheckBox208.Checked.ToString & "',   "
        Consulta &= "     resp17 =   '" & CheckBox207.Checked.ToString & "',   "
        ' transp1 to transp14 follow the same pattern. transp7 and transp14 take CheckBox104 and
        ' CheckBox103, outside the 192 to 203 run that the other twelve use.
        Consulta &= "     transp1 =   '" & CheckBox198.Checked.ToString & "',   "
        Consulta &= "     transp2 =   '" & CheckBox197.Checked.ToString & "',   "
        Consulta &= "     transp3 =   '" & CheckBox196.Checked.ToString & "',   "
        Consulta &= "     transp4 =   '" & CheckBox195.Checked.ToString & "',   "
        Consulta &= "     transp5 =   '" & CheckBox194.Checked.ToString & "',   "
        Consulta &= "     transp6 =   '" & CheckBox193.Checked.ToString & "',   "
        Consulta &= "     transp7 =   '" & CheckBox104.Checked.ToString & "',   "
        Consulta &= "     transp8 =   '" & CheckBox203.Checked.ToString & "',   "
        Consulta &= "     transp9 =   '" & CheckBox202.Checked.ToString & "',   "
        Consulta &= "     transp10 =   '" & CheckBox201.Checked.ToString & "',   "
        Consulta &= "     transp11 =   '" & CheckBox200.Checked.ToString & "',   "
        Consulta &= "     transp12 =   '" & CheckBox199.Checked.ToString & "',   "
        Consulta &= "     transp13 =   '" & CheckBox192.Checked.ToString & "',   "
        Consulta &= "     transp14 =   '" & CheckBox103.Checked.ToString & "',   "
        ' The fezes block has eleven columns, fed from boxes 106 to 111 and from boxes 209, 210,
        ' 212, 213 and 214.
        Consulta &= "     fezes1 =   '" & CheckBox209.Checked.ToString & "',   "
        Consulta &= "     fezes2 =   '" & CheckBox111.Checked.ToString & "',   "
        Consulta &= "     fezes3 =   '" & CheckBox110.Checked.ToString & "',   "
        Consulta &= "     fezes4 =   '" & CheckBox109.Checked.ToString & "',   "
        Consulta &= "     fezes5 =   '" & CheckBox108.Checked.ToString & "',   "
        Consulta &= "     fezes6 =   '" & CheckBox107.Checked.ToString & "',   "
        Consulta &= "     fezes7 =   '" & CheckBox214.Checked.ToString & "',   "
        Consulta &= "     fezes8 =   '" & CheckBox213.Checked.ToString & "',   "
        Consulta &= "     fezes9 =   '" & CheckBox212.Checked.ToString & "',   "
        Consulta &= "     fezes10 =   '" & CheckBox106.Checked.ToString & "',   "
        Consulta &= "     fezes11 =   '" & CheckBox210.Checked.ToString & "',   "
        ' urina1 to urina10 come from CheckBox113 and CheckBox122 to CheckBox129, except urina10,
        ' which takes CheckBox215.
        Consulta &= "     urina1 =   '" & CheckBox129.Checked.ToString & "',   "
        Consulta &= "     urina2 =   '" & CheckBox128.Checked.ToString & "',   "
        Consulta &= "     urina3 =   '" & CheckBox127.Checked.ToString & "',   "
        Consulta &= "     urina4 =   '" & CheckBox126.Checked.ToString & "',   "
        Consulta &= "     urina5 =   '" & CheckBox113.Checked.ToString & "',   "
        Consulta &= "     urina6 =   '" & CheckBox125.Checked.ToString & "',   "
        Consulta &= "     urina7 =   '" & CheckBox124.Checked.ToString & "',   "
        Consulta &= "     urina8 =   '" & CheckBox123.Checked.ToString & "',   "
        Consulta &= "     urina9 =   '" & CheckBox122.Checked.ToString & "',   "
        Consulta &= "     urina10 =  '" & CheckBox215.Checked.ToString & "',   "
        ' mens1 to mens15 end the checkbox part of the ficha statement; only duracaom, a text
        ' field, follows them before the WHERE clause.
        Consulta &= "     mens1 =   '" & CheckBox137.Checked.ToString & "',   "
        Consulta &= "     mens2 =   '" & CheckBox136.Checked.ToString & "',   "
        Consulta &= "     mens3 =   '" & CheckBox249.Checked.ToString & "',   "
        Consulta &= "     mens4 =   '" & CheckBox130.Checked.ToString & "',   "
        Consulta &= "     mens5 =   '" & CheckBox132.Checked.ToString & "',   "
        Consulta &= "     mens6 =   '" & CheckBox133.Checked.ToString & "',   "
        Consulta &= "     mens7 =   '" & CheckBox218.Checked.ToString & "',   "
        Consulta &= "     mens8 =   '" & CheckBox135.Checked.ToString & "',   "
        Consulta &= "     mens9 =   '" & CheckBox221.Checked.ToString & "',   "
        Consulta &= "     mens10 =   '" & CheckBox220.Checked.ToString & "',   "
        Consulta &= "     mens11 =   '" & CheckBox219.Checked.ToString & "',   "
        Consulta &= "     mens12 =   '" & CheckBox223.Checked.ToString & "',   "
        Consulta &= "     mens13 =   '" & CheckBox224.Checked.ToString & "',   "
        Consulta &= "     mens14 =   '" & CheckBox225.Checked.ToString & "',   "
        Consulta &= "     mens15 =   '" & CheckBox211.Checked.ToString & "',   "
        ' The last SET assignment carries no trailing comma. A column added after it must add the
        ' comma to this line as well.
        Consulta &= "     duracaom =   '" & TextBox2.Text.Replace("'", "''") & "'   "
        ' The same name and search key pair selects the row in every table this method touches. A
        ' different key in any statement would split one consultation across rows.
        Consulta &= " WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"


        ' The call is used as a statement and nothing is read back. The method moves on to fichaa
        ' whether this UPDATE changed one row, several rows sharing the same name and key, or
        ' none.
        ExecutarComando(Consulta)
        ' Closing here releases the connection ExecutarComando used before the next table is
        ' touched; the same close and reopen pair follows most steps below.
        oDB.Close()
        AbrirBanco()


        ' Consulta is emptied before fichaa is built. Without this, the new text would be appended
        ' to the ficha statement and both would be sent as one command that does not parse.
        Consulta = ""
        Consulta &= " UPDATE fichaa "
        ' Every value in the fichaa statement is a checkbox state, so this statement carries no
        ' typed user text at all.
        Consulta &= "     SET linguac1 =   '" & CheckBox4.Checked.ToString & "',   "
        Consulta &= "     linguac2 =   '" & CheckBox3.Checked.ToString & "',   "
        Consulta &= "     linguac3 =   '" & CheckBox21.Checked.ToString & "',   "
        Consulta &= "     linguac4 =   '" & CheckBox20.Checked.ToString & "',   "
        Consulta &= "     linguac5 =   '" & CheckBox32.Checked.ToString & "',   "
        Consulta &= "     linguac6 =   '" & CheckBox62.Checked.ToString & "',   "
        Consulta &= "     linguac7 =   '" & CheckBox33.Checked.ToString & "',   "
        Consulta &= "     linguac8 =   '" & CheckBox35.Checked.ToString & "',   "
        Consulta &= "     linguac9 =   '" & CheckBox34.Checked.ToString & "',   "
        Consulta &= "     linguac1a =   '" & CheckBox25.Checked.ToString & "',   "
        Consulta &= "     linguac11 =   '" & CheckBox24.Checked.ToString & "',   "
        Consulta &= "     linguac12 =   '" & CheckBox31.Checked.ToString & "',   "
        Consulta &= "     linguac13 =   '" & CheckBox23.Checked.ToString & "',   "
        Consulta &= "     linguac14 =   '" & CheckBox22.Checked.ToString & "',   "
        Consulta &= "     linguac15 =   '" & CheckBox29.Checked.ToString & "',   "
        Consulta &= "     linguac16 =   '" & CheckBox28.Checked.ToString & "',   "
        Consulta &= "     linguac17 =   '" & CheckBox27.Checked.ToString & "',   "
        Consulta &= "     linguac18 =   '" & CheckBox26.Checked.ToString & "',   "
        Consulta &= "     linguac19 =   '" & CheckBox30.Checked.ToString & "',   "
        ' The linguas block runs to thirteen columns and linguao to fifteen. Each line ties one
        ' column to one named box, in no numeric order.
        Consulta &= "     linguas1 =   '" & CheckBox53.Checked.ToString & "',   "
        Consulta &= "     linguas2 =   '" & CheckBox52.Checked.ToString & "',   "
        Consulta &= "     linguas3 =   '" & CheckBox51.Checked.ToString & "',   "
        Consulta &= "     linguas4 =   '" & CheckBox50.Checked.ToString & "',   "
        Consulta &= "     linguas5 =   '" & CheckBox40.Checked.ToString & "',   "
        Consulta &= "     linguas6 =   '" & CheckBox41.Checked.ToString & "',   "
        Consulta &= "     linguas7 =   '" & CheckBox37.Checked.ToString & "',   "
        Consulta &= "     linguas8 =   '" & CheckBox36.Checked.ToString & "',   "
        Consulta &= "     linguas9 =   '" & CheckBox49.Checked.ToString & "',   "
        Consulta &= "     linguas10 =   '" & CheckBox48.Checked.ToString & "',   "
        Consulta &= "     linguas11 =   '" & CheckBox39.Checked.ToString & "',   "
        Consulta &= "     linguas12 =   '" & CheckBox47.Checked.ToString & "',   "
        Consulta &= "     linguas13 =   '" & CheckBox46.Checked.ToString & "',   "
        Consulta &= "     linguao1 =   '" & CheckBox61.Checked.ToString & "',   "
        Consulta &= "     linguao2 =   '" & CheckBox60.Checked.ToString & "',   "
        Consulta &= "     linguao3 =   '" & CheckBox59.Checked.ToString & "',   "
        Consulta &= "     linguao4 =   '" & CheckBox58.Checked.ToString & "',   "
        Consulta &= "     linguao5 =   '" & CheckBox44.Checked.ToString & "',   "
        Consulta &= "     linguao6 =   '" & CheckBox45.Checked.ToString & "',   "
        Consulta &= "     linguao7 =   '" & CheckBox42.Checked.ToString & "',   "
        Consulta &= "     linguao8 =   '" & CheckBox38.Checked.ToString & "',   "
        Consulta &= "     linguao9 =   '" & CheckBox57.Checked.ToString & "',   "
        Consulta &= "     linguao10 =   '" & CheckBox56.Checked.ToString & "',   "
        Consulta &= "     linguao11 =   '" & CheckBox43.Checked.ToString & "',   "
        Consulta &= "     linguao12 =   '" & CheckBox55.Checked.ToString & "',   "
        Consulta &= "     linguao13 =   '" & CheckBox54.Checked.ToString & "',   "
        Consulta &= "     linguao14 =   '" & CheckBox64.Checked.ToString & "',   "
        Consulta &= "     linguao15 =   '" & CheckBox63.Checked.ToString & "',   "
        ' fisio1 to fisio22 are stored in fichaa, while fisio23 to fisio26 go to fichab further
        ' down. All fisio values for a consultation therefore span two tables that share nome and
        ' busca.
        Consulta &= "     fisio1 =   '" & CheckBox67.Checked.ToString & "',   "
        Consulta &= "     fisio2 =   '" & CheckBox66.Checked.ToString & "',   "
        Consulta &= "     fisio3 =   '" & CheckBox65.Checked.ToString & "',   "
        Consulta &= "     fisio4 =   '" & CheckBox70.Checked.ToString & "',   "
        Consulta &= "     fisio5 =   '" & CheckBox69.Checked.ToString & "',   "
        Consulta &= "     fisio6 =   '" & CheckBox68.Checked.ToString & "',   "
        Consulta &= "     fisio7 =   '" & CheckBox73.Checked.ToString & "',   "
        Consulta &= "     fisio8 =   '" & CheckBox72.Checked.ToString & "',   "
        Consulta &= "     fisio9 =   '" & CheckBox71.Checked.ToString & "',   "
        Consulta &= "     fisio10 =   '" & CheckBox76.Checked.ToString & "',   "
        Consulta &= "     fisio11 =   '" & CheckBox75.Checked.ToString & "',   "
        Consulta &= "     fisio12 =   '" & CheckBox74.Checked.ToString & "',   "
        Consulta &= "     fisio13 =   '" & CheckBox79.Checked.ToString & "',   "
        Consulta &= "     fisio14 =   '" & CheckBox78.Checked.ToString & "',   "
        Consulta &= "     fisio15 =   '" & CheckBox77.Checked.ToString & "',   "
        Consulta &= "     fisio16 =   '" & CheckBox84.Checked.ToString & "',   "
        Consulta &= "     fisio17 =   '" & CheckBox83.Checked.ToString & "',   "
        Consulta &= "     fisio18 =   '" & CheckBox82.Checked.ToString & "',   "
        Consulta &= "     fisio19 =   '" & CheckBox81.Checked.ToString & "',   "
        Consulta &= "     fisio20 =   '" & CheckBox80.Checked.ToString & "',   "
        Consulta &= "     fisio21 =   '" & CheckBox86.Checked.ToString & "',   "
        ' Last assignment, so it has no trailing comma; keep it that way when adding columns
        ' above.
        Consulta &= "     fisio22 =   '" & CheckBox85.Checked.ToString & "'   "
        ' This WHERE clause is built exactly as the one for ficha. A change to how the key is
        ' formed or quoted must be made in every statement of the method at once.
        Consulta &= " WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"


        ' As with ficha, a missing fichaa row means this update changes nothing, and an UPDATE
        ' that matches zero rows is not an SQL error.
        ExecutarComando(Consulta)
        oDB.Close()
        AbrirBanco()


        ' Reset before building the fichab statement, for the same reason as before fichaa.
        Consulta = ""
        Consulta &= " UPDATE fichab "

        ' shu, mo and xi are form members rather than controls, with twelve columns in each group.
        ' This step stores whatever values they held when gravar was called, concatenated as they
        ' are.
        Consulta &= "   SET  shu1 =   '" & shu1 & "',   "
        Consulta &= "     shu2 =   '" & shu2 & "',   "
        Consulta &= "     shu3 =   '" & shu3 & "',   "
        Consulta &= "     shu4 =   '" & shu4 & "',   "
        Consulta &= "     shu5 =   '" & shu5 & "',   "
        Consulta &= "     shu6 =   '" & shu6 & "',   "
        Consulta &= "     shu7 =   '" & shu7 & "',   "
        Consulta &= "     shu8 =   '" & shu8 & "',   "
        Consulta &= "     shu9 =   '" & shu9 & "',   "
        Consulta &= "     shu10 =   '" & shu10 & "',   "
        Consulta &= "     shu11 =   '" & shu11 & "',   "
        Consulta &= "     shu12 =   '" & shu12 & "',   "
        Consulta &= "     mo1 =   '" & mo1 & "',   "
        Consulta &= "     mo2 =   '" & mo2 & "',   "
        Consulta &= "     mo3 =   '" & mo3 & "',   "
        Consulta &= "     mo4 =   '" & mo4 & "',   "
        Consulta &= "     mo5 =   '" & mo5 & "',   "
        Consulta &= "     mo6 =   '" & mo6 & "',   "
        Consulta &= "     mo7 =   '" & mo7 & "',   "
        Consulta &= "     mo8 =   '" & mo8 & "',   "
        Consulta &= "     mo9 =   '" & mo9 & "',   "
        Consulta &= "     mo10 =   '" & mo10 & "',   "
        Consulta &= "     mo11 =   '" & mo11 & "',   "
        Consulta &= "     mo12 =   '" & mo12 & "',   "
        Consulta &= "     xi1 =   '" & xi1 & "',   "
        Consulta &= "     xi2 =   '" & xi2 & "',   "
        Consulta &= "     xi3 =   '" & xi3 & "',   "
        Consulta &= "     xi4 =   '" & xi4 & "',   "
        Consulta &= "     xi5 =   '" & xi5 & "',   "
        Consulta &= "     xi6 =   '" & xi6 & "',   "
        Consulta &= "     xi7 =   '" & xi7 & "',   "
        Consulta &= "     xi8 =   '" & xi8 & "',   "
        Consulta &= "     xi9 =   '" & xi9 & "',   "
        Consulta &= "     xi10 =   '" & xi10 & "',   "
        Consulta &= "     xi11 =   '" & xi11 & "',   "
        Consulta &= "     xi12 =   '" & xi12 & "',   "
        ' The iris values come from CheckBox1 to CheckBox19 plus CheckBox257, not in column order;
        ' iris3 takes CheckBox6 and iris4 takes CheckBox5, for instance.
        Consulta &= "     iris1 =   '" & CheckBox1.Checked.ToString & "',   "
        Consulta &= "     iris2 =   '" & CheckBox2.Checked.ToString & "',   "
        Consulta &= "     iris3 =   '" & CheckBox6.Checked.ToString & "',   "
        Consulta &= "     iris4 =   '" & CheckBox5.Checked.ToString & "',   "
        Consulta &= "     iris5 =   '" & CheckBox10.Checked.ToString & "',   "
        Consulta &= "     iris6 =   '" & CheckBox9.Checked.ToString & "',   "
        Consulta &= "     iris7 =   '" & CheckBox8.Checked.ToString & "',   "
        Consulta &= "     iris8 =   '" & CheckBox7.Checked.ToString & "',   "
        Consulta &= "     iris9 =   '" & CheckBox14.Checked.ToString & "',   "
        Consulta &= "     iris10 =   '" & CheckBox13.Checked.ToString & "',   "
        Consulta &= "     iris11 =   '" & CheckBox12.Checked.ToString & "',   "
        Consulta &= "     iris12 =   '" & CheckBox11.Checked.ToString & "',   "
        Consulta &= "     iris13 =   '" & CheckBox18.Checked.ToString & "',   "
        Consulta &= "     iris14 =   '" & CheckBox17.Checked.ToString & "',   "
        Consulta &= "     iris15 =   '" & CheckBox16.Checked.ToString & "',   "
        Consulta &= "     iris16 =   '" & CheckBox15.Checked.ToString & "',   "
        Consulta &= "     iris18 =   '" & CheckBox257.Checked.ToString & "',   "
        ' These four fisio columns belong to fichab and continue the fisio1 to fisio22 run that
        ' was written to fichaa above.
        Consulta &= "     fisio23 =   '" & CheckBox253.Checked.ToString & "',   "
        Consulta &= "     fisio24 =   '" & CheckBox254.Checked.ToString & "',   "
        Consulta &= "     fisio25 =   '" & CheckBox255.Checked.ToString & "',   "
        Consulta &= "     fisio26 =   '" & CheckBox256.Checked.ToString & "',   "
        ' Last assignment of the SET list, without a trailing comma. The order of assignments
        ' inside SET does not affect the result.
        Consulta &= "     iris17 =   '" & CheckBox19.Checked.ToString & "'   "
        ' fichab is keyed by the same pair. A consultation's row in each table is found by nome
        ' and busca alone, not by any row id.
        Consulta &= " WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"


        ' As with the earlier updates, nothing checks how many fichab rows matched before the
        ' method moves on.
        ExecutarComando(Consulta)
        oDB.Close()
        AbrirBanco()


        ' If the delete fails, the dor inserts at the end are skipped, so the rows left in place
        ' are not doubled. DELETE * is Access SQL syntax and is not accepted by standard SQL
        ' engines.
        Dim dorLimpo As Boolean = True
        ' The Try guards only the delete. Its only effect on later code is dorLimpo, which the
        ' final loop reads as its upper bound.
        Try
            ' Consulta87 is declared without a type and holds the command text; a separate
            ' variable leaves Consulta untouched for the next statement.
            Dim Consulta87
            ' The dor rows are deleted here but only re-inserted at the very end of the method. If
            ' any step in between throws, this consultation is left with no pain rows.
            Consulta87 = "DELETE * FROM dor  WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"

            ' This delete builds its own OleDbCommand on oDB instead of going through
            ' ExecutarComando, so an exception from it reaches the Catch right below.
            Dim comm87 As New System.Data.OleDb.OleDbCommand(Consulta87, oDB)
            ' ExecuteNonQuery returns the number of rows removed, which is ignored. Removing zero
            ' rows, as on a first save, is not an error and leaves dorLimpo True.
            comm87.ExecuteNonQuery()
        Catch ex As Exception
            ' With the flag False, the dor loop's upper bound becomes -1 and no pain row is
            ' written.
            dorLimpo = False
        End Try
        ' The reopen happens whether or not the delete failed, so the tratamento delete gets a
        ' freshly opened connection either way.
        oDB.Close()
        AbrirBanco()


        ' Clears the treatment points for this consultation so that the loop below writes the
        ' current list in full. Without this step, saving twice would duplicate every point.
        ' A failure skips the inserts below, as in the dor delete.
        Dim tratLimpo As Boolean = True
        ' Same guard as for dor; tratLimpo feeds the loop that follows directly.
        Try
            Dim Consulta87
            ' This key must match the key used in the inserts below. If the two differed, old
            ' points would survive next to the new ones.
            Consulta87 = "DELETE * FROM tratamento  WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"

            Dim comm87 As New System.Data.OleDb.OleDbCommand(Consulta87, oDB)
            comm87.ExecuteNonQuery()
        Catch ex As Exception
            ' A False flag turns the loop below into 0 To -1, so no point is written after a
            ' failed clear.
            tratLimpo = False
        End Try
        ' The reopen comes before the loop, so every point insert of this save runs on one
        ' connection.
        oDB.Close()
        AbrirBanco()
        ' tr1 has slots 0 to 3, and only 0 to 2 are filled for each row.
        Dim tr1(3) As String
        ' j is shared by the three insert loops below. Each For statement sets it back to 0, so no
        ' value carries from one loop into the next.
        Dim j As Integer
        ' Each pontostratado row needs at least 3 subitems, mapped to ponto, acao and tecnica. An
        ' empty list runs no iterations, so the tratamento rows deleted above are not replaced.
        For j = 0 To If(tratLimpo, pontostratado.Items.Count - 1, -1)
            ' Trace of the loop bound: with 3 rows and tratLimpo True, j runs 0, 1 and 2. With
            ' tratLimpo False the range is 0 To -1, which runs no iteration at all.
            tr1(0) = pontostratado.Items(j).SubItems(0).Text
            tr1(1) = pontostratado.Items(j).SubItems(1).Text
            tr1(2) = pontostratado.Items(j).SubItems(2).Text

            ' Consulta is emptied on each pass, so each INSERT carries exactly one point.
            Consulta = ""
            ' The column list names seven columns and the VALUES list below supplies seven
            ' literals in the same order. Both lists must change together.
            Consulta &= " INSERT INTO tratamento(nome, codpac, data, busca, ponto,          "
            Consulta &= "acao, tecnica  )        "
            Consulta &= " VALUES ('" & nomepaciente & "',     "
            ' codigu1 is a form member written as it is, so every row of one save gets the same
            ' value.
            Consulta &= "         '" & codigu1 & "',   "
            ' Date.Now is turned into text with the current culture's date format. The stored
            ' value therefore depends on the machine's regional settings. It is read again on
            ' every iteration, so rows from one save can differ by a few seconds.
            Consulta &= "         '" & Date.Now & "',   "
            ' busca is taken from tud again, which files the inserted rows under the same key the
            ' delete above cleared.
            Consulta &= "         '" & tud.Text.Replace("'", "''") & "',   "
            ' ponto, acao and tecnica take subitems 0, 1 and 2 of the row, in that order.
            Consulta &= "         '" & tr1(0).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr1(1).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr1(2).Replace("'", "''") & "')   "
            ' One statement runs per list row, so a list of 5 points issues 5 separate INSERT
            ' commands.
            ExecutarComando(Consulta)
        Next

        ' The close and reopen happen only once the whole point list has been written, not after
        ' each insert.
        oDB.Close()
        AbrirBanco()


        ' Reset before the pulso statement.
        Consulta = ""
        Consulta &= " UPDATE pulso "
        ' Each radio button gets its own True or False column, rather than one column holding the
        ' selected option.
        Consulta &= "   SET  idp =   '" & RadioButton1.Checked.ToString & "',   "
        ' Each pulse group, such as idp, idf, id1, id2 and id3, takes five radio buttons whose
        ' numbers do not follow column order. In the b group, b1 is RadioButton7 and b3 is
        ' RadioButton3.
        Consulta &= "     idf =   '" & RadioButton2.Checked.ToString & "',   "
        Consulta &= "     id1 =   '" & RadioButton4.Checked.ToString & "',   "
        Consulta &= "     id2 =   '" & RadioButton5.Checked.ToString & "',   "
        Consulta &= "     id3 =   '" & RadioButton6.Checked.ToString & "',   "
        Consulta &= "      vbp =   '" & RadioButton8.Checked.ToString & "',   "
        Consulta &= "      vbf =   '" & RadioButton9.Checked.ToString & "',   "
        Consulta &= "      vb1 =   '" & RadioButton14.Checked.ToString & "',   "
        Consulta &= "      vb2 =   '" & RadioButton15.Checked.ToString & "',   "
        Consulta &= "      vb3 =   '" & RadioButton13.Checked.ToString & "',   "
        Consulta &= "      bp =   '" & RadioButton10.Checked.ToString & "',   "
        Consulta &= "      bf =   '" & RadioButton11.Checked.ToString & "',   "
        Consulta &= "      b1 =   '" & RadioButton7.Checked.ToString & "',   "
        Consulta &= "      b2 =   '" & RadioButton12.Checked.ToString & "',   "
        Consulta &= "      b3 =   '" & RadioButton3.Checked.ToString & "',   "
        Consulta &= "      cp =   '" & RadioButton23.Checked.ToString & "',   "
        Consulta &= "      cf =   '" & RadioButton24.Checked.ToString & "',   "
        Consulta &= "      c1 =   '" & RadioButton29.Checked.ToString & "',   "
        Consulta &= "      c2 =   '" & RadioButton30.Checked.ToString & "',   "
        Consulta &= "      c3 =   '" & RadioButton28.Checked.ToString & "',   "
        Consulta &= "      fp =   '" & RadioButton21.Checked.ToString & "',   "
        Consulta &= "      ff =   '" & RadioButton22.Checked.ToString & "',   "
        Consulta &= "      f1 =   '" & RadioButton26.Checked.ToString & "',   "
        Consulta &= "      f2 =   '" & RadioButton27.Checked.ToString & "',   "
        Consulta &= "      f3 =   '" & RadioButton25.Checked.ToString & "',   "
        Consulta &= "      rp =   '" & RadioButton19.Checked.ToString & "',   "
        Consulta &= "      rf =   '" & RadioButton20.Checked.ToString & "',   "
        Consulta &= "      r1 =   '" & RadioButton17.Checked.ToString & "',   "
        Consulta &= "      r2 =   '" & RadioButton18.Checked.ToString & "',   "
        Consulta &= "      r3 =   '" & RadioButton16.Checked.ToString & "',   "
        Consulta &= "      igp =   '" & RadioButton38.Checked.ToString & "',   "
        Consulta &= "      igf =   '" & RadioButton39.Checked.ToString & "',   "
        Consulta &= "      ig1 =   '" & RadioButton44.Checked.ToString & "',   "
        Consulta &= "      ig2 =   '" & RadioButton45.Checked.ToString & "',   "
        Consulta &= "      ig3 =   '" & RadioButton43.Checked.ToString & "',   "
        Consulta &= "      ep =   '" & RadioButton36.Checked.ToString & "',   "
        Consulta &= "      ef =   '" & RadioButton37.Checked.ToString & "',   "
        Consulta &= "      e1 =   '" & RadioButton41.Checked.ToString & "',   "
        Consulta &= "      e2 =   '" & RadioButton42.Checked.ToString & "',   "
        Consulta &= "      e3 =   '" & RadioButton40.Checked.ToString & "',   "
        Consulta &= "      tap =   '" & RadioButton34.Checked.ToString & "',   "
        Consulta &= "      taf =   '" & RadioButton35.Checked.ToString & "',   "
        Consulta &= "      ta1 =   '" & RadioButton32.Checked.ToString & "',   "
        Consulta &= "      ta2 =   '" & RadioButton33.Checked.ToString & "',   "
        Consulta &= "      ta3 =   '" & RadioButton31.Checked.ToString & "',   "
        Consulta &= "      pp =   '" & RadioButton53.Checked.ToString & "',   "
        Consulta &= "      pf =   '" & RadioButton54.Checked.ToString & "',   "
        Consulta &= "      p1 =   '" & RadioButton59.Checked.ToString & "',   "
        Consulta &= "      p2 =   '" & RadioButton60.Checked.ToString & "',   "
        Consulta &= "      p3 =   '" & RadioButton58.Checked.ToString & "',   "
        Consulta &= "      bpp =   '" & RadioButton51.Checked.ToString & "',   "
        Consulta &= "      bpf =   '" & RadioButton52.Checked.ToString & "',   "
        Consulta &= "      bp1 =   '" & RadioButton56.Checked.ToString & "',   "
        Consulta &= "      bp2 =   '" & RadioButton57.Checked.ToString & "',   "
        Consulta &= "      bp3 =   '" & RadioButton55.Checked.ToString & "',   "
        Consulta &= "      pcp =   '" & RadioButton49.Checked.ToString & "',   "
        Consulta &= "      pcf =   '" & RadioButton50.Checked.ToString & "',   "
        Consulta &= "      pc1 =   '" & RadioButton47.Checked.ToString & "',   "
        Consulta &= "      pc2 =   '" & RadioButton48.Checked.ToString & "',   "
        Consulta &= "      pc3 =   '" & RadioButton46.Checked.ToString & "',   "
        ' These twelve single-value columns, id, vb, b, c, f, r, ig, e, ta, p, bpa and pc, take
        ' form members, not controls. Their stored text is whatever those members held when gravar
        ' was called.
        Consulta &= "      id =   '" & idid & "',   "
        Consulta &= "      vb =   '" & vbvb & "',   "
        Consulta &= "      b =   '" & bb & "',   "
        Consulta &= "      c =   '" & cc & "',   "
        Consulta &= "      f =   '" & ff & "',   "
        Consulta &= "      r =   '" & rr & "',   "
        Consulta &= "      ig =   '" & igig & "',   "
        Consulta &= "      e =   '" & ee & "',   "
        Consulta &= "      ta =   '" & tata & "',   "
        Consulta &= "      p =   '" & pp & "',   "
        ' The bpbp member is written to bpa, not bp. The column bp already receives RadioButton10
        ' in the b group above.
        Consulta &= "      bpa =   '" & bpbp & "',   "
        ' Closing assignment without a comma; a new pulso column needs a comma added here.
        Consulta &= "      pc =   '" & pcpc & "'   "
        ' Same key pair as every other statement, so the pulse row lines up with the ficha row of
        ' this consultation.
        Consulta &= " WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"


        ' As above, zero matched pulso rows leaves the table unchanged and the method still
        ' continues.
        ExecutarComando(Consulta)
        oDB.Close()
        AbrirBanco()


        ' Reset before the ficha1 statement.
        Consulta = ""
        Consulta &= " UPDATE ficha1 "

        ' Combo boxes store their displayed Text, so a value typed into an editable combo is saved
        ' as it was entered.
        Consulta &= "   SET  yinyang =   '" & ComboBox8.Text.Replace("'", "''") & "',   "
        Consulta &= "      equilibrioyinyang =   '" & ComboBox19.Text.Replace("'", "''") & "',   "
        ' humor and humors form a pair fed by two controls, afetahumor and humo. funcao and
        ' funcaos, and lesao and lesaos, follow the same pairing.
        Consulta &= "      humor =   '" & afetahumor.Text.Replace("'", "''") & "',   "
        Consulta &= "      humors =   '" & humo.Text.Replace("'", "''") & "',   "
        Consulta &= "      funcao =   '" & afetafun.Text.Replace("'", "''") & "',   "
        Consulta &= "      funcaos =   '" & funca.Text.Replace("'", "''") & "',   "
        Consulta &= "      lesao =   '" & houvele.Text.Replace("'", "''") & "',   "
        Consulta &= "      lesaos =   '" & lesa.Text.Replace("'", "''") & "',   "
        Consulta &= "      alternancia =   '" & ComboBox13.Text.Replace("'", "''") & "',   "
        Consulta &= "      friocalor =   '" & ComboBox12.Text.Replace("'", "''") & "',   "
        ' cabeca1 to cabeca4 take boxes 117 down to 114, a plain reversed run.
        Consulta &= "      cabeca1 =   '" & CheckBox117.Checked.ToString & "',   "
        Consulta &= "      cabeca2 =   '" & CheckBox116.Checked.ToString & "',   "
        Consulta &= "      cabeca3 =   '" & CheckBox115.Checked.ToString & "',   "
        Consulta &= "      cabeca4 =   '" & CheckBox114.Checked.ToString & "',   "
        ' olhos1 to olhos9 draw on CheckBox140 to CheckBox145 and CheckBox153 to CheckBox155.
        Consulta &= "      olhos1 =   '" & CheckBox153.Checked.ToString & "',   "
        Consulta &= "      olhos2 =   '" & CheckBox145.Checked.ToString & "',   "
        Consulta &= "      olhos3 =   '" & CheckBox144.Checked.ToString & "',   "
        Consulta &= "      olhos4 =   '" & CheckBox143.Checked.ToString & "',   "
        Consulta &= "      olhos5 =   '" & CheckBox142.Checked.ToString & "',   "
        Consulta &= "      olhos6 =   '" & CheckBox141.Checked.ToString & "',   "
        Consulta &= "      olhos7 =   '" & CheckBox140.Checked.ToString & "',   "
        Consulta &= "      olhos8 =   '" & CheckBox154.Checked.ToString & "',   "
        Consulta &= "      olhos9 =   '" & CheckBox155.Checked.ToString & "',   "
        Consulta &= "      orelhas1 =   '" & CheckBox156.Checked.ToString & "',   "
        Consulta &= "      orelhas2 =   '" & CheckBox157.Checked.ToString & "',   "
        Consulta &= "      orelhas3 =   '" & CheckBox174.Checked.ToString & "',   "
        ' nariz2 and nariz4 come from CheckBox248 and CheckBox250, outside the 175 to 177 run the
        ' other nariz columns use.
        Consulta &= "      nariz1 =   '" & CheckBox177.Checked.ToString & "',   "
        Consulta &= "      nariz2 =   '" & CheckBox248.Checked.ToString & "',   "
        Consulta &= "      nariz3 =   '" & CheckBox176.Checked.ToString & "',   "
        Consulta &= "      nariz4 =   '" & CheckBox250.Checked.ToString & "',   "
        Consulta &= "      nariz5 =   '" & CheckBox175.Checked.ToString & "',   "
        Consulta &= "      labios1 =   '" & CheckBox184.Checked.ToString & "',   "
        Consulta &= "      labios2 =   '" & CheckBox183.Checked.ToString & "',   "
        Consulta &= "      labios3 =   '" & CheckBox182.Checked.ToString & "',   "
        Consulta &= "      labios4 =   '" & CheckBox181.Checked.ToString & "',   "
        Consulta &= "      labios5 =   '" & CheckBox180.Checked.ToString & "',   "
        Consulta &= "      labios6 =   '" & CheckBox179.Checked.ToString & "',   "
        Consulta &= "      labios7 =   '" & CheckBox178.Checked.ToString & "',   "
        ' trismo breaks the checkbox run with free text from trism, so its value can be any typed
        ' string rather than True or False.
        Consulta &= "      trismo =   '" & trism.Text.Replace("'", "''") & "',   "
        ' dentes1 to dentes10 draw on boxes 185 to 191 plus CheckBox112, CheckBox246 and
        ' CheckBox247.
        Consulta &= "      dentes1 =   '" & CheckBox191.Checked.ToString & "',   "
        Consulta &= "      dentes2 =   '" & CheckBox190.Checked.ToString & "',   "
        Consulta &= "      dentes3 =   '" & CheckBox189.Checked.ToString & "',   "
        Consulta &= "      dentes4 =   '" & CheckBox188.Checked.ToString & "',   "
        Consulta &= "      dentes5 =   '" & CheckBox246.Checked.ToString & "',   "
        Consulta &= "      dentes6 =   '" & CheckBox187.Checked.ToString & "',   "
        Consulta &= "      dentes7 =   '" & CheckBox186.Checked.ToString & "',   "
        Consulta &= "      dentes8 =   '" & CheckBox185.Checked.ToString & "',   "
        Consulta &= "      dentes9 =   '" & CheckBox112.Checked.ToString & "',   "
        Consulta &= "      dentes10 =   '" & CheckBox247.Checked.ToString & "',   "
        Consulta &= "      garganta =   '" & ComboBox7.Text.Replace("'", "''") & "',   "
        ' Last SET item; any column appended after it needs a comma on this line.
        Consulta &= "      degeneracao =   '" & estadodegeneracao.Text.Replace("'", "''") & "'   "
        ' Same key pair again; ficha1 rows are matched by nome and busca only.
        Consulta &= " WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"


        ' Nothing is read back here either, so a missing ficha1 row goes unnoticed.
        ExecutarComando(Consulta)
        oDB.Close()
        AbrirBanco()


        ' Reset before the ficha3 statement.
        Consulta = ""
        Consulta &= " UPDATE ficha3 "
        ' leucorreia1 to leucorreia5 take CheckBox222, CheckBox226 to CheckBox228 and CheckBox131.
        Consulta &= "     SET leucorreia1 =   '" & CheckBox227.Checked.ToString & "',   "
        Consulta &= "     leucorreia2 =   '" & CheckBox226.Checked.ToString & "',   "
        Consulta &= "     leucorreia3 =   '" & CheckBox228.Checked.ToString & "',   "
        Consulta &= "     leucorreia4 =   '" & CheckBox222.Checked.ToString & "',   "
        Consulta &= "     leucorreia5 =   '" & CheckBox131.Checked.ToString & "',   "
        ' soluco1 to soluco9 take CheckBox216, CheckBox217 and CheckBox229 to CheckBox235, in
        ' mixed order.
        Consulta &= "     soluco1 =   '" & CheckBox232.Checked.ToString & "',   "
        Consulta &= "     soluco2 =   '" & CheckBox231.Checked.ToString & "',   "
        Consulta &= "     soluco3 =   '" & CheckBox230.Checked.ToString & "',   "
        Consulta &= "     soluco4 =   '" & CheckBox229.Checked.ToString & "',   "
        Consulta &= "     soluco5 =   '" & CheckBox216.Checked.ToString & "',   "
        Consulta &= "     soluco6 =   '" & CheckBox235.Checked.ToString & "',   "
        Consulta &= "     soluco7 =   '" & CheckBox234.Checked.ToString & "',   "
        Consulta &= "     soluco8 =   '" & CheckBox233.Checked.ToString & "',   "
        Consulta &= "     soluco9 =   '" & CheckBox217.Checked.ToString & "',   "
        ' olfacao1 to olfacao6 take CheckBox241 down to CheckBox236, a plain reversed run.
        Consulta &= "     olfacao1 =   '" & CheckBox241.Checked.ToString & "',   "
        Consulta &= "     olfacao2 =   '" & CheckBox240.Checked.ToString & "',   "
        Consulta &= "     olfacao3 =   '" & CheckBox239.Checked.ToString & "',   "
        Consulta &= "     olfacao4 =   '" & CheckBox238.Checked.ToString & "',   "
        Consulta &= "     olfacao5 =   '" & CheckBox237.Checked.ToString & "',   "
        Consulta &= "     olfacao6 =   '" & CheckBox236.Checked.ToString & "',   "
        ' The vertigem columns take CheckBox204, CheckBox242 to CheckBox245 and CheckBox251.
        Consulta &= "     vertigem1 =   '" & CheckBox245.Checked.ToString & "',   "
        Consulta &= "     vertigem2 =   '" & CheckBox242.Checked.ToString & "',   "
        Consulta &= "     vertigem3 =   '" & CheckBox204.Checked.ToString & "',   "
        Consulta &= "     vertigem4 =   '" & CheckBox243.Checked.ToString & "',   "
        Consulta &= "     vertigem5 =   '" & CheckBox244.Checked.ToString & "',   "
        ' Final assignment of ficha3, so it has no comma.
        Consulta &= "     vertigem6 =   '" & CheckBox251.Checked.ToString & "'   "
        ' The ficha3 key is the same pair, keeping all six tables aligned on one consultation.
        Consulta &= " WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"
        ' Unlike the other steps, no close and reopen follows this update. The delete below runs
        ' on the same open connection.
        ExecutarComando(Consulta)


        ' Same replace pattern as dor and tratamento. The outro rows are removed, and the loop
        ' below re-inserts one row per sintomaspaciente item.
        Dim outroLimpo As Boolean = True
        ' Same guard as for dor and tratamento; outroLimpo bounds the symptom loop below.
        Try
            Dim Consulta87
            ' This key must match the key written by the outro inserts, or earlier symptom rows
            ' would stay beside the new ones.
            Consulta87 = "DELETE * FROM outro  WHERE nome = '" & nomepaciente & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"

            ' This command uses oDB in the state ExecutarComando left it after ficha3. If that
            ' state is closed, ExecuteNonQuery throws, outroLimpo becomes False and no symptom row
            ' is inserted.
            Dim comm87 As New System.Data.OleDb.OleDbCommand(Consulta87, oDB)
            comm87.ExecuteNonQuery()
        Catch ex As Exception
            ' A False flag makes the symptom loop bound -1, so the loop body never runs.
            outroLimpo = False
        End Try
        ' The reopen before the symptom loop also serves the dor loop after it, since no close
        ' comes between the two.
        oDB.Close()
        AbrirBanco()

        ' tr has slots 0 to 20, but only 0 to 9 are filled. The values are overwritten on every
        ' row, so nothing carries over between iterations.
        Dim tr(20) As String
        ' Each sintomaspaciente row needs at least 10 subitems; SubItems(9) throws
        ' ArgumentOutOfRangeException on a shorter row. The 4 key values plus tr(0) to tr(9) make
        ' the 14 listed columns, so the column list and the VALUES list must grow together. With
        ' an empty list, outro ends with no rows for this consultation.
        For j = 0 To If(outroLimpo, sintomaspaciente.Items.Count - 1, -1)
            ' Trace: with 2 symptom rows and outroLimpo True, j runs 0 and 1 and two INSERTs are
            ' sent. If the delete failed, the bound is -1 and none are sent.
            tr(0) = sintomaspaciente.Items(j).SubItems(0).Text
            tr(1) = sintomaspaciente.Items(j).SubItems(1).Text
            tr(2) = sintomaspaciente.Items(j).SubItems(2).Text
            tr(3) = sintomaspaciente.Items(j).SubItems(3).Text
            tr(4) = sintomaspaciente.Items(j).SubItems(4).Text
            tr(5) = sintomaspaciente.Items(j).SubItems(5).Text
            tr(6) = sintomaspaciente.Items(j).SubItems(6).Text
            tr(7) = sintomaspaciente.Items(j).SubItems(7).Text
            tr(8) = sintomaspaciente.Items(j).SubItems(8).Text
            tr(9) = sintomaspaciente.Items(j).SubItems(9).Text

            ' Emptied on each pass, so each statement holds one symptom row.
            Consulta = ""
            ' Access does not treat column names as case sensitive, so CODPAC and DATA here
            ' address their columns the same way as the lower-case names in the other inserts.
            Consulta &= " INSERT INTO outro(nome, CODPAC, DATA, BUSCA, DOR, ORGAO1, valor1, TECNICA1, ORGAO2, VAV, tecnica2, orgao3, vav3, tecnica3 )          "
            Consulta &= " VALUES ('" & nomepaciente & "',     "
            Consulta &= "         '" & codigu1 & "',   "
            Consulta &= "         '" & Date.Now & "',   "
            Consulta &= "         '" & tud.Text.Replace("'", "''") & "',    "
            ' tr(0) fills DOR, and tr(1) to tr(9) follow in list order: ORGAO1, valor1, TECNICA1,
            ' ORGAO2, VAV, tecnica2, orgao3, vav3 and tecnica3.
            Consulta &= "         '" & tr(0).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(1).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(2).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(3).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(4).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(5).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(6).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(7).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(8).Replace("'", "''") & "',   "
            Consulta &= "         '" & tr(9).Replace("'", "''") & "' )   "
            ' One INSERT per symptom row; 4 rows mean 4 separate commands.
            ExecutarComando(Consulta)

        Next

        ' dor has slots 0 to 10, but only 0 to 8 are used per row.
        Dim dor(10) As String
        ' Rebuilds the dor rows that were deleted near the top of the method. Each list row needs
        ' at least 9 subitems; SubItems(8) throws ArgumentOutOfRangeException on a shorter row.
        ' Each row supplies 9 values, which with the 4 key columns makes the 13 columns listed. An
        ' empty dorpaciente list runs no iterations, so the consultation keeps no pain rows.
        For j = 0 To If(dorLimpo, dorpaciente.Items.Count - 1, -1)
            ' The dor loop reuses j, which the For statement sets back to 0. With dorLimpo False
            ' the range is 0 To -1 and the body never runs, even when dorpaciente has rows.
            dor(0) = dorpaciente.Items(j).SubItems(0).Text
            dor(1) = dorpaciente.Items(j).SubItems(1).Text
            dor(2) = dorpaciente.Items(j).SubItems(2).Text
            dor(3) = dorpaciente.Items(j).SubItems(3).Text
            dor(4) = dorpaciente.Items(j).SubItems(4).Text
            dor(5) = dorpaciente.Items(j).SubItems(5).Text
            dor(6) = dorpaciente.Items(j).SubItems(6).Text
            dor(7) = dorpaciente.Items(j).SubItems(7).Text
            dor(8) = dorpaciente.Items(j).SubItems(8).Text

            ' Emptied on each pass, so each statement holds exactly one pain row.
            Consulta = ""
            ' dor(0) fills the dor column. dor(1) to dor(8) then fill orgao1, valor1, orgao2,
            ' valor2, orgao3, valor3, orgao4 and valor4 as four organ and value pairs.
            Consulta &= " INSERT INTO dor(nome, codpac, data, busca, dor, orgao1,          "
            Consulta &= "valor1, orgao2, valor2, orgao3, valor3, orgao4, valor4  )        "
            Consulta &= " VALUES ('" & nomepaciente & "',     "
            Consulta &= "         '" & codigu1 & "',   "
            ' Date.Now is read again here, so the pain rows carry a time no earlier than the
            ' treatment rows written earlier in the same save.
            Consulta &= "         '" & Date.Now & "',   "
            Consulta &= "         '" & tud.Text.Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(0).Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(1).Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(2).Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(3).Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(4).Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(5).Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(6).Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(7).Replace("'", "''") & "',   "
            Consulta &= "         '" & dor(8).Replace("'", "''") & "' )   "
            ' One INSERT per pain row, all on the connection opened before the symptom loop.
            ExecutarComando(Consulta)
        Next
        ' The connection is left closed when the method returns. Code that runs after a save must
        ' call AbrirBanco before using oDB.
        oDB.Close()
        ' Me.Close is reached only if no exception escaped the steps above. The caught delete
        ' failures do not stop it, so the form closes even when a replace step was skipped.
        Me.Close()

    End Sub

End Class
End Namespace
