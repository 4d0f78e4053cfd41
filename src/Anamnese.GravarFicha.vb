' Saves the anamnesis form to the database using SQL statements built from the values in its
' controls. The single-row tables ficha, fichaa, fichab, pulso, ficha1 and ficha3 are updated in
' place for the record matching the patient name and busca key. The multi-row tables tratamento,
' outro and dor are replaced instead: their rows for that key are deleted, then one row is
' inserted per list entry. Free text passes through EscaparAspas so single quotes survive inside
' quoted literals, while check boxes and radio buttons are written as their Checked value. Between
' most statements the shared connection oDB is closed and reopened through AbrirBanco, and the
' form itself closes once the save finishes.
Imports System.Data.OleDb
Partial Public Class Anamnese
    Inherits Form

    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a '...' SQL literal built by
    ''' concatenation; for example D'ÁGUA becomes D''ÁGUA, which standard SQL reads back as one
    ''' quote. Every free-text value in gravar passes through here after any ToUpper or Trim, so the
    ''' doubling applies to the final text that is stored.
    ''' </summary>
    Private Function EscaparAspas(ByVal texto As String) As String
        Return Replace(texto, "'", "''")
    End Function

    ''' <summary>
    ''' Writes the form in a fixed order: the ficha, fichaa and fichab updates, the dor and
    ''' tratamento deletes, the tratamento inserts, the pulso, ficha1 and ficha3 updates, the outro
    ''' delete and inserts, then the dor inserts, and finally oDB and the form are closed. Every
    ''' statement selects rows by the same pair, nome equal to pesquisa and busca equal to the
    ''' escaped tud.Text, so changing how either key is built changes which records every step
    ''' reaches.
    ''' </summary>
    Private Sub gravar()
        ' verifica is called before any control or form-level value is read, so anything it sets
        ' is already captured by the statements built below.
        verifica()
        ' The connection is closed and reset through AbrirBanco before the first statement; the
        ' same close-and-reopen pair separates most of the blocks that follow.
        oDB.Close()
        AbrirBanco()

        ' The patient-name key is TextBox1 uppercased, trimmed and quote-escaped, computed once
        ' and reused by every WHERE and INSERT; for example "  maria d'água " becomes MARIA
        ' D''ÁGUA. tud.Text, the second key, is only escaped, so its spaces and letter case reach
        ' the SQL exactly as typed.
        Dim pesquisa As String = EscaparAspas(TextBox1.Text.ToUpper.Trim)

        ' i, k and ii are the counters of the dor, tratamento and outro loops respectively,
        ' declared here for the whole method.
        Dim i As Integer
        Dim k As Integer
        Dim ii As Integer

        ' Each statement is grown piece by piece; every fragment starts or ends with spaces so
        ' words from neighbouring fragments never run together, and every SET entry except the
        ' last ends with a comma.
        Dim SQL As String = ""
        SQL = SQL & " UPDATE ficha "
        ' Only the three rich text boxes are uppercased before escaping; the combo boxes and text
        ' boxes further down are stored in whatever case the user typed.
        SQL = SQL & " SET queixaprincipal = '" & EscaparAspas(RichTextBox1.Text.ToUpper) & "', "
        SQL = SQL & "     HISTORICO =       '" & EscaparAspas(RichTextBox2.Text.ToUpper) & "', "
        SQL = SQL & "     medicamentos =    '" & EscaparAspas(RichTextBox3.Text.ToUpper) & "',  "
        SQL = SQL & "     rosto =   '" & EscaparAspas(ComboBox3.Text) & "',   "
        ' Boolean.ToString yields "True" or "False", so each check-box column receives one of
        ' those two words as a quoted text literal. The pairing of column names with CheckBox
        ' numbers exists only in these lines and does not follow the numbering of the controls.
        SQL = SQL & "     cabelo1 =   '" & CheckBox121.Checked.ToString & "',   "
        SQL = SQL & "     cabelo2 =   '" & CheckBox120.Checked.ToString & "',   "
        SQL = SQL & "     cabelo3 =   '" & CheckBox119.Checked.ToString & "',   "
        SQL = SQL & "     cabelo4 =   '" & CheckBox118.Checked.ToString & "',   "
        SQL = SQL & "     cabelo5 =   '" & CheckBox134.Checked.ToString & "',   "
        SQL = SQL & "     cabelo6 =   '" & CheckBox138.Checked.ToString & "',   "
        SQL = SQL & "     cabelo7 =   '" & CheckBox139.Checked.ToString & "',   "
        SQL = SQL & "     dormehoras =   '" & EscaparAspas(TextBox6.Text) & "',   "
        SQL = SQL & "     dormer =   '" & EscaparAspas(dormerapid.Text) & "',   "
        SQL = SQL & "     sonha =   '" & EscaparAspas(sonh.Text) & "',   "
        SQL = SQL & "     comosono =   '" & EscaparAspas(comodorm.Text) & "',   "
        SQL = SQL & "     comosonho =   '" & EscaparAspas(comosaosonhos.Text) & "',   "
        SQL = SQL & "     apetite =   '" & EscaparAspas(ComboBox14.Text) & "',   "
        SQL = SQL & "     comemuito =   '" & EscaparAspas(ComboBox15.Text) & "',   "
        SQL = SQL & "     refeicoes =   '" & EscaparAspas(ComboBox16.Text) & "',   "
        SQL = SQL & "     sede =   '" & EscaparAspas(ComboBox17.Text) & "',   "
        SQL = SQL & "     sentesede =   '" & EscaparAspas(ComboBox20.Text) & "',   "
        SQL = SQL & "     liquido =   '" & EscaparAspas(ComboBox18.Text) & "',   "
        SQL = SQL & "     frequencia =   '" & EscaparAspas(TextBox10.Text) & "',   "
        SQL = SQL & "     saborboca =   '" & EscaparAspas(ComboBox2.Text) & "',   "
        SQL = SQL & "     saborpreferido =   '" & EscaparAspas(ComboBox21.Text) & "',   "
        SQL = SQL & "     estacao =   '" & EscaparAspas(ComboBox5.Text) & "',   "
        SQL = SQL & "     corpreferida =   '" & EscaparAspas(ComboBox4.Text) & "',   "
        SQL = SQL & "     emocoes =   '" & EscaparAspas(emoco.Text) & "',   "
        SQL = SQL & "     ouve =   '" & EscaparAspas(ComboBox22.Text) & "',   "
        SQL = SQL & "     senteouvido =   '" & EscaparAspas(senteouvidu.Text) & "',   "
        SQL = SQL & "     queouvido =   '" & EscaparAspas(quesenteouvidos.Text) & "',   "
        SQL = SQL & "     enxerga =   '" & EscaparAspas(ComboBox25.Text) & "',   "
        SQL = SQL & "     senteolhos =   '" & EscaparAspas(algoolhos.Text) & "',   "
        SQL = SQL & "     queolho =   '" & EscaparAspas(sentenosolhos.Text) & "',   "
        SQL = SQL & "     gravida =   '" & EscaparAspas(ComboBox31.Text) & "',   "
        SQL = SQL & "     gravidatempo =   '" & EscaparAspas(TextBox20.Text) & "',   "
        ' escala.Value is converted with ToString and not escaped, so the column gets the text
        ' form of that value inside quotes.
        SQL = SQL & "     escala =   '" & escala.Value.ToString & "',   "
        SQL = SQL & "     situacaodor =   '" & EscaparAspas(RichTextBox4.Text) & "',   "
        SQL = SQL & "     fala1 =   '" & CheckBox87.Checked.ToString & "',   "
        SQL = SQL & "     fala2 =   '" & CheckBox88.Checked.ToString & "',   "
        SQL = SQL & "     fala3 =   '" & CheckBox90.Checked.ToString & "',   "
        SQL = SQL & "     fala4 =   '" & CheckBox89.Checked.ToString & "',   "
        SQL = SQL & "     fala5 =   '" & CheckBox91.Checked.ToString & "',   "
        SQL = SQL & "     fala6 =   '" & CheckBox99.Checked.ToString & "',   "
        SQL = SQL & "     fala7 =   '" & CheckBox100.Checked.ToString & "',   "
        SQL = SQL & "     fala8 =   '" & CheckBox105.Checked.ToString & "',   "
        SQL = SQL & "     fala9 =   '" & CheckBox102.Checked.ToString & "',   "
        SQL = SQL & "     fala10 =   '" & CheckBox101.Checked.ToString & "',   "
        SQL = SQL & "     resp1 =   '" & CheckBox96.Checked.ToString & "',   "
        SQL = SQL & "     resp2 =   '" & CheckBox148.Checked.ToString & "',   "
        SQL = SQL & "     resp3 =   '" & CheckBox147.Checked.ToString & "',   "
        SQL = SQL & "     resp4 =   '" & CheckBox93.Checked.ToString & "',   "
        SQL = SQL & "     resp5 =   '" & CheckBox94.Checked.ToString & "',   "
        SQL = SQL & "     resp6 =   '" & CheckBox98.Checked.ToString & "',   "
        SQL = SQL & "     resp7 =   '" & CheckBox97.Checked.ToString & "',   "
        SQL = SQL & "     resp8 =   '" & CheckBox146.Checked.ToString & "',   "
        SQL = SQL & "     resp9 =   '" & CheckBox92.Checked.ToString & "',   "
        SQL = SQL & "     resp10 =   '" & CheckBox205.Checked.ToString & "',   "
        SQL = SQL & "     resp11 =   '" & CheckBox206.Checked.ToString & "',   "
        SQL = SQL & "     resp12 =   '" & CheckBox95.Checked.ToString & "',   "
        SQL = SQL & "     resp13 =   '" & CheckBox151.Checked.ToString & "',   "
        SQL = SQL & "     resp14 =   '" & CheckBox150.Checked.ToString & "',   "
        SQL = SQL & "     resp15 =   '" & CheckBox149.Checked.ToString & "',   "
        SQL = SQL & "     resp16 =   '" & CheckBox208.Checked.ToString & "',   "
        SQL = SQL & "     resp17 =   '" & CheckBox207.Checked.ToString & "',   "
        SQL = SQL & "     transp1 =   '" & CheckBox198.Checked.ToString & "',   "
        SQL = SQL & "     transp2 =   '" & CheckBox197.Checked.ToString & "',   "
        SQL = SQL & "     transp3 =   '" & CheckBox196.Checked.ToString & "',   "
        SQL = SQL & "     transp4 =   '" & CheckBox195.Checked.ToString & "',   "
        SQL = SQL & "     transp5 =   '" & CheckBox194.Checked.ToString & "',   "
        SQL = SQL & "     transp6 =   '" & CheckBox193.Checked.ToString & "',   "
        SQL = SQL & "     transp7 =   '" & CheckBox104.Checked.ToString & "',   "
        SQL = SQL & "     transp8 =   '" & CheckBox203.Checked.ToString & "',   "
        SQL = SQL & "     transp9 =   '" & CheckBox202.Checked.ToString & "',   "
        SQL = SQL & "     transp10 =   '" & CheckBox201.Checked.ToString & "',   "
        SQL = SQL & "     transp11 =   '" & CheckBox200.Checked.ToString & "',   "
        SQL = SQL & "     transp12 =   '" & CheckBox199.Checked.ToString & "',   "
        SQL = SQL & "     transp13 =   '" & CheckBox192.Checked.ToString & "',   "
        SQL = SQL & "     transp14 =   '" & CheckBox103.Checked.ToString & "',   "
        SQL = SQL & "     fezes1 =   '" & CheckBox209.Checked.ToString & "',   "
        SQL = SQL & "     fezes2 =   '" & CheckBox111.Checked.ToString & "',   "
        SQL = SQL & "     fezes3 =   '" & CheckBox110.Checked.ToString & "',   "
        SQL = SQL & "     fezes4 =   '" & CheckBox109.Checked.ToString & "',   "
        SQL = SQL & "     fezes5 =   '" & CheckBox108.Checked.ToString & "',   "
        SQL = SQL & "     fezes6 =   '" & CheckBox107.Checked.ToString & "',   "
        SQL = SQL & "     fezes7 =   '" & CheckBox214.Checked.ToString & "',   "
        SQL = SQL & "     fezes8 =   '" & CheckBox213.Checked.ToString & "',   "
        SQL = SQL & "     fezes9 =   '" & CheckBox212.Checked.ToString & "',   "
        SQL = SQL & "     fezes10 =   '" & CheckBox106.Checked.ToString & "',   "
        SQL = SQL & "     fezes11 =   '" & CheckBox210.Checked.ToString & "',   "
        SQL = SQL & "     urina1 =   '" & CheckBox129.Checked.ToString & "',   "
        SQL = SQL & "     urina2 =   '" & CheckBox128.Checked.ToString & "',   "
        SQL = SQL & "     urina3 =   '" & CheckBox127.Checked.ToString & "',   "
        SQL = SQL & "     urina4 =   '" & CheckBox126.Checked.ToString & "',   "
        SQL = SQL & "     urina5 =   '" & CheckBox113.Checked.ToString & "',   "
        SQL = SQL & "     urina6 =   '" & CheckBox125.Checked.ToString & "',   "
        SQL = SQL & "     urina7 =   '" & CheckBox124.Checked.ToString & "',   "
        SQL = SQL & "     urina8 =   '" & CheckBox123.Checked.ToString & "',   "
        SQL = SQL & "     urina9 =   '" & CheckBox122.Checked.ToString & "',   "
        SQL = SQL & "     urina10 =  '" & CheckBox215.Checked.ToString & "',   "
        SQL = SQL & "     mens1 =   '" & CheckBox137.Checked.ToString & "',   "
        SQL = SQL & "     mens2 =   '" & CheckBox136.Checked.ToString & "',   "
        SQL = SQL & "     mens3 =   '" & CheckBox249.Checked.ToString & "',   "
        SQL = SQL & "     mens4 =   '" & CheckBox130.Checked.ToString & "',   "
        SQL = SQL & "     mens5 =   '" & CheckBox132.Checked.ToString & "',   "
        SQL = SQL & "     mens6 =   '" & CheckBox133.Checked.ToString & "',   "
        SQL = SQL & "     mens7 =   '" & CheckBox218.Checked.ToString & "',   "
        SQL = SQL & "     mens8 =   '" & CheckBox135.Checked.ToString & "',   "
        SQL = SQL & "     mens9 =   '" & CheckBox221.Checked.ToString & "',   "
        SQL = SQL & "     mens10 =   '" & CheckBox220.Checked.ToString & "',   "
        SQL = SQL & "     mens11 =   '" & CheckBox219.Checked.ToString & "',   "
        SQL = SQL & "     mens12 =   '" & CheckBox223.Checked.ToString & "',   "
        SQL = SQL & "     mens13 =   '" & CheckBox224.Checked.ToString & "',   "
        SQL = SQL & "     mens14 =   '" & CheckBox225.Checked.ToString & "',   "
        SQL = SQL & "     mens15 =   '" & CheckBox211.Checked.ToString & "',   "
        ' duracaom is the last SET entry and so has no trailing comma; a column added after it
        ' must also add a comma on this line, or the statement no longer parses.
        SQL = SQL & "     duracaom =   '" & EscaparAspas(TextBox2.Text) & "'   "

        ' The UPDATE touches only rows whose nome and busca both match; when none match, the
        ' statement changes nothing and raises no SQL error, so a record for this pair must
        ' already exist for the ficha answers to be kept.
        SQL = SQL & " WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
        ExecutarComando(SQL)
        ' Closing and resetting here means the fichaa update does not run on the connection used
        ' for ficha.
        oDB.Close()
        AbrirBanco()

        SQL = ""
        SQL = SQL & " UPDATE fichaa "
        ' fichaa receives the next group of check boxes in the same 'True'/'False' form; each
        ' assignment names its own column, so the order of entries in the SET list does not matter
        ' to the database.
        SQL = SQL & "     SET linguac1 =   '" & CheckBox4.Checked.ToString & "',   "
        SQL = SQL & "     linguac2 =   '" & CheckBox3.Checked.ToString & "',   "
        SQL = SQL & "     linguac3 =   '" & CheckBox21.Checked.ToString & "',   "
        SQL = SQL & "     linguac4 =   '" & CheckBox20.Checked.ToString & "',   "
        SQL = SQL & "     linguac5 =   '" & CheckBox32.Checked.ToString & "',   "
        SQL = SQL & "     linguac6 =   '" & CheckBox62.Checked.ToString & "',   "
        SQL = SQL & "     linguac7 =   '" & CheckBox33.Checked.ToString & "',   "
        SQL = SQL & "     linguac8 =   '" & CheckBox35.Checked.ToString & "',   "
        SQL = SQL & "     linguac9 =   '" & CheckBox34.Checked.ToString & "',   "
        SQL = SQL & "     linguac1a =   '" & CheckBox25.Checked.ToString & "',   "
        SQL = SQL & "     linguac11 =   '" & CheckBox24.Checked.ToString & "',   "
        SQL = SQL & "     linguac12 =   '" & CheckBox31.Checked.ToString & "',   "
        SQL = SQL & "     linguac13 =   '" & CheckBox23.Checked.ToString & "',   "
        SQL = SQL & "     linguac14 =   '" & CheckBox22.Checked.ToString & "',   "
        SQL = SQL & "     linguac15 =   '" & CheckBox29.Checked.ToString & "',   "
        SQL = SQL & "     linguac16 =   '" & CheckBox28.Checked.ToString & "',   "
        SQL = SQL & "     linguac17 =   '" & CheckBox27.Checked.ToString & "',   "
        SQL = SQL & "     linguac18 =   '" & CheckBox26.Checked.ToString & "',   "
        SQL = SQL & "     linguac19 =   '" & CheckBox30.Checked.ToString & "',   "
        SQL = SQL & "     linguas1 =   '" & CheckBox53.Checked.ToString & "',   "
        SQL = SQL & "     linguas2 =   '" & CheckBox52.Checked.ToString & "',   "
        SQL = SQL & "     linguas3 =   '" & CheckBox51.Checked.ToString & "',   "
        SQL = SQL & "     linguas4 =   '" & CheckBox50.Checked.ToString & "',   "
        SQL = SQL & "     linguas5 =   '" & CheckBox40.Checked.ToString & "',   "
        SQL = SQL & "     linguas6 =   '" & CheckBox41.Checked.ToString & "',   "
        SQL = SQL & "     linguas7 =   '" & CheckBox37.Checked.ToString & "',   "
        SQL = SQL & "     linguas8 =   '" & CheckBox36.Checked.ToString & "',   "
        SQL = SQL & "     linguas9 =   '" & CheckBox49.Checked.ToString & "',   "
        SQL = SQL & "     linguas10 =   '" & CheckBox48.Checked.ToString & "',   "
        SQL = SQL & "     linguas11 =   '" & CheckBox39.Checked.ToString & "',   "
        SQL = SQL & "     linguas12 =   '" & CheckBox47.Checked.ToString & "',   "
        SQL = SQL & "     linguas13 =   '" & CheckBox46.Checked.ToString & "',   "
        SQL = SQL & "     linguao1 =   '" & CheckBox61.Checked.ToString & "',   "
        SQL = SQL & "     linguao2 =   '" & CheckBox60.Checked.ToString & "',   "
        SQL = SQL & "     linguao3 =   '" & CheckBox59.Checked.ToString & "',   "
        SQL = SQL & "     linguao4 =   '" & CheckBox58.Checked.ToString & "',   "
        SQL = SQL & "     linguao5 =   '" & CheckBox44.Checked.ToString & "',   "
        SQL = SQL & "     linguao6 =   '" & CheckBox45.Checked.ToString & "',   "
        SQL = SQL & "     linguao7 =   '" & CheckBox42.Checked.ToString & "',   "
        SQL = SQL & "     linguao8 =   '" & CheckBox38.Checked.ToString & "',   "
        SQL = SQL & "     linguao9 =   '" & CheckBox57.Checked.ToString & "',   "
        SQL = SQL & "     linguao10 =   '" & CheckBox56.Checked.ToString & "',   "
        SQL = SQL & "     linguao11 =   '" & CheckBox43.Checked.ToString & "',   "
        SQL = SQL & "     linguao12 =   '" & CheckBox55.Checked.ToString & "',   "
        SQL = SQL & "     linguao13 =   '" & CheckBox54.Checked.ToString & "',   "
        SQL = SQL & "     linguao14 =   '" & CheckBox64.Checked.ToString & "',   "
        SQL = SQL & "     linguao15 =   '" & CheckBox63.Checked.ToString & "',   "
        SQL = SQL & "     fisio1 =   '" & CheckBox67.Checked.ToString & "',   "
        SQL = SQL & "     fisio2 =   '" & CheckBox66.Checked.ToString & "',   "
        SQL = SQL & "     fisio3 =   '" & CheckBox65.Checked.ToString & "',   "
        SQL = SQL & "     fisio4 =   '" & CheckBox70.Checked.ToString & "',   "
        SQL = SQL & "     fisio5 =   '" & CheckBox69.Checked.ToString & "',   "
        SQL = SQL & "     fisio6 =   '" & CheckBox68.Checked.ToString & "',   "
        SQL = SQL & "     fisio7 =   '" & CheckBox73.Checked.ToString & "',   "
        SQL = SQL & "     fisio8 =   '" & CheckBox72.Checked.ToString & "',   "
        SQL = SQL & "     fisio9 =   '" & CheckBox71.Checked.ToString & "',   "
        SQL = SQL & "     fisio10 =   '" & CheckBox76.Checked.ToString & "',   "
        SQL = SQL & "     fisio11 =   '" & CheckBox75.Checked.ToString & "',   "
        SQL = SQL & "     fisio12 =   '" & CheckBox74.Checked.ToString & "',   "
        SQL = SQL & "     fisio13 =   '" & CheckBox79.Checked.ToString & "',   "
        SQL = SQL & "     fisio14 =   '" & CheckBox78.Checked.ToString & "',   "
        SQL = SQL & "     fisio15 =   '" & CheckBox77.Checked.ToString & "',   "
        SQL = SQL & "     fisio16 =   '" & CheckBox84.Checked.ToString & "',   "
        SQL = SQL & "     fisio17 =   '" & CheckBox83.Checked.ToString & "',   "
        SQL = SQL & "     fisio18 =   '" & CheckBox82.Checked.ToString & "',   "
        SQL = SQL & "     fisio19 =   '" & CheckBox81.Checked.ToString & "',   "
        SQL = SQL & "     fisio20 =   '" & CheckBox80.Checked.ToString & "',   "
        SQL = SQL & "     fisio21 =   '" & CheckBox86.Checked.ToString & "',   "
        ' fisio22 ends the list, so it carries no comma before the WHERE clause.
        SQL = SQL & "     fisio22 =   '" & CheckBox85.Checked.ToString & "'   "

        ' Same key pair as the ficha update, so all these tables stay aligned on one patient and
        ' busca value.
        SQL = SQL & " WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
        ExecutarComando(SQL)
        oDB.Close()
        AbrirBanco()

        SQL = ""
        SQL = SQL & " UPDATE fichab "
        ' shu1 through xi12 are form-level values placed between quotes as they stand, so they are
        ' written with whatever value they hold when gravar runs.
        SQL = SQL & "   SET  shu1 =   '" & shu1 & "',   "
        SQL = SQL & "     shu2 =   '" & shu2 & "',   "
        SQL = SQL & "     shu3 =   '" & shu3 & "',   "
        SQL = SQL & "     shu4 =   '" & shu4 & "',   "
        SQL = SQL & "     shu5 =   '" & shu5 & "',   "
        SQL = SQL & "     shu6 =   '" & shu6 & "',   "
        SQL = SQL & "     shu7 =   '" & shu7 & "',   "
        SQL = SQL & "     shu8 =   '" & shu8 & "',   "
        SQL = SQL & "     shu9 =   '" & shu9 & "',   "
        SQL = SQL & "     shu10 =   '" & shu10 & "',   "
        SQL = SQL & "     shu11 =   '" & shu11 & "',   "
        SQL = SQL & "     shu12 =   '" & shu12 & "',   "
        SQL = SQL & "     mo1 =   '" & mo1 & "',   "
        SQL = SQL & "     mo2 =   '" & mo2 & "',   "
        SQL = SQL & "     mo3 =   '" & mo3 & "',   "
        SQL = SQL & "     mo4 =   '" & mo4 & "',   "
        SQL = SQL & "     mo5 =   '" & mo5 & "',   "
        SQL = SQL & "     mo6 =   '" & mo6 & "',   "
        SQL = SQL & "     mo7 =   '" & mo7 & "',   "
        SQL = SQL & "     mo8 =   '" & mo8 & "',   "
        SQL = SQL & "     mo9 =   '" & mo9 & "',   "
        SQL = SQL & "     mo10 =   '" & mo10 & "',   "
        SQL = SQL & "     mo11 =   '" & mo11 & "',   "
        SQL = SQL & "     mo12 =   '" & mo12 & "',   "
        SQL = SQL & "     xi1 =   '" & xi1 & "',   "
        SQL = SQL & "     xi2 =   '" & xi2 & "',   "
        SQL = SQL & "     xi3 =   '" & xi3 & "',   "
        SQL = SQL & "     xi4 =   '" & xi4 & "',   "
        SQL = SQL & "     xi5 =   '" & xi5 & "',   "
        SQL = SQL & "     xi6 =   '" & xi6 & "',   "
        SQL = SQL & "     xi7 =   '" & xi7 & "',   "
        SQL = SQL & "     xi8 =   '" & xi8 & "',   "
        SQL = SQL & "     xi9 =   '" & xi9 & "',   "
        SQL = SQL & "     xi10 =   '" & xi10 & "',   "
        SQL = SQL & "     xi11 =   '" & xi11 & "',   "
        SQL = SQL & "     xi12 =   '" & xi12 & "',   "
        ' The iris and later fisio columns follow. Their SET order, with iris18 before fisio23 and
        ' iris17 last, is irrelevant to the UPDATE, but only the final entry may omit its comma.
        SQL = SQL & "     iris1 =   '" & CheckBox1.Checked.ToString & "',   "
        SQL = SQL & "     iris2 =   '" & CheckBox2.Checked.ToString & "',   "
        SQL = SQL & "     iris3 =   '" & CheckBox6.Checked.ToString & "',   "
        SQL = SQL & "     iris4 =   '" & CheckBox5.Checked.ToString & "',   "
        SQL = SQL & "     iris5 =   '" & CheckBox10.Checked.ToString & "',   "
        SQL = SQL & "     iris6 =   '" & CheckBox9.Checked.ToString & "',   "
        SQL = SQL & "     iris7 =   '" & CheckBox8.Checked.ToString & "',   "
        SQL = SQL & "     iris8 =   '" & CheckBox7.Checked.ToString & "',   "
        SQL = SQL & "     iris9 =   '" & CheckBox14.Checked.ToString & "',   "
        SQL = SQL & "     iris10 =   '" & CheckBox13.Checked.ToString & "',   "
        SQL = SQL & "     iris11 =   '" & CheckBox12.Checked.ToString & "',   "
        SQL = SQL & "     iris12 =   '" & CheckBox11.Checked.ToString & "',   "
        SQL = SQL & "     iris13 =   '" & CheckBox18.Checked.ToString & "',   "
        SQL = SQL & "     iris14 =   '" & CheckBox17.Checked.ToString & "',   "
        SQL = SQL & "     iris15 =   '" & CheckBox16.Checked.ToString & "',   "
        SQL = SQL & "     iris16 =   '" & CheckBox15.Checked.ToString & "',   "
        SQL = SQL & "     iris18 =   '" & CheckBox257.Checked.ToString & "',   "
        SQL = SQL & "     fisio23 =   '" & CheckBox253.Checked.ToString & "',   "
        SQL = SQL & "     fisio24 =   '" & CheckBox254.Checked.ToString & "',   "
        SQL = SQL & "     fisio25 =   '" & CheckBox255.Checked.ToString & "',   "
        SQL = SQL & "     fisio26 =   '" & CheckBox256.Checked.ToString & "',   "
        SQL = SQL & "     iris17 =   '" & CheckBox19.Checked.ToString & "'   "

        ' Same key pair; when no fichab row matches, the shu, mo, xi and iris values are not
        ' written anywhere.
        SQL = SQL & " WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
        ExecutarComando(SQL)
        oDB.Close()
        ' The connection is reset once more before the first delete; the delete reads its open
        ' state.
        AbrirBanco()

        ' If this delete throws, the dor inserts at the end of the method are skipped, so the
        ' rows left in place are not doubled. ExecuteNonQuery also throws when oDB is not open, so
        ' this step relies on AbrirBanco having left oDB open.
        Dim dorLimpo As Boolean = True
        Try
            ' Removes every dor row for the key pair now, while the replacement rows are only
            ' inserted at the very end of the method; the tratamento, pulso, ficha1, ficha3 and
            ' outro steps all run in between.
            Dim apaga As String = "DELETE * FROM dor  WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
            ' The command is built on oDB directly instead of going through ExecutarComando, so
            ' the surrounding Try is what catches its failures.
            Dim APAGAR As OleDb.OleDbCommand = New OleDb.OleDbCommand(apaga, oDB)
            APAGAR.ExecuteNonQuery()
        Catch erro As System.Exception
            ' The exception is dropped without any message; dorLimpo is the only record of the
            ' failure, and it is read only by the dor loop at the end of the method.
            dorLimpo = False
        End Try

        ' Reset before the tratamento delete, so that delete does not run on the connection the
        ' dor delete used.
        oDB.Close()
        AbrirBanco()

        ' This follows the dor delete's pattern. A failure here skips the tratamento inserts
        ' below, so the rows left in place are not doubled.
        Dim tratLimpo As Boolean = True
        Try
            ' Same key pair as the dor delete; every tratamento row for this patient and busca is
            ' cleared, whatever its data value.
            Dim apaga As String = "DELETE * FROM tratamento  WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
            Dim APAGAR As OleDb.OleDbCommand = New OleDb.OleDbCommand(apaga, oDB)
            APAGAR.ExecuteNonQuery()
        Catch erro As System.Exception
            ' With tratLimpo False, the loop bound below becomes -1 and no tratamento row is
            ' inserted.
            tratLimpo = False
        End Try

        ' Reset between the delete and the inserts, so all tratamento inserts share the connection
        ' opened here.
        oDB.Close()
        AbrirBanco()


        ' tratamentos has four slots, indexes 0 to 3, of which only 0 to 2 are filled; they are
        ' overwritten on every pass.
        Dim tratamentos(3) As String

        ' The upper bound is Count - 1 when the delete succeeded and -1 otherwise, and a For loop
        ' whose bound is below its start runs zero times. With three rows in pontostratado, k
        ' takes 0, 1 and 2 and three rows are inserted; with an empty list or a failed delete,
        ' none are. Each row needs at least three SubItems, or reading SubItems(2) throws.
        For k = 0 To If(tratLimpo, pontostratado.Items.Count - 1, -1)
            tratamentos(0) = pontostratado.Items(k).SubItems(0).Text
            tratamentos(1) = pontostratado.Items(k).SubItems(1).Text
            tratamentos(2) = pontostratado.Items(k).SubItems(2).Text

            SQL = ""
            ' The column list and VALUES list must stay in the same order: nome, codpac, data and
            ' busca come from the keys, codigu1 and the clock, then ponto, acao and tecnica take
            ' SubItems 0, 1 and 2.
            SQL = SQL & " INSERT INTO tratamento(nome, codpac, data, busca, ponto,          "
            SQL = SQL & "acao, tecnica  )        "
            SQL = SQL & " VALUES ('" & pesquisa & "',     "
            ' codigu1 is placed between quotes as it stands, without escaping.
            SQL = SQL & "         '" & codigu1 & "',   "
            ' DateTime.Now becomes text through the default conversion for the current culture, so
            ' the stored date text follows the machine's regional format. Each row takes the time
            ' at which its own statement is built, so rows from one save can differ by a second.
            SQL = SQL & "         '" & DateTime.Now & "',   "
            SQL = SQL & "         '" & EscaparAspas(tud.Text) & "',   "
            SQL = SQL & "         '" & EscaparAspas(tratamentos(0)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(tratamentos(1)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(tratamentos(2)) & "')   "

            ' No close and reopen happens inside the loop, so every tratamento insert runs on the
            ' same connection.
            ExecutarComando(SQL)

        Next
        ' Reset after the tratamento inserts, before the pulso update.
        oDB.Close()
        AbrirBanco()

        SQL = ""
        SQL = SQL & " UPDATE pulso "
        ' Each radio button writes its own 'True' or 'False'. The first sixty columns form twelve
        ' groups of five, each group ending in p, f, 1, 2 and 3 (idp, idf, id1, id2, id3 and so
        ' on), with one button per column.
        SQL = SQL & "   SET  idp =   '" & RadioButton1.Checked.ToString & "',   "
        SQL = SQL & "     idf =   '" & RadioButton2.Checked.ToString & "',   "
        SQL = SQL & "     id1 =   '" & RadioButton4.Checked.ToString & "',   "
        SQL = SQL & "     id2 =   '" & RadioButton5.Checked.ToString & "',   "
        SQL = SQL & "     id3 =   '" & RadioButton6.Checked.ToString & "',   "
        SQL = SQL & "      vbp =   '" & RadioButton8.Checked.ToString & "',   "
        SQL = SQL & "      vbf =   '" & RadioButton9.Checked.ToString & "',   "
        SQL = SQL & "      vb1 =   '" & RadioButton14.Checked.ToString & "',   "
        SQL = SQL & "      vb2 =   '" & RadioButton15.Checked.ToString & "',   "
        SQL = SQL & "      vb3 =   '" & RadioButton13.Checked.ToString & "',   "
        SQL = SQL & "      bp =   '" & RadioButton10.Checked.ToString & "',   "
        SQL = SQL & "      bf =   '" & RadioButton11.Checked.ToString & "',   "
        SQL = SQL & "      b1 =   '" & RadioButton7.Checked.ToString & "',   "
        SQL = SQL & "      b2 =   '" & RadioButton12.Checked.ToString & "',   "
        SQL = SQL & "      b3 =   '" & RadioButton3.Checked.ToString & "',   "
        SQL = SQL & "      cp =   '" & RadioButton23.Checked.ToString & "',   "
        SQL = SQL & "      cf =   '" & RadioButton24.Checked.ToString & "',   "
        SQL = SQL & "      c1 =   '" & RadioButton29.Checked.ToString & "',   "
        SQL = SQL & "      c2 =   '" & RadioButton30.Checked.ToString & "',   "
        SQL = SQL & "      c3 =   '" & RadioButton28.Checked.ToString & "',   "
        SQL = SQL & "      fp =   '" & RadioButton21.Checked.ToString & "',   "
        SQL = SQL & "      ff =   '" & RadioButton22.Checked.ToString & "',   "
        SQL = SQL & "      f1 =   '" & RadioButton26.Checked.ToString & "',   "
        SQL = SQL & "      f2 =   '" & RadioButton27.Checked.ToString & "',   "
        SQL = SQL & "      f3 =   '" & RadioButton25.Checked.ToString & "',   "
        SQL = SQL & "      rp =   '" & RadioButton19.Checked.ToString & "',   "
        SQL = SQL & "      rf =   '" & RadioButton20.Checked.ToString & "',   "
        SQL = SQL & "      r1 =   '" & RadioButton17.Checked.ToString & "',   "
        SQL = SQL & "      r2 =   '" & RadioButton18.Checked.ToString & "',   "
        SQL = SQL & "      r3 =   '" & RadioButton16.Checked.ToString & "',   "
        SQL = SQL & "      igp =   '" & RadioButton38.Checked.ToString & "',   "
        SQL = SQL & "      igf =   '" & RadioButton39.Checked.ToString & "',   "
        SQL = SQL & "      ig1 =   '" & RadioButton44.Checked.ToString & "',   "
        SQL = SQL & "      ig2 =   '" & RadioButton45.Checked.ToString & "',   "
        SQL = SQL & "      ig3 =   '" & RadioButton43.Checked.ToString & "',   "
        SQL = SQL & "      ep =   '" & RadioButton36.Checked.ToString & "',   "
        SQL = SQL & "      ef =   '" & RadioButton37.Checked.ToString & "',   "
        SQL = SQL & "      e1 =   '" & RadioButton41.Checked.ToString & "',   "
        SQL = SQL & "      e2 =   '" & RadioButton42.Checked.ToString & "',   "
        SQL = SQL & "      e3 =   '" & RadioButton40.Checked.ToString & "',   "
        SQL = SQL & "      tap =   '" & RadioButton34.Checked.ToString & "',   "
        SQL = SQL & "      taf =   '" & RadioButton35.Checked.ToString & "',   "
        SQL = SQL & "      ta1 =   '" & RadioButton32.Checked.ToString & "',   "
        SQL = SQL & "      ta2 =   '" & RadioButton33.Checked.ToString & "',   "
        SQL = SQL & "      ta3 =   '" & RadioButton31.Checked.ToString & "',   "
        SQL = SQL & "      pp =   '" & RadioButton53.Checked.ToString & "',   "
        SQL = SQL & "      pf =   '" & RadioButton54.Checked.ToString & "',   "
        SQL = SQL & "      p1 =   '" & RadioButton59.Checked.ToString & "',   "
        SQL = SQL & "      p2 =   '" & RadioButton60.Checked.ToString & "',   "
        SQL = SQL & "      p3 =   '" & RadioButton58.Checked.ToString & "',   "
        SQL = SQL & "      bpp =   '" & RadioButton51.Checked.ToString & "',   "
        SQL = SQL & "      bpf =   '" & RadioButton52.Checked.ToString & "',   "
        SQL = SQL & "      bp1 =   '" & RadioButton56.Checked.ToString & "',   "
        SQL = SQL & "      bp2 =   '" & RadioButton57.Checked.ToString & "',   "
        SQL = SQL & "      bp3 =   '" & RadioButton55.Checked.ToString & "',   "
        SQL = SQL & "      pcp =   '" & RadioButton49.Checked.ToString & "',   "
        SQL = SQL & "      pcf =   '" & RadioButton50.Checked.ToString & "',   "
        SQL = SQL & "      pc1 =   '" & RadioButton47.Checked.ToString & "',   "
        SQL = SQL & "      pc2 =   '" & RadioButton48.Checked.ToString & "',   "
        SQL = SQL & "      pc3 =   '" & RadioButton46.Checked.ToString & "',   "
        ' The twelve summary columns id through pc take form-level values between quotes as they
        ' stand. The variable pp feeds column p, while the column named pp was set from
        ' RadioButton53 above; the bp group's summary column is named bpa.
        SQL = SQL & "      id =   '" & idid & "',   "
        SQL = SQL & "      vb =   '" & vbvb & "',   "
        SQL = SQL & "      b =   '" & bb & "',   "
        SQL = SQL & "      c =   '" & cc & "',   "
        SQL = SQL & "      f =   '" & ff & "',   "
        SQL = SQL & "      r =   '" & rr & "',   "
        SQL = SQL & "      ig =   '" & igig & "',   "
        SQL = SQL & "      e =   '" & ee & "',   "
        SQL = SQL & "      ta =   '" & tata & "',   "
        SQL = SQL & "      p =   '" & pp & "',   "
        SQL = SQL & "      bpa =   '" & bpbp & "',   "
        SQL = SQL & "      pc =   '" & pcpc & "'   "

        ' Same key pair; no pulso row is written when none matches.
        SQL = SQL & " WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
        ExecutarComando(SQL)


        ' Reset before ficha1.
        oDB.Close()
        AbrirBanco()

        SQL = ""
        SQL = SQL & " UPDATE ficha1 "
        ' ficha1 mixes escaped combo box and text box answers with check boxes written as 'True'
        ' or 'False'.
        SQL = SQL & "   SET  yinyang =   '" & EscaparAspas(ComboBox8.Text) & "',   "
        SQL = SQL & "      equilibrioyinyang =   '" & EscaparAspas(ComboBox19.Text) & "',   "
        SQL = SQL & "      humor =   '" & EscaparAspas(afetahumor.Text) & "',   "
        SQL = SQL & "      humors =   '" & EscaparAspas(humo.Text) & "',   "
        SQL = SQL & "      funcao =   '" & EscaparAspas(afetafun.Text) & "',   "
        SQL = SQL & "      funcaos =   '" & EscaparAspas(funca.Text) & "',   "
        SQL = SQL & "      lesao =   '" & EscaparAspas(houvele.Text) & "',   "
        SQL = SQL & "      lesaos =   '" & EscaparAspas(lesa.Text) & "',   "
        SQL = SQL & "      alternancia =   '" & EscaparAspas(ComboBox13.Text) & "',   "
        SQL = SQL & "      friocalor =   '" & EscaparAspas(ComboBox12.Text) & "',   "
        SQL = SQL & "      cabeca1 =   '" & CheckBox117.Checked.ToString & "',   "
        SQL = SQL & "      cabeca2 =   '" & CheckBox116.Checked.ToString & "',   "
        SQL = SQL & "      cabeca3 =   '" & CheckBox115.Checked.ToString & "',   "
        SQL = SQL & "      cabeca4 =   '" & CheckBox114.Checked.ToString & "',   "
        SQL = SQL & "      olhos1 =   '" & CheckBox153.Checked.ToString & "',   "
        SQL = SQL & "      olhos2 =   '" & CheckBox145.Checked.ToString & "',   "
        SQL = SQL & "      olhos3 =   '" & CheckBox144.Checked.ToString & "',   "
        SQL = SQL & "      olhos4 =   '" & CheckBox143.Checked.ToString & "',   "
        SQL = SQL & "      olhos5 =   '" & CheckBox142.Checked.ToString & "',   "
        SQL = SQL & "      olhos6 =   '" & CheckBox141.Checked.ToString & "',   "
        SQL = SQL & "      olhos7 =   '" & CheckBox140.Checked.ToString & "',   "
        SQL = SQL & "      olhos8 =   '" & CheckBox154.Checked.ToString & "',   "
        SQL = SQL & "      olhos9 =   '" & CheckBox155.Checked.ToString & "',   "
        SQL = SQL & "      orelhas1 =   '" & CheckBox156.Checked.ToString & "',   "
        SQL = SQL & "      orelhas2 =   '" & CheckBox157.Checked.ToString & "',   "

        SQL = SQL & "      orelhas3 =   '" & CheckBox174.Checked.ToString & "',   "
        SQL = SQL & "      nariz1 =   '" & CheckBox177.Checked.ToString & "',   "
        SQL = SQL & "      nariz2 =   '" & CheckBox248.Checked.ToString & "',   "
        SQL = SQL & "      nariz3 =   '" & CheckBox176.Checked.ToString & "',   "
        SQL = SQL & "      nariz4 =   '" & CheckBox250.Checked.ToString & "',   "
        SQL = SQL & "      nariz5 =   '" & CheckBox175.Checked.ToString & "',   "
        SQL = SQL & "      labios1 =   '" & CheckBox184.Checked.ToString & "',   "
        SQL = SQL & "      labios2 =   '" & CheckBox183.Checked.ToString & "',   "
        SQL = SQL & "      labios3 =   '" & CheckBox182.Checked.ToString & "',   "
        SQL = SQL & "      labios4 =   '" & CheckBox181.Checked.ToString & "',   "
        SQL = SQL & "      labios5 =   '" & CheckBox180.Checked.ToString & "',   "
        SQL = SQL & "      labios6 =   '" & CheckBox179.Checked.ToString & "',   "
        SQL = SQL & "      labios7 =   '" & CheckBox178.Checked.ToString & "',   "
        ' trism.Text is the only free text inside this run of check boxes and is escaped like the
        ' others.
        SQL = SQL & "      trismo =   '" & EscaparAspas(trism.Text) & "',   "
        SQL = SQL & "      dentes1 =   '" & CheckBox191.Checked.ToString & "',   "
        SQL = SQL & "      dentes2 =   '" & CheckBox190.Checked.ToString & "',   "
        SQL = SQL & "      dentes3 =   '" & CheckBox189.Checked.ToString & "',   "
        SQL = SQL & "      dentes4 =   '" & CheckBox188.Checked.ToString & "',   "
        SQL = SQL & "      dentes5 =   '" & CheckBox246.Checked.ToString & "',   "
        SQL = SQL & "      dentes6 =   '" & CheckBox187.Checked.ToString & "',   "
        SQL = SQL & "      dentes7 =   '" & CheckBox186.Checked.ToString & "',   "
        SQL = SQL & "      dentes8 =   '" & CheckBox185.Checked.ToString & "',   "
        SQL = SQL & "      dentes9 =   '" & CheckBox112.Checked.ToString & "',   "
        SQL = SQL & "      dentes10 =   '" & CheckBox247.Checked.ToString & "',   "
        SQL = SQL & "      garganta =   '" & EscaparAspas(ComboBox7.Text) & "',   "
        ' degeneracao is the last SET entry, so it has no comma; the WHERE clause comes on the
        ' next line.
        SQL = SQL & "      degeneracao =   '" & EscaparAspas(estadodegeneracao.Text) & "'   "
        SQL = SQL & " WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
        ExecutarComando(SQL)
        ' Reset before ficha3.
        oDB.Close()
        AbrirBanco()

        SQL = ""
        SQL = SQL & " UPDATE ficha3 "
        ' The ficha3 list holds only check boxes, so no value in it needs escaping.
        SQL = SQL & "     SET leucorreia1 =   '" & CheckBox227.Checked.ToString & "',   "
        SQL = SQL & "     leucorreia2 =   '" & CheckBox226.Checked.ToString & "',   "
        SQL = SQL & "     leucorreia3 =   '" & CheckBox228.Checked.ToString & "',   "
        SQL = SQL & "     leucorreia4 =   '" & CheckBox222.Checked.ToString & "',   "
        SQL = SQL & "     leucorreia5 =   '" & CheckBox131.Checked.ToString & "',   "
        SQL = SQL & "     soluco1 =   '" & CheckBox232.Checked.ToString & "',   "
        SQL = SQL & "     soluco2 =   '" & CheckBox231.Checked.ToString & "',   "
        SQL = SQL & "     soluco3 =   '" & CheckBox230.Checked.ToString & "',   "
        SQL = SQL & "     soluco4 =   '" & CheckBox229.Checked.ToString & "',   "
        SQL = SQL & "     soluco5 =   '" & CheckBox216.Checked.ToString & "',   "
        SQL = SQL & "     soluco6 =   '" & CheckBox235.Checked.ToString & "',   "
        SQL = SQL & "     soluco7 =   '" & CheckBox234.Checked.ToString & "',   "
        SQL = SQL & "     soluco8 =   '" & CheckBox233.Checked.ToString & "',   "
        SQL = SQL & "     soluco9 =   '" & CheckBox217.Checked.ToString & "',   "
        SQL = SQL & "     olfacao1 =   '" & CheckBox241.Checked.ToString & "',   "
        SQL = SQL & "     olfacao2 =   '" & CheckBox240.Checked.ToString & "',   "
        SQL = SQL & "     olfacao3 =   '" & CheckBox239.Checked.ToString & "',   "
        SQL = SQL & "     olfacao4 =   '" & CheckBox238.Checked.ToString & "',   "
        SQL = SQL & "     olfacao5 =   '" & CheckBox237.Checked.ToString & "',   "
        SQL = SQL & "     olfacao6 =   '" & CheckBox236.Checked.ToString & "',   "

        SQL = SQL & "     vertigem1 =   '" & CheckBox245.Checked.ToString & "',   "
        SQL = SQL & "     vertigem2 =   '" & CheckBox242.Checked.ToString & "',   "
        SQL = SQL & "     vertigem3 =   '" & CheckBox204.Checked.ToString & "',   "
        SQL = SQL & "     vertigem4 =   '" & CheckBox243.Checked.ToString & "',   "
        SQL = SQL & "     vertigem5 =   '" & CheckBox244.Checked.ToString & "',   "
        SQL = SQL & "     vertigem6 =   '" & CheckBox251.Checked.ToString & "'   "

        ' Same key pair; ficha3 is the last of the in-place updates.
        SQL = SQL & " WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
        ExecutarComando(SQL)

        ' A failure here skips the outro inserts below as well. No close and reopen comes before
        ' this delete, so it runs on oDB in whatever state the ficha3 update left it.
        Dim outroLimpo As Boolean = True
        Try
            Dim apaga As String = "DELETE * FROM outro  WHERE nome = '" & pesquisa & "' AND busca = '" & EscaparAspas(tud.Text) & "'"
            Dim APAGAR As OleDb.OleDbCommand = New OleDb.OleDbCommand(apaga, oDB)
            ' Like the dor delete, this command bypasses ExecutarComando and is guarded only by
            ' its own Try.
            APAGAR.ExecuteNonQuery()
        Catch err As System.Exception
            ' outroLimpo False sets the outro loop bound to -1, so none of the sintomaspaciente
            ' rows are inserted.
            outroLimpo = False
        End Try
        ' Reset between the outro delete and its inserts.
        oDB.Close()
        AbrirBanco()

        ' sintomas has 21 slots, indexes 0 to 20, of which only 0 to 9 are filled per row, so each
        ' sintomaspaciente row needs at least ten SubItems.
        Dim sintomas(20) As String

        ' Same bound rule as the tratamento loop: with two rows and a successful delete, ii takes
        ' 0 and 1; with outroLimpo False the bound is -1 and no insert runs.
        For ii = 0 To If(outroLimpo, sintomaspaciente.Items.Count - 1, -1)
            sintomas(0) = sintomaspaciente.Items(ii).SubItems(0).Text
            sintomas(1) = sintomaspaciente.Items(ii).SubItems(1).Text
            sintomas(2) = sintomaspaciente.Items(ii).SubItems(2).Text
            sintomas(3) = sintomaspaciente.Items(ii).SubItems(3).Text
            sintomas(4) = sintomaspaciente.Items(ii).SubItems(4).Text
            sintomas(5) = sintomaspaciente.Items(ii).SubItems(5).Text
            sintomas(6) = sintomaspaciente.Items(ii).SubItems(6).Text
            sintomas(7) = sintomaspaciente.Items(ii).SubItems(7).Text
            sintomas(8) = sintomaspaciente.Items(ii).SubItems(8).Text
            sintomas(9) = sintomaspaciente.Items(ii).SubItems(9).Text

            Dim inseriroutro As String
            inseriroutro = ""
            ' Fourteen columns against fourteen values: nome, CODPAC, DATA and BUSCA first, then
            ' sintomas(0) to sintomas(9) fill DOR through tecnica3 in the order listed. Reordering
            ' either the SubItems or these columns shifts data into the wrong columns.
            inseriroutro = inseriroutro & " INSERT INTO outro(nome, CODPAC, DATA, BUSCA, DOR, ORGAO1, valor1, TECNICA1, ORGAO2, VAV, tecnica2, orgao3, vav3, tecnica3 )          "
            inseriroutro = inseriroutro & " VALUES ('" & pesquisa & "',     "
            inseriroutro = inseriroutro & "         '" & codigu1 & "',   "
            inseriroutro = inseriroutro & "         '" & DateTime.Now & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(tud.Text) & "',    "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(0)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(1)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(2)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(3)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(4)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(5)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(6)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(7)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(8)) & "',   "
            inseriroutro = inseriroutro & "         '" & EscaparAspas(sintomas(9)) & "' )   "

            ' inseriroutro is rebuilt on every pass, and all outro inserts run on one connection
            ' with no reset between them.
            ExecutarComando(inseriroutro)

        Next

        ' dores has eleven slots, 0 to 10; only 0 to 8 are filled, so each dorpaciente row needs
        ' at least nine SubItems.
        Dim dores(10) As String
        ' dorLimpo was set by the delete near the start of the dor section, long before this loop.
        ' The bound rule matches the other loops, and there is no close and reopen between the
        ' outro inserts and these.
        For i = 0 To If(dorLimpo, dorpaciente.Items.Count - 1, -1)
            dores(0) = dorpaciente.Items(i).SubItems(0).Text
            dores(1) = dorpaciente.Items(i).SubItems(1).Text
            dores(2) = dorpaciente.Items(i).SubItems(2).Text
            dores(3) = dorpaciente.Items(i).SubItems(3).Text
            dores(4) = dorpaciente.Items(i).SubItems(4).Text
            dores(5) = dorpaciente.Items(i).SubItems(5).Text
            dores(6) = dorpaciente.Items(i).SubItems(6).Text
            dores(7) = dorpaciente.Items(i).SubItems(7).Text
            dores(8) = dorpaciente.Items(i).SubItems(8).Text

            SQL = ""
            ' Thirteen columns: four key, code and date columns, then dor and four orgao/valor
            ' pairs taken from dores(0) to dores(8) in that order.
            SQL = SQL & " INSERT INTO dor(nome, codpac, data, busca, dor, orgao1,          "
            SQL = SQL & "valor1, orgao2, valor2, orgao3, valor3, orgao4, valor4  )        "
            SQL = SQL & " VALUES ('" & pesquisa & "',     "
            SQL = SQL & "         '" & codigu1 & "',   "
            SQL = SQL & "         '" & DateTime.Now & "',   "
            SQL = SQL & "         '" & EscaparAspas(tud.Text) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(0)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(1)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(2)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(3)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(4)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(5)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(6)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(7)) & "',   "
            SQL = SQL & "         '" & EscaparAspas(dores(8)) & "' )   "

            ExecutarComando(SQL)

        Next
        ' The connection is closed here and not reopened.
        oDB.Close()

        ' Close shuts the form once every statement has been issued, so calling gravar also ends
        ' the form's use. Any exception that escapes an earlier step skips both this call and the
        ' oDB.Close above.
        Close()

    End Sub

End Class
