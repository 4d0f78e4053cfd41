Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Public Class Anam
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the whole intake form for one patient visit. The tables ficha, fichaa, fichab, pulso,
    ''' ficha1 and ficha3 are only ever UPDATEd here, so their rows for this nome and busca must
    ''' already exist. If no row matches, those sections are not stored. The list tables tratamento,
    ''' outro and dor are cleared and then fully rewritten from the ListViews.
    ''' </summary>
    Private Sub gravar()
        ' verifica is the first call, ahead of the connection reset and ahead of any read from the
        ' form, so whatever it changes on the form is what the statements below pick up. Any value
        ' it returns is not used here.
        verifica()
        ' Each section below starts by closing oDB and calling AbrirBanco again. The DELETE
        ' commands build their OleDbCommand on oDB directly, so they need it open at that point.
        oDB.Close()
        AbrirBanco()
        ' Every WHERE clause and every inserted row uses this key. It is upper-cased and trimmed,
        ' and each ' is doubled so it can sit inside a SQL string literal. For example, " ab'c "
        ' becomes "AB''C".
        Dim nomeg As String = TextBox1.Text.ToUpper.Trim.Replace("'", "''")
        ' i, a and W are the counters of the tratamento, dor and outro insert loops further down.
        ' They are declared once here and reused by those For statements.
        Dim i As Integer
        Dim a As Integer
        Dim W As Integer
        ' dorpac, pontos and sinpac are each allocated just before their own loop. New String(n)
        ' {} gives n + 1 slots, so pontos gets 4 slots for 3 used, sinpac gets 21 for 10 used and
        ' dorpac gets 11 for 9 used. The extra slots stay Nothing and are never read.
        Dim dorpac() As String
        Dim pontos() As String
        Dim sinpac() As String

        ' Check boxes are stored as the quoted text "True" or "False" that Checked.ToString
        ' returns.
        Dim a1 As String = ""
        ' Every fragment starts or ends with spaces, so the joined pieces never run together. For
        ' example, " UPDATE ficha " followed by " SET queixaprincipal = ..." keeps a space between
        ' ficha and SET. Here & and + both just join text, since every operand in this statement
        ' is a String.
        a1 = a1 & " UPDATE ficha "
        ' Only these three free-text fields are upper-cased before saving. Every other text field
        ' keeps the case it was typed in.
        a1 = a1 + " SET queixaprincipal = '" + RichTextBox1.Text.ToUpper.Replace("'", "''") + "', "
        a1 = a1 + "     HISTORICO =       '" + RichTextBox2.Text.ToUpper.Replace("'", "''") + "', "
        a1 = a1 + "     medicamentos =    '" + RichTextBox3.Text.ToUpper.Replace("'", "''") + "',  "
        ' rosto and the other combo box fields take ComboBox.Text, the text shown in the box
        ' whether it was picked from the list or typed. It is not a list index.
        a1 = a1 + "     rosto =   '" + ComboBox3.Text.Replace("'", "''") + "',   "
        ' The control numbers do not follow the column numbers. For example, cabelo1 to cabelo7
        ' read CheckBox121, 120, 119, 118, 134, 138 and 139. Map a control to a column by the name
        ' in this list, never by position.
        a1 = a1 + "     cabelo1 =   '" + CheckBox121.Checked.ToString + "',   "
        a1 = a1 + "     cabelo2 =   '" + CheckBox120.Checked.ToString + "',   "
        a1 = a1 + "     cabelo3 =   '" + CheckBox119.Checked.ToString + "',   "
        a1 = a1 + "     cabelo4 =   '" + CheckBox118.Checked.ToString + "',   "
        a1 = a1 + "     cabelo5 =   '" + CheckBox134.Checked.ToString + "',   "
        a1 = a1 + "     cabelo6 =   '" + CheckBox138.Checked.ToString + "',   "
        a1 = a1 + "     cabelo7 =   '" + CheckBox139.Checked.ToString + "',   "
        ' Fields such as dormehoras, frequencia and gravidatempo are saved as whatever text was
        ' typed. No numeric check happens here.
        a1 = a1 + "     dormehoras =   '" + TextBox6.Text.Replace("'", "''") + "',   "
        ' dormer, sonha, comosono and comosonho read named controls rather than numbered ones. The
        ' control names still differ from the column names, so match them by this list.
        a1 = a1 + "     dormer =   '" + dormerapid.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     sonha =   '" + sonh.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     comosono =   '" + comodorm.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     comosonho =   '" + comosaosonhos.Text.Replace("'", "''") + "',   "
        ' ComboBox14 to ComboBox21 feed apetite through saborpreferido out of numeric order. For
        ' example, sentesede reads ComboBox20 while liquido, the next column, reads ComboBox18.
        a1 = a1 + "     apetite =   '" + ComboBox14.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     comemuito =   '" + ComboBox15.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     refeicoes =   '" + ComboBox16.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     sede =   '" + ComboBox17.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     sentesede =   '" + ComboBox20.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     liquido =   '" + ComboBox18.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     frequencia =   '" + TextBox10.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     saborboca =   '" + ComboBox2.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     saborpreferido =   '" + ComboBox21.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     estacao =   '" + ComboBox5.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     corpreferida =   '" + ComboBox4.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     emocoes =   '" + emoco.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     ouve =   '" + ComboBox22.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     senteouvido =   '" + senteouvidu.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     queouvido =   '" + quesenteouvidos.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     enxerga =   '" + ComboBox25.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     senteolhos =   '" + algoolhos.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     queolho =   '" + sentenosolhos.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     gravida =   '" + ComboBox31.Text.Replace("'", "''") + "',   "
        a1 = a1 + "     gravidatempo =   '" + TextBox20.Text.Replace("'", "''") + "',   "
        ' The scale value is saved as its ToString text, quoted like the other fields.
        a1 = a1 + "     escala =   '" + escala.Value.ToString + "',   "
        a1 = a1 + "     situacaodor =   '" + RichTextBox4.Text.Replace("'", "''") + "',   "
        ' fala1 to fala10 read CheckBox87, 88, 90, 89, 91, 99, 100, 105, 102 and 101. Note that
        ' fala3 and fala4 take 90 and 89 in swapped order.
        a1 = a1 + "     fala1 =   '" + CheckBox87.Checked.ToString + "',   "
        a1 = a1 + "     fala2 =   '" + CheckBox88.Checked.ToString + "',   "
        a1 = a1 + "     fala3 =   '" + CheckBox90.Checked.ToString + "',   "
        a1 = a1 + "     fala4 =   '" + CheckBox89.Checked.ToString + "',   "
        a1 = a1 + "     fala5 =   '" + CheckBox91.Checked.ToString + "',   "
        a1 = a1 + "     fala6 =   '" + CheckBox99.Checked.ToString + "',   "
        a1 = a1 + "     fala7 =   '" + CheckBox100.Checked.ToString + "',   "
        a1 = a1 + "     fala8 =   '" + CheckBox105.Checked.ToString + "',   "
        a1 = a1 + "     fala9 =   '" + CheckBox102.Checked.ToString + "',   "
        a1 = a1 + "     fala10 =   '" + CheckBox101.Checked.ToString + "',   "
        ' resp1 to resp17 come from 17 check boxes spread between CheckBox92 and CheckBox208.
        ' resp10, resp11, resp16 and resp17 are taken from the 205 to 208 range, away from the
        ' others.
        a1 = a1 + "     resp1 =   '" + CheckBox96.Checked.ToString + "',   "
        a1 = a1 + "     resp2 =   '" + CheckBox148.Checked.ToString + "',   "
        a1 = a1 + "     resp3 =   '" + CheckBox147.Checked.ToString + "',   "
        a1 = a1 + "     resp4 =   '" + CheckBox93.Checked.ToString + "',   "
        a1 = a1 + "     resp5 =   '" + CheckBox94.Checked.ToString + "',   "
        a1 = a1 + "     resp6 =   '" + CheckBox98.Checked.ToString + "',   "
        a1 = a1 + "     resp7 =   '" + CheckBox97.Checked.ToString + "',   "
        a1 = a1 + "     resp8 =   '" + CheckBox146.Checked.ToString + "',   "
        a1 = a1 + "     resp9 =   '" + CheckBox92.Checked.ToString + "',   "
        a1 = a1 + "     resp10 =   '" + CheckBox205.Checked.ToString + "',   "
        a1 = a1 + "     resp11 =   '" + CheckBox206.Checked.ToString + "',   "
        a1 = a1 + "     resp12 =   '" + CheckBox95.Checked.ToString + "',   "
        a1 = a1 + "     resp13 =   '" + CheckBox151.Checked.ToString + "',   "
        a1 = a1 + "     resp14 =   '" + CheckBox150.Checked.ToString + "',   "
        a1 = a1 + "     resp15 =   '" + CheckBox149.Checked.ToString + "',   "
        a1 = a1 + "     resp16 =   '" + CheckBox208.Checked.ToString + "',   "
        a1 = a1 + "     resp17 =   '" + CheckBox207.Checked.ToString + "',   "
        ' transp1 to transp6 count down from CheckBox198 to 193, and transp7 jumps to CheckBox104.
        ' transp8 to transp12 then run from 203 down to 199, transp13 is 192 and transp14 is 103.
        a1 = a1 + "     transp1 =   '" + CheckBox198.Checked.ToString + "',   "
        a1 = a1 + "     transp2 =   '" + CheckBox197.Checked.ToString + "',   "
        a1 = a1 + "     transp3 =   '" + CheckBox196.Checked.ToString + "',   "
        a1 = a1 + "     transp4 =   '" + CheckBox195.Checked.ToString + "',   "
        a1 = a1 + "     transp5 =   '" + CheckBox194.Checked.ToString + "',   "
        a1 = a1 + "     transp6 =   '" + CheckBox193.Checked.ToString + "',   "
        a1 = a1 + "     transp7 =   '" + CheckBox104.Checked.ToString + "',   "
        a1 = a1 + "     transp8 =   '" + CheckBox203.Checked.ToString + "',   "
        a1 = a1 + "     transp9 =   '" + CheckBox202.Checked.ToString + "',   "
        a1 = a1 + "     transp10 =   '" + CheckBox201.Checked.ToString + "',   "
        a1 = a1 + "     transp11 =   '" + CheckBox200.Checked.ToString + "',   "
        a1 = a1 + "     transp12 =   '" + CheckBox199.Checked.ToString + "',   "
        a1 = a1 + "     transp13 =   '" + CheckBox192.Checked.ToString + "',   "
        a1 = a1 + "     transp14 =   '" + CheckBox103.Checked.ToString + "',   "
        ' fezes1 reads CheckBox209 and fezes2 to fezes6 count down from 111 to 107. The rest pick
        ' up 214, 213, 212, 106 and 210 in that order.
        a1 = a1 + "     fezes1 =   '" + CheckBox209.Checked.ToString + "',   "
        a1 = a1 + "     fezes2 =   '" + CheckBox111.Checked.ToString + "',   "
        a1 = a1 + "     fezes3 =   '" + CheckBox110.Checked.ToString + "',   "
        a1 = a1 + "     fezes4 =   '" + CheckBox109.Checked.ToString + "',   "
        a1 = a1 + "     fezes5 =   '" + CheckBox108.Checked.ToString + "',   "
        a1 = a1 + "     fezes6 =   '" + CheckBox107.Checked.ToString + "',   "
        a1 = a1 + "     fezes7 =   '" + CheckBox214.Checked.ToString + "',   "
        a1 = a1 + "     fezes8 =   '" + CheckBox213.Checked.ToString + "',   "
        a1 = a1 + "     fezes9 =   '" + CheckBox212.Checked.ToString + "',   "
        a1 = a1 + "     fezes10 =   '" + CheckBox106.Checked.ToString + "',   "
        a1 = a1 + "     fezes11 =   '" + CheckBox210.Checked.ToString + "',   "
        ' urina1 to urina4 count down from CheckBox129 to 126 and urina5 is 113. urina6 to urina9
        ' continue from 125 down to 122, and urina10 takes 215.
        a1 = a1 + "     urina1 =   '" + CheckBox129.Checked.ToString + "',   "
        a1 = a1 + "     urina2 =   '" + CheckBox128.Checked.ToString + "',   "
        a1 = a1 + "     urina3 =   '" + CheckBox127.Checked.ToString + "',   "
        a1 = a1 + "     urina4 =   '" + CheckBox126.Checked.ToString + "',   "
        a1 = a1 + "     urina5 =   '" + CheckBox113.Checked.ToString + "',   "
        a1 = a1 + "     urina6 =   '" + CheckBox125.Checked.ToString + "',   "
        a1 = a1 + "     urina7 =   '" + CheckBox124.Checked.ToString + "',   "
        a1 = a1 + "     urina8 =   '" + CheckBox123.Checked.ToString + "',   "
        a1 = a1 + "     urina9 =   '" + CheckBox122.Checked.ToString + "',   "
        a1 = a1 + "     urina10 =  '" + CheckBox215.Checked.ToString + "',   "
        ' mens3 reads CheckBox249 and mens15 reads CheckBox211. Both lie outside the 130 to 137
        ' and 218 to 225 ranges the rest of the mens group uses.
        a1 = a1 + "     mens1 =   '" + CheckBox137.Checked.ToString + "',   "
        a1 = a1 + "     mens2 =   '" + CheckBox136.Checked.ToString + "',   "
        a1 = a1 + "     mens3 =   '" + CheckBox249.Checked.ToString + "',   "
        a1 = a1 + "     mens4 =   '" + CheckBox130.Checked.ToString + "',   "
        a1 = a1 + "     mens5 =   '" + CheckBox132.Checked.ToString + "',   "
        a1 = a1 + "     mens6 =   '" + CheckBox133.Checked.ToString + "',   "
        a1 = a1 + "     mens7 =   '" + CheckBox218.Checked.ToString + "',   "
        a1 = a1 + "     mens8 =   '" + CheckBox135.Checked.ToString + "',   "
        a1 = a1 + "     mens9 =   '" + CheckBox221.Checked.ToString + "',   "
        a1 = a1 + "     mens10 =   '" + CheckBox220.Checked.ToString + "',   "
        a1 = a1 + "     mens11 =   '" + CheckBox219.Checked.ToString + "',   "
        a1 = a1 + "     mens12 =   '" + CheckBox223.Checked.ToString + "',   "
        a1 = a1 + "     mens13 =   '" + CheckBox224.Checked.ToString + "',   "
        a1 = a1 + "     mens14 =   '" + CheckBox225.Checked.ToString + "',   "
        a1 = a1 + "     mens15 =   '" + CheckBox211.Checked.ToString + "',   "
        ' The last SET item has no trailing comma, and the same holds in every UPDATE below.
        ' Adding a column after it means putting a comma back on this line, or the statement is no
        ' longer valid SQL.
        a1 = a1 + "     duracaom =   '" + TextBox2.Text.Replace("'", "''") + "'   "
        ' This same nome and busca pair keys every statement in the method. tud.Text has its
        ' quotes doubled each time it is written into the SQL.
        a1 = a1 + " WHERE nome = '" + nomeg + "' AND busca = '" + tud.Text.Replace("'", "''") + "'"
        ' The whole ficha statement goes to ExecutarComando as one string. Nothing in gravar
        ' inspects the outcome of that call, and the fichaa section starts right after it.
        ExecutarComando(a1)

        'atualizar ficha2
        oDB.Close()
        AbrirBanco()
        Dim a2 As String = ""
        ' fichaa's SET list is built only from check box states, 69 columns in all: linguac 19,
        ' linguas 13, linguao 15 and fisio 22.
        a2 = a2 & " UPDATE fichaa "
        ' In this table too, the check box numbers jump around while the column names run in
        ' sequence. Keep each control beside the column it feeds.
        a2 = a2 + "     SET linguac1 =   '" + CheckBox4.Checked.ToString + "',   "
        a2 = a2 + "     linguac2 =   '" + CheckBox3.Checked.ToString + "',   "
        a2 = a2 + "     linguac3 =   '" + CheckBox21.Checked.ToString + "',   "
        a2 = a2 + "     linguac4 =   '" + CheckBox20.Checked.ToString + "',   "
        a2 = a2 + "     linguac5 =   '" + CheckBox32.Checked.ToString + "',   "
        a2 = a2 + "     linguac6 =   '" + CheckBox62.Checked.ToString + "',   "
        a2 = a2 + "     linguac7 =   '" + CheckBox33.Checked.ToString + "',   "
        a2 = a2 + "     linguac8 =   '" + CheckBox35.Checked.ToString + "',   "
        a2 = a2 + "     linguac9 =   '" + CheckBox34.Checked.ToString + "',   "
        ' This column is written linguac1a and sits between linguac9 and linguac11. The name in
        ' the SQL must match the table's column exactly, so it cannot be renamed here alone.
        a2 = a2 + "     linguac1a =   '" + CheckBox25.Checked.ToString + "',   "
        a2 = a2 + "     linguac11 =   '" + CheckBox24.Checked.ToString + "',   "
        a2 = a2 + "     linguac12 =   '" + CheckBox31.Checked.ToString + "',   "
        a2 = a2 + "     linguac13 =   '" + CheckBox23.Checked.ToString + "',   "
        a2 = a2 + "     linguac14 =   '" + CheckBox22.Checked.ToString + "',   "
        a2 = a2 + "     linguac15 =   '" + CheckBox29.Checked.ToString + "',   "
        a2 = a2 + "     linguac16 =   '" + CheckBox28.Checked.ToString + "',   "
        a2 = a2 + "     linguac17 =   '" + CheckBox27.Checked.ToString + "',   "
        a2 = a2 + "     linguac18 =   '" + CheckBox26.Checked.ToString + "',   "
        a2 = a2 + "     linguac19 =   '" + CheckBox30.Checked.ToString + "',   "
        ' linguas1 to linguas4 count down from CheckBox53 to 50. linguas5 and linguas6 then take
        ' 40 and 41, out of that order.
        a2 = a2 + "     linguas1 =   '" + CheckBox53.Checked.ToString + "',   "
        a2 = a2 + "     linguas2 =   '" + CheckBox52.Checked.ToString + "',   "
        a2 = a2 + "     linguas3 =   '" + CheckBox51.Checked.ToString + "',   "
        a2 = a2 + "     linguas4 =   '" + CheckBox50.Checked.ToString + "',   "
        a2 = a2 + "     linguas5 =   '" + CheckBox40.Checked.ToString + "',   "
        a2 = a2 + "     linguas6 =   '" + CheckBox41.Checked.ToString + "',   "
        a2 = a2 + "     linguas7 =   '" + CheckBox37.Checked.ToString + "',   "
        a2 = a2 + "     linguas8 =   '" + CheckBox36.Checked.ToString + "',   "
        a2 = a2 + "     linguas9 =   '" + CheckBox49.Checked.ToString + "',   "
        a2 = a2 + "     linguas10 =   '" + CheckBox48.Checked.ToString + "',   "
        a2 = a2 + "     linguas11 =   '" + CheckBox39.Checked.ToString + "',   "
        a2 = a2 + "     linguas12 =   '" + CheckBox47.Checked.ToString + "',   "
        a2 = a2 + "     linguas13 =   '" + CheckBox46.Checked.ToString + "',   "
        ' linguao has the same shape as linguas: a falling run from CheckBox61 to 58, then
        ' scattered numbers between 38 and 64.
        a2 = a2 + "     linguao1 =   '" + CheckBox61.Checked.ToString + "',   "
        a2 = a2 + "     linguao2 =   '" + CheckBox60.Checked.ToString + "',   "
        a2 = a2 + "     linguao3 =   '" + CheckBox59.Checked.ToString + "',   "
        a2 = a2 + "     linguao4 =   '" + CheckBox58.Checked.ToString + "',   "
        a2 = a2 + "     linguao5 =   '" + CheckBox44.Checked.ToString + "',   "
        a2 = a2 + "     linguao6 =   '" + CheckBox45.Checked.ToString + "',   "
        a2 = a2 + "     linguao7 =   '" + CheckBox42.Checked.ToString + "',   "
        a2 = a2 + "     linguao8 =   '" + CheckBox38.Checked.ToString + "',   "
        a2 = a2 + "     linguao9 =   '" + CheckBox57.Checked.ToString + "',   "
        a2 = a2 + "     linguao10 =   '" + CheckBox56.Checked.ToString + "',   "
        a2 = a2 + "     linguao11 =   '" + CheckBox43.Checked.ToString + "',   "
        a2 = a2 + "     linguao12 =   '" + CheckBox55.Checked.ToString + "',   "
        a2 = a2 + "     linguao13 =   '" + CheckBox54.Checked.ToString + "',   "
        a2 = a2 + "     linguao14 =   '" + CheckBox64.Checked.ToString + "',   "
        a2 = a2 + "     linguao15 =   '" + CheckBox63.Checked.ToString + "',   "
        ' fisio1 to fisio15 read CheckBox65 to 79 in runs of three counted down. For example,
        ' fisio1 to fisio3 are 67, 66, 65 and fisio4 to fisio6 are 70, 69, 68. fisio16 to fisio20
        ' then run from 84 down to 80, and fisio21 and fisio22 take 86 and 85.
        a2 = a2 + "     fisio1 =   '" + CheckBox67.Checked.ToString + "',   "
        a2 = a2 + "     fisio2 =   '" + CheckBox66.Checked.ToString + "',   "
        a2 = a2 + "     fisio3 =   '" + CheckBox65.Checked.ToString + "',   "
        a2 = a2 + "     fisio4 =   '" + CheckBox70.Checked.ToString + "',   "
        a2 = a2 + "     fisio5 =   '" + CheckBox69.Checked.ToString + "',   "
        a2 = a2 + "     fisio6 =   '" + CheckBox68.Checked.ToString + "',   "
        a2 = a2 + "     fisio7 =   '" + CheckBox73.Checked.ToString + "',   "
        a2 = a2 + "     fisio8 =   '" + CheckBox72.Checked.ToString + "',   "
        a2 = a2 + "     fisio9 =   '" + CheckBox71.Checked.ToString + "',   "
        a2 = a2 + "     fisio10 =   '" + CheckBox76.Checked.ToString + "',   "
        a2 = a2 + "     fisio11 =   '" + CheckBox75.Checked.ToString + "',   "
        a2 = a2 + "     fisio12 =   '" + CheckBox74.Checked.ToString + "',   "
        a2 = a2 + "     fisio13 =   '" + CheckBox79.Checked.ToString + "',   "
        a2 = a2 + "     fisio14 =   '" + CheckBox78.Checked.ToString + "',   "
        a2 = a2 + "     fisio15 =   '" + CheckBox77.Checked.ToString + "',   "
        a2 = a2 + "     fisio16 =   '" + CheckBox84.Checked.ToString + "',   "
        a2 = a2 + "     fisio17 =   '" + CheckBox83.Checked.ToString + "',   "
        a2 = a2 + "     fisio18 =   '" + CheckBox82.Checked.ToString + "',   "
        a2 = a2 + "     fisio19 =   '" + CheckBox81.Checked.ToString + "',   "
        a2 = a2 + "     fisio20 =   '" + CheckBox80.Checked.ToString + "',   "
        a2 = a2 + "     fisio21 =   '" + CheckBox86.Checked.ToString + "',   "
        ' fisio22 is the last fisio column written to fichaa. fisio23 to fisio26 go to fichab in
        ' the next section.
        a2 = a2 + "     fisio22 =   '" + CheckBox85.Checked.ToString + "'   "
        a2 = a2 + " WHERE nome = '" + nomeg + "' AND busca = '" + tud.Text.Replace("'", "''") + "'"
        ExecutarComando(a2)

        'ficha3
        oDB.Close()
        AbrirBanco()
        Dim a3 As String = ""
        ' fichab mixes 36 plain values with 22 check box states. shu1 to xi12 are read directly by
        ' name, not through a control's Text or Checked.
        a3 = a3 & " UPDATE fichab "
        ' The shu, mo and xi values are joined with &, which turns each into text whatever its
        ' type, so each enters the SQL as it holds.
        a3 = a3 + "   SET  shu1 =   '" & shu1 & "',   "
        a3 = a3 + "     shu2 =   '" & shu2 & "',   "
        a3 = a3 + "     shu3 =   '" & shu3 & "',   "
        a3 = a3 + "     shu4 =   '" & shu4 & "',   "
        a3 = a3 + "     shu5 =   '" & shu5 & "',   "
        a3 = a3 + "     shu6 =   '" & shu6 & "',   "
        a3 = a3 + "     shu7 =   '" & shu7 & "',   "
        a3 = a3 + "     shu8 =   '" & shu8 & "',   "
        a3 = a3 + "     shu9 =   '" & shu9 & "',   "
        a3 = a3 + "     shu10 =   '" & shu10 & "',   "
        a3 = a3 + "     shu11 =   '" & shu11 & "',   "
        a3 = a3 + "     shu12 =   '" & shu12 & "',   "
        a3 = a3 + "     mo1 =   '" & mo1 & "',   "
        a3 = a3 + "     mo2 =   '" & mo2 & "',   "
        a3 = a3 + "     mo3 =   '" & mo3 & "',   "
        a3 = a3 + "     mo4 =   '" & mo4 & "',   "
        a3 = a3 + "     mo5 =   '" & mo5 & "',   "
        a3 = a3 + "     mo6 =   '" & mo6 & "',   "
        a3 = a3 + "     mo7 =   '" & mo7 & "',   "
        a3 = a3 + "     mo8 =   '" & mo8 & "',   "
        a3 = a3 + "     mo9 =   '" & mo9 & "',   "
        a3 = a3 + "     mo10 =   '" & mo10 & "',   "
        a3 = a3 + "     mo11 =   '" & mo11 & "',   "
        a3 = a3 + "     mo12 =   '" & mo12 & "',   "
        a3 = a3 + "     xi1 =   '" & xi1 & "',   "
        a3 = a3 + "     xi2 =   '" & xi2 & "',   "
        a3 = a3 + "     xi3 =   '" & xi3 & "',   "
        a3 = a3 + "     xi4 =   '" & xi4 & "',   "
        a3 = a3 + "     xi5 =   '" & xi5 & "',   "
        a3 = a3 + "     xi6 =   '" & xi6 & "',   "
        a3 = a3 + "     xi7 =   '" & xi7 & "',   "
        a3 = a3 + "     xi8 =   '" & xi8 & "',   "
        a3 = a3 + "     xi9 =   '" & xi9 & "',   "
        a3 = a3 + "     xi10 =   '" & xi10 & "',   "
        a3 = a3 + "     xi11 =   '" & xi11 & "',   "
        a3 = a3 + "     xi12 =   '" & xi12 & "',   "
        ' iris1 and iris2 read CheckBox1 and 2. After that the boxes run downward in fours: iris3
        ' to iris6 read 6, 5, 10, 9, then iris7 and iris8 read 8, 7, and the pattern repeats up to
        ' iris16, which reads CheckBox15.
        a3 = a3 + "     iris1 =   '" + CheckBox1.Checked.ToString + "',   "
        a3 = a3 + "     iris2 =   '" + CheckBox2.Checked.ToString + "',   "
        a3 = a3 + "     iris3 =   '" + CheckBox6.Checked.ToString + "',   "
        a3 = a3 + "     iris4 =   '" + CheckBox5.Checked.ToString + "',   "
        a3 = a3 + "     iris5 =   '" + CheckBox10.Checked.ToString + "',   "
        a3 = a3 + "     iris6 =   '" + CheckBox9.Checked.ToString + "',   "
        a3 = a3 + "     iris7 =   '" + CheckBox8.Checked.ToString + "',   "
        a3 = a3 + "     iris8 =   '" + CheckBox7.Checked.ToString + "',   "
        a3 = a3 + "     iris9 =   '" + CheckBox14.Checked.ToString + "',   "
        a3 = a3 + "     iris10 =   '" + CheckBox13.Checked.ToString + "',   "
        a3 = a3 + "     iris11 =   '" + CheckBox12.Checked.ToString + "',   "
        a3 = a3 + "     iris12 =   '" + CheckBox11.Checked.ToString + "',   "
        a3 = a3 + "     iris13 =   '" + CheckBox18.Checked.ToString + "',   "
        a3 = a3 + "     iris14 =   '" + CheckBox17.Checked.ToString + "',   "
        a3 = a3 + "     iris15 =   '" + CheckBox16.Checked.ToString + "',   "
        a3 = a3 + "     iris16 =   '" + CheckBox15.Checked.ToString + "',   "
        ' iris18 reads CheckBox257. fisio23 to fisio26 read CheckBox253 to 256 in rising order,
        ' unlike the falling runs used for fisio1 to fisio22 in fichaa.
        a3 = a3 + "     iris18 =   '" + CheckBox257.Checked.ToString + "',   "
        a3 = a3 + "     fisio23 =   '" + CheckBox253.Checked.ToString + "',   "
        a3 = a3 + "     fisio24 =   '" + CheckBox254.Checked.ToString + "',   "
        a3 = a3 + "     fisio25 =   '" + CheckBox255.Checked.ToString + "',   "
        a3 = a3 + "     fisio26 =   '" + CheckBox256.Checked.ToString + "',   "
        ' SET order does not matter to SQL, so iris18 and fisio23 to fisio26 can come before
        ' iris17. iris17 is simply the item that closes the list and carries no comma.
        a3 = a3 + "     iris17 =   '" + CheckBox19.Checked.ToString + "'   "
        a3 = a3 + " WHERE nome = '" + nomeg + "' AND busca = '" + tud.Text.Replace("'", "''") + "'"
        ExecutarComando(a3)

        'dor
        oDB.Close()
        AbrirBanco()
        ' If this delete fails, the dor inserts at the end are skipped, so the old rows are not
        ' doubled.
        Dim dorLimpo As Boolean = True
        ' The Try covers both building the command and running it. Any exception is caught and
        ' only recorded in dorLimpo; nothing is shown on screen.
        Try
            ' dor rows for this visit are removed here but put back only by the last loop of the
            ' method. Between these two points the visit has no dor rows. DELETE * FROM is the
            ' Access SQL form of the statement.
            Dim sqletf As String = "DELETE * FROM dor  WHERE nome = '" & nomeg & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"
            Dim cmdetf = New OleDbCommand(sqletf, oDB)
            ' ExecuteNonQuery returns the number of rows deleted, and that number is ignored.
            ' Deleting zero rows, as on a first save for this nome and busca, is not an error and
            ' leaves dorLimpo True.
            cmdetf.ExecuteNonQuery()
        Catch ex As Exception
            ' With dorLimpo False, the final loop's upper bound becomes -1. For a = 0 To -1 then
            ' runs no times, even if dorpaciente holds, say, five rows.
            dorLimpo = False
        End Try
        'pontos
        oDB.Close()
        AbrirBanco()
        ' tratLimpo plays the same role for tratamento that dorLimpo plays for dor: it decides
        ' whether the insert loop just below runs at all.
        Dim tratLimpo As Boolean = True
        Try
            ' Clears this visit's treatment points so the loop below can write the current list in
            ' full. Without it, every save would add a second copy of each row.
            Dim sqletf As String = "DELETE * FROM tratamento  WHERE nome = '" & nomeg & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"
            Dim cmdetf = New OleDbCommand(sqletf, oDB)
            ' As with dor, a delete that matches no rows still counts as success here.
            cmdetf.ExecuteNonQuery()
        Catch ex As Exception
            ' Any exception from the tratamento delete lands here and turns the tratamento loop
            ' into zero passes. With tratLimpo True and three list rows, i runs from 0 to 2 and
            ' three inserts go out.
            tratLimpo = False
        End Try
        oDB.Close()
        ' After the delete the connection is reopened once, and every insert in the loop below
        ' shares it.
        AbrirBanco()
        '-----------------------------
        pontos = New String(3) {}
        ' When the list is empty the loop does not run, so the visit keeps no tratamento rows
        ' after the delete above.
        For i = 0 To If(tratLimpo, pontostratado.Items.Count - 1, -1)
            ' Each row needs at least three subitems, or SubItems(2) throws
            ' ArgumentOutOfRangeException and the save stops partway. The subitem order must match
            ' the columns ponto, acao and tecnica.
            pontos(0) = pontostratado.Items.Item(i).SubItems(0).Text.Replace("'", "''")
            ' SubItems(0), read just above, is the ListViewItem's own Text. So ponto comes from
            ' the row's first column, and acao comes from its second column here.
            pontos(1) = pontostratado.Items.Item(i).SubItems(1).Text.Replace("'", "''")
            ' Only pontos(0) to pontos(2) are set, and each pass overwrites all three, so no value
            ' carries over from one row to the next.
            pontos(2) = pontostratado.Items.Item(i).SubItems(2).Text.Replace("'", "''")


            ' A new StrSQLInsert is built from empty on every pass, giving one INSERT per ListView
            ' row in list order.
            Dim StrSQLInsert As String = ""
            ' Seven columns are named and seven values follow: the four key values nome, codpac,
            ' data and busca, then the three row values.
            StrSQLInsert = StrSQLInsert + " INSERT INTO tratamento(nome, codpac, data, busca, ponto,          "
            StrSQLInsert = StrSQLInsert + "acao, tecnica  )        "
            StrSQLInsert = StrSQLInsert + " VALUES ('" + nomeg + "',     "
            ' codigu1 fills codpac on every row written to tratamento, outro and dor during this
            ' save.
            StrSQLInsert = StrSQLInsert + "         '" + codigu1 + "',   "
            ' DateTime.Now is read again for every row, so rows from one save can carry slightly
            ' different times. VB turns the Date into text using the machine's regional date and
            ' time format.
            StrSQLInsert = StrSQLInsert + "         '" + DateTime.Now + "',   "
            ' busca gets the same tud.Text as the tratamento DELETE above, and nome gets the same
            ' nomeg. That pairing is what lets the next save find and clear exactly these rows.
            StrSQLInsert = StrSQLInsert + "         '" + tud.Text.Replace("'", "''") + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + pontos(0) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + pontos(1) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + pontos(2) + "')   "
            ' Each row is sent as its own statement. If a later row throws, for example on a short
            ' SubItems list, the rows already sent stay in tratamento.
            ExecutarComando(StrSQLInsert)

        Next

        'pulso
        oDB.Close()
        AbrirBanco()
        Dim pulsa As String = ""
        ' pulso takes 60 radio button states in twelve groups of five. Each group has one prefix
        ' with the suffixes p, f, 1, 2 and 3. Twelve summary values follow, one per group.
        pulsa = pulsa & " UPDATE pulso "
        ' Each radio button's state is stored in its own column as "True" or "False", the same way
        ' as the check boxes.
        pulsa = pulsa + "   SET  idp =   '" + RadioButton1.Checked.ToString + "',   "
        pulsa = pulsa + "     idf =   '" + RadioButton2.Checked.ToString + "',   "
        pulsa = pulsa + "     id1 =   '" + RadioButton4.Checked.ToString + "',   "
        pulsa = pulsa + "     id2 =   '" + RadioButton5.Checked.ToString + "',   "
        pulsa = pulsa + "     id3 =   '" + RadioButton6.Checked.ToString + "',   "
        pulsa = pulsa + "      vbp =   '" + RadioButton8.Checked.ToString + "',   "
        pulsa = pulsa + "      vbf =   '" + RadioButton9.Checked.ToString + "',   "
        pulsa = pulsa + "      vb1 =   '" + RadioButton14.Checked.ToString + "',   "
        pulsa = pulsa + "      vb2 =   '" + RadioButton15.Checked.ToString + "',   "
        pulsa = pulsa + "      vb3 =   '" + RadioButton13.Checked.ToString + "',   "
        ' Column bp here belongs to the b group. The bp group below uses bpp to bp3, and its
        ' summary goes to bpa, so bp never appears twice in the SET list.
        pulsa = pulsa + "      bp =   '" + RadioButton10.Checked.ToString + "',   "
        pulsa = pulsa + "      bf =   '" + RadioButton11.Checked.ToString + "',   "
        pulsa = pulsa + "      b1 =   '" + RadioButton7.Checked.ToString + "',   "
        pulsa = pulsa + "      b2 =   '" + RadioButton12.Checked.ToString + "',   "
        pulsa = pulsa + "      b3 =   '" + RadioButton3.Checked.ToString + "',   "
        pulsa = pulsa + "      cp =   '" + RadioButton23.Checked.ToString + "',   "
        pulsa = pulsa + "      cf =   '" + RadioButton24.Checked.ToString + "',   "
        pulsa = pulsa + "      c1 =   '" + RadioButton29.Checked.ToString + "',   "
        pulsa = pulsa + "      c2 =   '" + RadioButton30.Checked.ToString + "',   "
        pulsa = pulsa + "      c3 =   '" + RadioButton28.Checked.ToString + "',   "
        pulsa = pulsa + "      fp =   '" + RadioButton21.Checked.ToString + "',   "
        pulsa = pulsa + "      ff =   '" + RadioButton22.Checked.ToString + "',   "
        pulsa = pulsa + "      f1 =   '" + RadioButton26.Checked.ToString + "',   "
        pulsa = pulsa + "      f2 =   '" + RadioButton27.Checked.ToString + "',   "
        pulsa = pulsa + "      f3 =   '" + RadioButton25.Checked.ToString + "',   "
        pulsa = pulsa + "      rp =   '" + RadioButton19.Checked.ToString + "',   "
        pulsa = pulsa + "      rf =   '" + RadioButton20.Checked.ToString + "',   "
        pulsa = pulsa + "      r1 =   '" + RadioButton17.Checked.ToString + "',   "
        pulsa = pulsa + "      r2 =   '" + RadioButton18.Checked.ToString + "',   "
        pulsa = pulsa + "      r3 =   '" + RadioButton16.Checked.ToString + "',   "
        pulsa = pulsa + "      igp =   '" + RadioButton38.Checked.ToString + "',   "
        pulsa = pulsa + "      igf =   '" + RadioButton39.Checked.ToString + "',   "
        pulsa = pulsa + "      ig1 =   '" + RadioButton44.Checked.ToString + "',   "
        pulsa = pulsa + "      ig2 =   '" + RadioButton45.Checked.ToString + "',   "
        pulsa = pulsa + "      ig3 =   '" + RadioButton43.Checked.ToString + "',   "
        pulsa = pulsa + "      ep =   '" + RadioButton36.Checked.ToString + "',   "
        pulsa = pulsa + "      ef =   '" + RadioButton37.Checked.ToString + "',   "
        pulsa = pulsa + "      e1 =   '" + RadioButton41.Checked.ToString + "',   "
        pulsa = pulsa + "      e2 =   '" + RadioButton42.Checked.ToString + "',   "
        pulsa = pulsa + "      e3 =   '" + RadioButton40.Checked.ToString + "',   "
        pulsa = pulsa + "      tap =   '" + RadioButton34.Checked.ToString + "',   "
        pulsa = pulsa + "      taf =   '" + RadioButton35.Checked.ToString + "',   "
        pulsa = pulsa + "      ta1 =   '" + RadioButton32.Checked.ToString + "',   "
        pulsa = pulsa + "      ta2 =   '" + RadioButton33.Checked.ToString + "',   "
        pulsa = pulsa + "      ta3 =   '" + RadioButton31.Checked.ToString + "',   "
        ' The p group's columns are pp, pf, p1, p2 and p3, and its summary value is the column p.
        pulsa = pulsa + "      pp =   '" + RadioButton53.Checked.ToString + "',   "
        pulsa = pulsa + "      pf =   '" + RadioButton54.Checked.ToString + "',   "
        pulsa = pulsa + "      p1 =   '" + RadioButton59.Checked.ToString + "',   "
        pulsa = pulsa + "      p2 =   '" + RadioButton60.Checked.ToString + "',   "
        pulsa = pulsa + "      p3 =   '" + RadioButton58.Checked.ToString + "',   "
        pulsa = pulsa + "      bpp =   '" + RadioButton51.Checked.ToString + "',   "
        pulsa = pulsa + "      bpf =   '" + RadioButton52.Checked.ToString + "',   "
        pulsa = pulsa + "      bp1 =   '" + RadioButton56.Checked.ToString + "',   "
        pulsa = pulsa + "      bp2 =   '" + RadioButton57.Checked.ToString + "',   "
        pulsa = pulsa + "      bp3 =   '" + RadioButton55.Checked.ToString + "',   "
        pulsa = pulsa + "      pcp =   '" + RadioButton49.Checked.ToString + "',   "
        pulsa = pulsa + "      pcf =   '" + RadioButton50.Checked.ToString + "',   "
        pulsa = pulsa + "      pc1 =   '" + RadioButton47.Checked.ToString + "',   "
        pulsa = pulsa + "      pc2 =   '" + RadioButton48.Checked.ToString + "',   "
        pulsa = pulsa + "      pc3 =   '" + RadioButton46.Checked.ToString + "',   "
        ' idid to pcpc are plain values rather than controls. Each one fills the summary column of
        ' the group whose prefix it repeats, for example idid goes to id and vbvb goes to vb.
        pulsa = pulsa + "      id =   '" + idid + "',   "
        pulsa = pulsa + "      vb =   '" + vbvb + "',   "
        pulsa = pulsa + "      b =   '" + bb + "',   "
        pulsa = pulsa + "      c =   '" + cc + "',   "
        pulsa = pulsa + "      f =   '" + ff + "',   "
        pulsa = pulsa + "      r =   '" + rr + "',   "
        pulsa = pulsa + "      ig =   '" + igig + "',   "
        pulsa = pulsa + "      e =   '" + ee + "',   "
        pulsa = pulsa + "      ta =   '" + tata + "',   "
        pulsa = pulsa + "      p =   '" + pp + "',   "
        ' bpa receives bpbp, the summary of the bp group. The column bp itself is already used by
        ' the b group.
        pulsa = pulsa + "      bpa =   '" + bpbp + "',   "
        pulsa = pulsa + "      pc =   '" + pcpc + "'   "
        pulsa = pulsa + " WHERE nome = '" + nomeg + "' AND busca = '" + tud.Text.Replace("'", "''") + "'"
        ExecutarComando(pulsa)


        'atualizar ficha4
        oDB.Close()
        AbrirBanco()
        Dim a4 As String = ""
        ' ficha1 starts with ten text values, then check box groups. trismo, garganta and
        ' degeneracao are the only text fields among the check boxes.
        a4 = a4 & " UPDATE ficha1 "
        ' Combo box and text box values go in as the displayed text, with quotes doubled.
        a4 = a4 + "   SET  yinyang =   '" + ComboBox8.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      equilibrioyinyang =   '" + ComboBox19.Text.Replace("'", "''") + "',   "
        ' humor and humors, funcao and funcaos, and lesao and lesaos each take two controls:
        ' afetahumor with humo, afetafun with funca, and houvele with lesa. Keep each pair
        ' together when moving fields.
        a4 = a4 + "      humor =   '" + afetahumor.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      humors =   '" + humo.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      funcao =   '" + afetafun.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      funcaos =   '" + funca.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      lesao =   '" + houvele.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      lesaos =   '" + lesa.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      alternancia =   '" + ComboBox13.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      friocalor =   '" + ComboBox12.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      cabeca1 =   '" + CheckBox117.Checked.ToString + "',   "
        a4 = a4 + "      cabeca2 =   '" + CheckBox116.Checked.ToString + "',   "
        a4 = a4 + "      cabeca3 =   '" + CheckBox115.Checked.ToString + "',   "
        a4 = a4 + "      cabeca4 =   '" + CheckBox114.Checked.ToString + "',   "
        ' olhos1 reads CheckBox153 and olhos2 to olhos7 count down from 145 to 140. olhos8 and
        ' olhos9 take 154 and 155.
        a4 = a4 + "      olhos1 =   '" + CheckBox153.Checked.ToString + "',   "
        a4 = a4 + "      olhos2 =   '" + CheckBox145.Checked.ToString + "',   "
        a4 = a4 + "      olhos3 =   '" + CheckBox144.Checked.ToString + "',   "
        a4 = a4 + "      olhos4 =   '" + CheckBox143.Checked.ToString + "',   "
        a4 = a4 + "      olhos5 =   '" + CheckBox142.Checked.ToString + "',   "
        a4 = a4 + "      olhos6 =   '" + CheckBox141.Checked.ToString + "',   "
        a4 = a4 + "      olhos7 =   '" + CheckBox140.Checked.ToString + "',   "
        a4 = a4 + "      olhos8 =   '" + CheckBox154.Checked.ToString + "',   "
        a4 = a4 + "      olhos9 =   '" + CheckBox155.Checked.ToString + "',   "
        a4 = a4 + "      orelhas1 =   '" + CheckBox156.Checked.ToString + "',   "
        a4 = a4 + "      orelhas2 =   '" + CheckBox157.Checked.ToString + "',   "
        a4 = a4 + "      orelhas3 =   '" + CheckBox174.Checked.ToString + "',   "
        ' nariz2 and nariz4 read CheckBox248 and 250. The other three nariz columns use the 175 to
        ' 177 boxes.
        a4 = a4 + "      nariz1 =   '" + CheckBox177.Checked.ToString + "',   "
        a4 = a4 + "      nariz2 =   '" + CheckBox248.Checked.ToString + "',   "
        a4 = a4 + "      nariz3 =   '" + CheckBox176.Checked.ToString + "',   "
        a4 = a4 + "      nariz4 =   '" + CheckBox250.Checked.ToString + "',   "
        a4 = a4 + "      nariz5 =   '" + CheckBox175.Checked.ToString + "',   "
        ' labios1 to labios7 read CheckBox184 down to 178 with no gaps, in the same way cabeca1 to
        ' cabeca4 read 117 down to 114.
        a4 = a4 + "      labios1 =   '" + CheckBox184.Checked.ToString + "',   "
        a4 = a4 + "      labios2 =   '" + CheckBox183.Checked.ToString + "',   "
        a4 = a4 + "      labios3 =   '" + CheckBox182.Checked.ToString + "',   "
        a4 = a4 + "      labios4 =   '" + CheckBox181.Checked.ToString + "',   "
        a4 = a4 + "      labios5 =   '" + CheckBox180.Checked.ToString + "',   "
        a4 = a4 + "      labios6 =   '" + CheckBox179.Checked.ToString + "',   "
        a4 = a4 + "      labios7 =   '" + CheckBox178.Checked.ToString + "',   "
        ' trismo is a text field placed between the labios and dentes check boxes. trism.Text has
        ' its quotes doubled like the other text fields.
        a4 = a4 + "      trismo =   '" + trism.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      dentes1 =   '" + CheckBox191.Checked.ToString + "',   "
        a4 = a4 + "      dentes2 =   '" + CheckBox190.Checked.ToString + "',   "
        a4 = a4 + "      dentes3 =   '" + CheckBox189.Checked.ToString + "',   "
        a4 = a4 + "      dentes4 =   '" + CheckBox188.Checked.ToString + "',   "
        ' dentes5 reads CheckBox246, dentes9 reads CheckBox112 and dentes10 reads CheckBox247. The
        ' other dentes columns count down from 191 to 185.
        a4 = a4 + "      dentes5 =   '" + CheckBox246.Checked.ToString + "',   "
        a4 = a4 + "      dentes6 =   '" + CheckBox187.Checked.ToString + "',   "
        a4 = a4 + "      dentes7 =   '" + CheckBox186.Checked.ToString + "',   "
        a4 = a4 + "      dentes8 =   '" + CheckBox185.Checked.ToString + "',   "
        a4 = a4 + "      dentes9 =   '" + CheckBox112.Checked.ToString + "',   "
        a4 = a4 + "      dentes10 =   '" + CheckBox247.Checked.ToString + "',   "
        ' garganta and degeneracao are the last two values, and both are text, taken from
        ' ComboBox7 and estadodegeneracao.
        a4 = a4 + "      garganta =   '" + ComboBox7.Text.Replace("'", "''") + "',   "
        a4 = a4 + "      degeneracao =   '" + estadodegeneracao.Text.Replace("'", "''") + "'   "
        a4 = a4 + " WHERE nome = '" + nomeg + "' AND busca = '" + tud.Text.Replace("'", "''") + "'"
        ExecutarComando(a4)

        'ficha5
        oDB.Close()
        AbrirBanco()
        Dim a5 As String = ""
        ' All 26 of ficha3's values are check box states: leucorreia 5, soluco 9, olfacao 6 and
        ' vertigem 6.
        a5 = a5 & " UPDATE ficha3 "
        a5 = a5 + "     SET leucorreia1 =   '" + CheckBox227.Checked.ToString + "',   "
        a5 = a5 + "     leucorreia2 =   '" + CheckBox226.Checked.ToString + "',   "
        a5 = a5 + "     leucorreia3 =   '" + CheckBox228.Checked.ToString + "',   "
        ' leucorreia4 and leucorreia5 read CheckBox222 and 131. The first three leucorreia columns
        ' use the 226 to 228 boxes.
        a5 = a5 + "     leucorreia4 =   '" + CheckBox222.Checked.ToString + "',   "
        a5 = a5 + "     leucorreia5 =   '" + CheckBox131.Checked.ToString + "',   "
        ' soluco1 to soluco4 count down from CheckBox232 to 229, and soluco6 to soluco8 count down
        ' from 235 to 233. soluco5 and soluco9 take 216 and 217.
        a5 = a5 + "     soluco1 =   '" + CheckBox232.Checked.ToString + "',   "
        a5 = a5 + "     soluco2 =   '" + CheckBox231.Checked.ToString + "',   "
        a5 = a5 + "     soluco3 =   '" + CheckBox230.Checked.ToString + "',   "
        a5 = a5 + "     soluco4 =   '" + CheckBox229.Checked.ToString + "',   "
        a5 = a5 + "     soluco5 =   '" + CheckBox216.Checked.ToString + "',   "
        a5 = a5 + "     soluco6 =   '" + CheckBox235.Checked.ToString + "',   "
        a5 = a5 + "     soluco7 =   '" + CheckBox234.Checked.ToString + "',   "
        a5 = a5 + "     soluco8 =   '" + CheckBox233.Checked.ToString + "',   "
        a5 = a5 + "     soluco9 =   '" + CheckBox217.Checked.ToString + "',   "
        ' olfacao1 to olfacao6 read CheckBox241 down to 236 in order.
        a5 = a5 + "     olfacao1 =   '" + CheckBox241.Checked.ToString + "',   "
        a5 = a5 + "     olfacao2 =   '" + CheckBox240.Checked.ToString + "',   "
        a5 = a5 + "     olfacao3 =   '" + CheckBox239.Checked.ToString + "',   "
        a5 = a5 + "     olfacao4 =   '" + CheckBox238.Checked.ToString + "',   "
        a5 = a5 + "     olfacao5 =   '" + CheckBox237.Checked.ToString + "',   "
        a5 = a5 + "     olfacao6 =   '" + CheckBox236.Checked.ToString + "',   "
        ' vertigem3 reads CheckBox204 and vertigem6 reads 251. The other four come from 242 to
        ' 245, in the order 245, 242, 243, 244.
        a5 = a5 + "     vertigem1 =   '" + CheckBox245.Checked.ToString + "',   "
        a5 = a5 + "     vertigem2 =   '" + CheckBox242.Checked.ToString + "',   "
        a5 = a5 + "     vertigem3 =   '" + CheckBox204.Checked.ToString + "',   "
        a5 = a5 + "     vertigem4 =   '" + CheckBox243.Checked.ToString + "',   "
        a5 = a5 + "     vertigem5 =   '" + CheckBox244.Checked.ToString + "',   "
        a5 = a5 + "     vertigem6 =   '" + CheckBox251.Checked.ToString + "'   "
        a5 = a5 + " WHERE nome = '" + nomeg + "' AND busca = '" + tud.Text.Replace("'", "''") + "'"
        ExecutarComando(a5)

        'sintomas paciente
        Dim outroLimpo As Boolean = True
        ' Unlike the dor and tratamento deletes, this one has no close and AbrirBanco just before
        ' it. It runs on the connection opened just before the ficha3 UPDATE.
        Try
            ' Clears this visit's symptom rows so the loop below can rewrite the list in full. An
            ' empty list leaves none.
            Dim sqletf As String = "DELETE * FROM outro  WHERE nome = '" & nomeg & "' AND busca = '" & tud.Text.Replace("'", "''") & "'"
            Dim cmdetf = New OleDbCommand(sqletf, oDB)
            ' A delete that matches no rows, as on a first save, still counts as success and
            ' leaves outroLimpo True.
            cmdetf.ExecuteNonQuery()
        Catch ex As Exception
            ' With outroLimpo False, the outro loop's bound becomes -1, so no symptom rows are
            ' inserted after a failed delete.
            outroLimpo = False
        End Try
        oDB.Close()
        ' One fresh connection is shared by the symptom inserts and the pain inserts that follow.
        AbrirBanco()
        '-----------------------------

        sinpac = New String(20) {}
        ' Each row of sintomaspaciente must have at least ten subitems, or SubItems(9) throws
        ' ArgumentOutOfRangeException. Rows written before that point remain in the table.
        For W = 0 To If(outroLimpo, sintomaspaciente.Items.Count - 1, -1)
            ' Only sinpac(0) to sinpac(9) are filled, and all ten are overwritten on each pass, so
            ' a row never reuses values from the row before.
            sinpac(0) = sintomaspaciente.Items.Item(W).SubItems(0).Text.Replace("'", "''")
            sinpac(1) = sintomaspaciente.Items.Item(W).SubItems(1).Text.Replace("'", "''")
            sinpac(2) = sintomaspaciente.Items.Item(W).SubItems(2).Text.Replace("'", "''")
            sinpac(3) = sintomaspaciente.Items.Item(W).SubItems(3).Text.Replace("'", "''")
            sinpac(4) = sintomaspaciente.Items.Item(W).SubItems(4).Text.Replace("'", "''")
            sinpac(5) = sintomaspaciente.Items.Item(W).SubItems(5).Text.Replace("'", "''")
            sinpac(6) = sintomaspaciente.Items.Item(W).SubItems(6).Text.Replace("'", "''")
            sinpac(7) = sintomaspaciente.Items.Item(W).SubItems(7).Text.Replace("'", "''")
            sinpac(8) = sintomaspaciente.Items.Item(W).SubItems(8).Text.Replace("'", "''")
            sinpac(9) = sintomaspaciente.Items.Item(W).SubItems(9).Text.Replace("'", "''")

            ' The INSERT is rebuilt from empty for each symptom row.
            Dim StrSQLInsert As String = ""


            ' The four key columns are followed by ten value columns, DOR through tecnica3. They
            ' take sinpac(0) to sinpac(9) by position, so reordering the ListView columns or this
            ' list moves data into the wrong columns.
            StrSQLInsert = StrSQLInsert + " INSERT INTO outro(nome, CODPAC, DATA, BUSCA, DOR, ORGAO1, valor1, TECNICA1, ORGAO2, VAV, tecnica2, orgao3, vav3, tecnica3 )          "
            ' The VALUES list has fourteen entries to match the fourteen columns: nomeg, codigu1,
            ' the time and tud.Text, then sinpac(0) to sinpac(9).
            StrSQLInsert = StrSQLInsert + " VALUES ('" + nomeg + "',     "
            StrSQLInsert = StrSQLInsert + "         '" + codigu1 + "',   "
            ' As with tratamento, each row gets its own DateTime.Now, formatted by the regional
            ' settings.
            StrSQLInsert = StrSQLInsert + "         '" + DateTime.Now + "',   "
            ' busca again comes from tud.Text, the same value the outro DELETE matched on, so the
            ' next save clears exactly these rows.
            StrSQLInsert = StrSQLInsert + "         '" + tud.Text.Replace("'", "''") + "',    "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(0) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(1) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(2) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(3) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(4) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(5) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(6) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(7) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(8) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + sinpac(9) + "' )   "
            ' Each symptom row goes in as its own statement. If a later row throws, the earlier
            ' ones stay in outro.
            ExecutarComando(StrSQLInsert)
        Next
        '-----------------------------
        dorpac = New String(10) {}
        ' This is the only place dor rows are written back after the delete near the start of the
        ' method. An empty dorpaciente list leaves the visit with no dor rows. Each row needs at
        ' least nine subitems, or SubItems(8) throws.
        For a = 0 To If(dorLimpo, dorpaciente.Items.Count - 1, -1)
            ' dorpac(0) to dorpac(8) are all overwritten on every pass. dorpac(9) and dorpac(10)
            ' are never set.
            dorpac(0) = dorpaciente.Items.Item(a).SubItems(0).Text.Replace("'", "''")
            dorpac(1) = dorpaciente.Items.Item(a).SubItems(1).Text.Replace("'", "''")
            dorpac(2) = dorpaciente.Items.Item(a).SubItems(2).Text.Replace("'", "''")
            dorpac(3) = dorpaciente.Items.Item(a).SubItems(3).Text.Replace("'", "''")
            dorpac(4) = dorpaciente.Items.Item(a).SubItems(4).Text.Replace("'", "''")
            dorpac(5) = dorpaciente.Items.Item(a).SubItems(5).Text.Replace("'", "''")
            dorpac(6) = dorpaciente.Items.Item(a).SubItems(6).Text.Replace("'", "''")
            dorpac(7) = dorpaciente.Items.Item(a).SubItems(7).Text.Replace("'", "''")
            dorpac(8) = dorpaciente.Items.Item(a).SubItems(8).Text.Replace("'", "''")
            Dim StrSQLInsert As String = ""


            ' The nine value columns dor, orgao1, valor1, and so on up to valor4, take dorpac(0)
            ' to dorpac(8) in this exact order.
            StrSQLInsert = StrSQLInsert + " INSERT INTO dor(nome, codpac, data, busca, dor, orgao1,          "
            ' Thirteen columns are listed in all: nome, codpac, data and busca, then the nine
            ' values. The VALUES below supply thirteen entries in that order.
            StrSQLInsert = StrSQLInsert + "valor1, orgao2, valor2, orgao3, valor3, orgao4, valor4  )        "
            StrSQLInsert = StrSQLInsert + " VALUES ('" + nomeg + "',     "
            StrSQLInsert = StrSQLInsert + "         '" + codigu1 + "',   "
            ' This time is read when the dor row is built, after every tratamento and outro row,
            ' so dor rows carry the latest times of the save.
            StrSQLInsert = StrSQLInsert + "         '" + DateTime.Now + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + tud.Text.Replace("'", "''") + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(0) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(1) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(2) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(3) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(4) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(5) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(6) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(7) + "',   "
            StrSQLInsert = StrSQLInsert + "         '" + dorpac(8) + "' )   "


            ' dor rows are inserted in dorpaciente order, one statement each.
            ExecutarComando(StrSQLInsert)
        Next

        ' The method returns with oDB closed.
        oDB.Close()
        ' Close is the form's own Close, so a run that reaches this line shuts the Anam window. If
        ' an exception escapes earlier, for example from a short ListView row, this line is not
        ' reached and the form stays open.
        Close()
    End Sub

End Class
