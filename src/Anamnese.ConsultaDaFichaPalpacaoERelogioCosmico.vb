' Loads a saved record from the ficha table into the form's controls and turns groups of paired
' radio buttons into "1"/"2" codes held in form-level fields. It also drives a timer clock label
' that names an organ for the current two-hour window and alternates its colour on each tick.
' Other handlers enable or disable follow-up inputs from "Sim"/"Não" answers, owner-draw the tabs
' of tratei, stripe list view rows and refresh two point-count labels. State is shared through
' form-level fields such as oDB, pisca, MinutoAtual and the xi, shu and mo codes: consultaficha
' reads through the connection AbrirBanco opens, and RELOGIOPISCA combines the clock hour with
' MinutoAtual.
Imports System.Data.OleDb
Imports System.Data.Common
Imports CloudToolkitNew
Imports System.Math
Imports System.Runtime.InteropServices
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads one saved record into the form, matched by the name typed in TextBox1 and the search
    ''' key already in tud. Every field is read in a single Try, so the first read that fails ends
    ''' the load with a message, and fields set before it keep their new values.
    ''' </summary>
    Private Sub consultaficha()
        ' Closing first means AbrirBanco always starts from a closed connection; Close on an
        ' OleDbConnection that is already closed does nothing.
        oDB.Close()

        AbrirBanco()
        Dim valor As String

        valor = TextBox1.Text
        ' The typed name is searched upper-cased and trimmed, so " abc " becomes "ABC"; a nome
        ' stored with other casing or surrounding spaces will not match.
        valor = valor.ToString().ToUpper().Trim()
        Dim command As OleDbCommand = Nothing
        Dim reader As OleDbDataReader = Nothing

        Try

            command = New OleDbCommand("select * from ficha WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
            ' OleDb binds ? placeholders by position, not by name, so the name must be added
            ' before the search key to line up with nome and busca in the WHERE clause.
            command.Parameters.AddWithValue("?", valor)
            command.Parameters.AddWithValue("?", tud.Text)
            reader = command.ExecuteReader()
            ' The result of Read is not checked. If no row matches, the first field read raises
            ' and the Catch shows a message, leaving the form as it was.
            reader.Read()


            ' Each value is assigned straight from the reader, so a column holding DBNull cannot
            ' convert to String or Boolean and raises, which ends the load at that field.
            RichTextBox1.Text = reader("queixaprincipal")
            RichTextBox2.Text = reader("hma")
            dt.Text = reader("data")

            RichTextBox3.Text = reader("medicamentos")
            ' tud serves both as the search key bound above and as a target here, where it takes
            ' the busca stored in the matched row.
            tud.Text = reader("busca")
            ComboBox3.Text = reader("rosto")
            comodorm.Text = reader("comosono")
            comosaosonhos.Text = reader("comosonha")

            TextBox6.Text = reader("dormehoras")
            dormerapid.Text = reader("dormer")
            sonh.Text = reader("sonha")
            ComboBox14.Text = reader("apetite")
            ComboBox15.Text = reader("comemuito")
            ComboBox16.Text = reader("refeicoes")
            ComboBox17.Text = reader("sede")
            ComboBox20.Text = reader("sentesede")
            ComboBox18.Text = reader("liquido")

            TextBox10.Text = reader("frequencia")
            ComboBox2.Text = reader("saborboca")
            ComboBox21.Text = reader("saborpreferido")

            ComboBox5.Text = reader("estacao")
            ComboBox22.Text = reader("ouve")
            senteouvidu.Text = reader("senteouvidos")
            quesenteouvidos.Text = reader("queouvido")
            ComboBox25.Text = reader("enxerga")

            algoolhos.Text = reader("senteolhos")
            sentenosolhos.Text = reader("queolhos")

            ComboBox31.Text = reader("gravida")
            TextBox20.Text = reader("gravidatempo")
            escala.Value = reader("escala")

            ' The fala columns fill the check boxes out of numeric order (fala3 goes to
            ' CheckBox90, fala4 to CheckBox89, fala8 to CheckBox105), so keep this mapping as
            ' written when the form or the table changes.
            CheckBox87.Checked = reader("fala1")
            CheckBox88.Checked = reader("fala2")
            CheckBox90.Checked = reader("fala3")
            CheckBox89.Checked = reader("fala4")
            CheckBox91.Checked = reader("fala5")

            CheckBox99.Checked = reader("fala6")
            CheckBox100.Checked = reader("fala7")
            CheckBox105.Checked = reader("fala8")

            CheckBox102.Checked = reader("fala9")
            CheckBox101.Checked = reader("fala10")

        Catch ex As Exception
            MessageBox.Show("Não foi possível carregar a ficha completa: " & ex.Message)
        Finally
            ' The reader is closed before its command is disposed, and the connection oDB is not
            ' closed here, so it stays open after the load.
            If reader IsNot Nothing Then reader.Close()
            If command IsNot Nothing Then command.Dispose()
        End Try

    End Sub


    Private Sub Timer1_Timer()
        Dim ss = "1"
        If ss = "1" Then
            ss = "2"
        Else
            ss = "1"
        End If
    End Sub

    ''' <summary>
    ''' Called once per tab header, with e.Index naming the tab. It paints over the whole bounds
    ''' each time, so the result depends only on whether that index equals tratei.SelectedIndex when
    ''' the paint happens.
    ''' </summary>
    Private Sub tratei_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)
        ' Usado para definir o tamano da fonte
        Dim aux_font As Font

        ' Usado para definir a cor que pinta o texto da aba e o fundo das abas
        Dim aux_brush As SolidBrush

        ' Um objeto graphics, para facilitar a escrita, a coloquei em uma
        ' variavel
        Dim g As Graphics = e.Graphics


        ' Cria a fonte que sera usada na TAB que esta selecionada neste momento
        aux_font = New Font(e.Font, FontStyle.Bold)

        ' Cria o Brush que pinta o fundo de todas as TABS
        aux_brush = New SolidBrush(Color.Orange)

        ' Pinta o fundo
        g.FillRectangle(aux_brush, e.Bounds)

        ' This runs for every tab header that is painted, so focus moves to TabPage17 on each
        ' redraw of any tab.
        TabPage17.Focus()

        ' Se o indice da TAB que esta sendo pintada e igual ao indice selecionado
        If e.Index = Me.tratei.SelectedIndex Then
            ' Caso verdadeiro, fazemos a TAB ter uma cor diferente
            ' primeiro criamos um Brush com a cor desejada
            Dim b As New SolidBrush(Color.LightSkyBlue)

            ' Pintamos o fundo com a nova cor
            g.FillRectangle(b, e.Bounds)
            b.Dispose()

            ' como estamos no caso em que a TAB esta selecionada,
            ' colocamos o texto em azul
            aux_brush.Color = Color.Blue

            ' Escrevemos o texto da TAB em negrito
            ' Obtemos o texto da coleção TabPages
            g.DrawString(Me.tratei.TabPages(e.Index).Text, _
                   aux_font, aux_brush, e.Bounds.X + 2, e.Bounds.Y + 2)
        Else
            ' Caso não seja a TAB que esta selecionada, colocamos a
            ' fonte como cor preta
            aux_brush.Color = Color.Black

            ' e o texto da TAB fica com a fonte normal
            g.DrawString(Me.tratei.TabPages(e.Index).Text, _
                   e.Font, aux_brush, e.Bounds.X + 2, e.Bounds.Y + 2)
        End If

        ' Eliminamos os objetos utilizados
        aux_brush.Dispose()
        ' Only the bold font built in this method is disposed; e.Font belongs to the event and is
        ' left alone.
        aux_font.Dispose()
    End Sub


    Private Sub calccinco()
        Dim muita As Integer


        muita = escala.Value

    End Sub


    ''' <summary>
    ''' Turns each pair of radio buttons into a code, "1" for the first button and "2" for the
    ''' second, for twelve xi, twelve shu and twelve mo fields. When neither button of a pair is
    ''' checked, the field keeps its earlier value. If both were checked, the second test runs last
    ''' and leaves "2".
    ''' </summary>
    Private Sub verifica()

        If RadioButton86.Checked Then
            xi1 = "1"
        End If
        If RadioButton87.Checked Then
            xi1 = "2"
        End If

        If RadioButton88.Checked Then
            xi2 = "1"
        End If
        If RadioButton89.Checked Then
            xi2 = "2"
        End If


        If RadioButton90.Checked Then
            xi3 = "1"
        End If
        If RadioButton91.Checked Then
            xi3 = "2"
        End If


        If RadioButton92.Checked Then
            xi4 = "1"
        End If
        If RadioButton93.Checked Then
            xi4 = "2"
        End If
        If RadioButton94.Checked Then
            xi5 = "1"
        End If
        If RadioButton95.Checked Then
            xi5 = "2"
        End If
        If RadioButton96.Checked Then
            xi6 = "1"
        End If
        If RadioButton97.Checked Then
            xi6 = "2"
        End If
        If RadioButton98.Checked Then
            xi7 = "1"
        End If
        If RadioButton99.Checked Then
            xi7 = "2"
        End If


        If RadioButton100.Checked Then
            xi8 = "1"
        End If
        If RadioButton101.Checked Then
            xi8 = "2"
        End If

        If RadioButton102.Checked Then
            xi9 = "1"
        End If
        If RadioButton103.Checked Then
            xi9 = "2"
        End If

        If RadioButton104.Checked Then
            xi10 = "1"
        End If
        If RadioButton105.Checked Then
            xi10 = "2"
        End If
        If RadioButton106.Checked Then
            xi11 = "1"
        End If
        If RadioButton107.Checked Then
            xi11 = "2"
        End If
        If RadioButton108.Checked Then
            xi12 = "1"
        End If
        If RadioButton109.Checked Then
            xi12 = "2"
        End If



        ' The shu pairs do not use consecutive button numbers. For example, shu1 uses
        ' RadioButton61/63 and shu2 uses RadioButton62/64, so check the designer before
        ' renumbering.
        If RadioButton61.Checked Then
            shu1 = "1"
        End If
        If RadioButton63.Checked Then
            shu1 = "2"
        End If

        If RadioButton62.Checked Then
            shu2 = "1"
        End If
        If RadioButton64.Checked Then
            shu2 = "2"
        End If


        If RadioButton65.Checked Then
            shu3 = "1"
        End If
        If RadioButton66.Checked Then
            shu3 = "2"
        End If


        If RadioButton68.Checked Then
            shu4 = "1"
        End If
        If RadioButton69.Checked Then
            shu4 = "2"
        End If
        If RadioButton76.Checked Then
            shu5 = "1"
        End If
        If RadioButton77.Checked Then
            shu5 = "2"
        End If
        If RadioButton74.Checked Then
            shu6 = "1"
        End If
        If RadioButton75.Checked Then
            shu6 = "2"
        End If
        If RadioButton72.Checked Then
            shu7 = "1"
        End If
        If RadioButton73.Checked Then
            shu7 = "2"
        End If


        If RadioButton70.Checked Then
            shu8 = "1"
        End If
        If RadioButton71.Checked Then
            shu8 = "2"
        End If

        If RadioButton84.Checked Then
            shu9 = "1"
        End If
        If RadioButton85.Checked Then
            shu9 = "2"
        End If

        If RadioButton82.Checked Then
            shu10 = "1"
        End If
        If RadioButton83.Checked Then
            shu10 = "2"
        End If

        If RadioButton80.Checked Then
            shu11 = "1"
        End If
        If RadioButton81.Checked Then
            shu11 = "2"
        End If
        If RadioButton78.Checked Then
            shu12 = "1"
        End If
        If RadioButton79.Checked Then
            shu12 = "2"
        End If

        'MOS



        If RadioButton128.Checked Then
            mo1 = "1"
        End If
        If RadioButton129.Checked Then
            mo1 = "2"
        End If

        If RadioButton130.Checked Then
            mo2 = "1"
        End If
        If RadioButton131.Checked Then
            mo2 = "2"
        End If


        If RadioButton132.Checked Then
            mo3 = "1"
        End If
        If RadioButton133.Checked Then
            mo3 = "2"
        End If


        ' After RadioButton133 the mo pairs jump to 152. From here each even-numbered button sets
        ' "1" and the next odd one sets "2", up to RadioButton169.
        If RadioButton152.Checked Then
            mo4 = "1"
        End If
        If RadioButton153.Checked Then
            mo4 = "2"
        End If

        If RadioButton154.Checked Then
            mo5 = "1"
        End If
        If RadioButton155.Checked Then
            mo5 = "2"
        End If

        If RadioButton156.Checked Then
            mo6 = "1"
        End If
        If RadioButton157.Checked Then
            mo6 = "2"
        End If


        If RadioButton158.Checked Then
            mo7 = "1"
        End If
        If RadioButton159.Checked Then
            mo7 = "2"
        End If

        If RadioButton160.Checked Then
            mo8 = "1"
        End If
        If RadioButton161.Checked Then
            mo8 = "2"
        End If

        If RadioButton162.Checked Then
            mo9 = "1"
        End If
        If RadioButton163.Checked Then
            mo9 = "2"
        End If
        If RadioButton164.Checked Then
            mo10 = "1"
        End If
        If RadioButton165.Checked Then
            mo10 = "2"
        End If
        If RadioButton166.Checked Then
            mo11 = "1"
        End If
        If RadioButton167.Checked Then
            mo11 = "2"
        End If
        If RadioButton168.Checked Then
            mo12 = "1"
        End If
        If RadioButton169.Checked Then
            mo12 = "2"
        End If
    End Sub


    ''' <summary>
    ''' Runs on every Timer1 tick. Minutes since midnight are the current hour times 60 plus
    ''' MinutoAtual, and each 120-minute window from 01:00 names one organ. For example, hour 9 with
    ''' MinutoAtual 30 gives 570, which lies inside 540–659, so rere shows re followed by "Baço
    ''' Pâncreas". The 23:00–00:59 window is split into 1380–1439 and 0–59 because the count
    ''' restarts at midnight.
    ''' </summary>
    Public Sub RELOGIOPISCA()

        ' pisca sets the display phase. Entering at 0, it becomes 1 and takes the white branch,
        ' which leaves it at 1. The next tick makes it 2, takes the coloured branch, reaches 3 and
        ' is reset to 0, so the label shows white and then its colour on alternate ticks.
        pisca = pisca + 1
        HoraAtual = (Format(DateTime.Now, "HH"))
        converti = CDbl(HoraAtual)
        muitu = ((converti * 60) + MinutoAtual)

        If pisca = 1 Then

            ' Reset to 0 here and incremented at the end of this branch, so pisca leaves at 1 and
            ' the coloured block below is skipped on this tick.
            pisca = 0

            ' If MinutoAtual lies outside 0–59, muitu can fall outside 0–1439. Then no range
            ' matches, and rere keeps its previous text and colour.
            If muitu >= 60 And muitu <= 179 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Fígado"
            End If
            If muitu >= 180 And muitu <= 299 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Pulmão"
            End If
            If muitu >= 300 And muitu <= 419 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Intestino grosso"
            End If
            If muitu >= 420 And muitu <= 539 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Estômago"
            End If
            If muitu >= 540 And muitu <= 659 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Baço Pâncreas"
            End If
            If muitu >= 660 And muitu <= 779 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Coração"
            End If
            If muitu >= 780 And muitu <= 899 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Intestino delgado"
            End If
            If muitu >= 900 And muitu <= 1019 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Bexiga"
            End If
            If muitu >= 1020 And muitu <= 1139 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Rim"
            End If
            If muitu >= 1140 And muitu <= 1259 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Pericárdio"
            End If
            If muitu >= 1260 And muitu <= 1379 Then
                rere.ForeColor = Color.White
                rere.Text = re & "Triplo aquecedor"
            End If
            If muitu >= 1380 And muitu <= 1439 Then
                rere.ForeColor = Color.White

                rere.Text = re & "Vesícula biliar"
            End If
            If muitu >= 0 And muitu <= 59 Then
                rere.ForeColor = Color.White

                rere.Text = re & "Vesícula biliar"
            End If
            pisca += 1

        End If

        ' The coloured phase uses the same windows as above, but each organ gets its own colour:
        ' green for Fígado and Vesícula biliar, red for Coração, black for Bexiga and Rim.
        If pisca = 2 Then

            If muitu >= 60 And muitu <= 179 Then
                rere.ForeColor = Color.Green
                rere.Text = re & "Fígado"
            End If
            If muitu >= 180 And muitu <= 299 Then
                rere.ForeColor = Color.WhiteSmoke
                rere.Text = re & "Pulmão"
            End If
            If muitu >= 300 And muitu <= 419 Then
                rere.ForeColor = Color.WhiteSmoke
                rere.Text = re & "Intestino grosso"
            End If
            If muitu >= 420 And muitu <= 539 Then
                rere.ForeColor = Color.Yellow
                rere.Text = re & "Estômago"
            End If
            If muitu >= 540 And muitu <= 659 Then
                rere.ForeColor = Color.Orange
                rere.Text = re & "Baço Pâncreas"
            End If
            If muitu >= 660 And muitu <= 779 Then
                rere.ForeColor = Color.Red
                rere.Text = re & "Coração"
            End If
            If muitu >= 780 And muitu <= 899 Then
                rere.ForeColor = Color.Red
                rere.Text = re & "Intestino delgado"
            End If
            If muitu >= 900 And muitu <= 1019 Then
                rere.ForeColor = Color.Black
                rere.Text = re & "Bexiga"
            End If
            If muitu >= 1020 And muitu <= 1139 Then
                rere.ForeColor = Color.Black
                rere.Text = re & "Rim"
            End If
            If muitu >= 1140 And muitu <= 1259 Then
                rere.ForeColor = Color.Red
                rere.Text = re & "Pericárdio"
            End If
            If muitu >= 1260 And muitu <= 1379 Then
                rere.ForeColor = Color.Red
                rere.Text = re & "Triplo aquecedor"
            End If
            If muitu >= 1380 And muitu <= 1439 Then
                rere.ForeColor = Color.Green

                rere.Text = re & "Vesícula biliar"
            End If
            If muitu >= 0 And muitu <= 59 Then
                rere.ForeColor = Color.Green

                rere.Text = re & "Vesícula biliar"
            End If
            pisca += 1
        End If
        ' Only the coloured phase reaches 3, and resetting here makes the next tick start the
        ' white phase again.
        If pisca = 3 Then
            pisca = 0

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        RELOGIOPISCA()
    End Sub

    Private Sub afetahumor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' "Sim" is the only text that enables humo. Any other value disables it and clears what
        ' was written, so no detail is left behind for an answer that no longer applies.
        If afetahumor.Text = "Sim" Then
            humo.Enabled = True
        Else
            humo.Enabled = False
            humo.Text = ""
        End If
    End Sub

    Private Sub afetafun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If afetafun.Text = "Sim" Then
            funca.Enabled = True
        Else
            funca.Enabled = False
            funca.Text = ""
        End If
    End Sub
    Private Sub houvele_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This follows the same rule as afetahumor: when houvele is not "Sim", lesa is cleared and
        ' disabled.
        If houvele.Text = "Sim" Then
            lesa.Enabled = True
        Else
            lesa.Text = ""
            lesa.Enabled = False
        End If
    End Sub


    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When ComboBox19 is "Não", the three follow-up questions and estadodegeneracao are
        ' enabled, and each detail field is re-enabled according to its own "Sim" answer. Any
        ' other value disables all seven controls without clearing their text. In the first branch
        ' lesa is only switched on, so when houvele is not "Sim" it keeps its previous Enabled
        ' state.
        If ComboBox19.Text = "Não" Then
            afetahumor.Enabled = True
            afetafun.Enabled = True
            houvele.Enabled = True
            estadodegeneracao.Enabled = True
            If houvele.Text = "Sim" Then
                lesa.Enabled = True

            End If
            If afetafun.Text = "Sim" Then
                funca.Enabled = True
            Else
                funca.Enabled = False
            End If
            If afetahumor.Text = "Sim" Then
                humo.Enabled = True
            Else
                humo.Enabled = False
            End If
        Else
            afetahumor.Enabled = False
            afetafun.Enabled = False
            houvele.Enabled = False
            estadodegeneracao.Enabled = False
            humo.Enabled = False
            funca.Enabled = False
            lesa.Enabled = False
        End If

    End Sub

    Private Sub algoolhos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike the humor, function and lesion handlers, the eyes, dream and ear handlers only
        ' toggle Enabled and keep any text already typed in the dependent field.
        If algoolhos.Text = "Sim" Then
            sentenosolhos.Enabled = True

        Else
            sentenosolhos.Enabled = False
        End If
    End Sub


    Private Sub sonh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If sonh.Text = "Sim" Then
            comosaosonhos.Enabled = True

        Else
            comosaosonhos.Enabled = False

        End If
    End Sub

    Private Sub senteouvido_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If senteouvidu.Text = "Sim" Then
            quesenteouvidos.Enabled = True

        Else
            quesenteouvidos.Enabled = False

        End If
    End Sub


    Public Sub Eliminarc()


        Dim baguncar As Integer = 0



    End Sub


    ''' <summary>
    ''' Rows with an odd index get LightColor and even ones get DarkColor, so the first row (index
    ''' 0) is dark. BeginUpdate and EndUpdate hold repainting until every row is coloured. Both
    ''' count labels are refreshed at the end, in the same way as NUMBRO.
    ''' </summary>
    Public Sub ColorStripeListViewRowsBackColor(ByRef lvwView As ListView, ByVal LightColor As Color, ByVal DarkColor As Color)



        ' Adds an alternating backcolor on listviews rows in listview(ListView) control.
        If lvwView.Name.ToString = "pontostratado" Then
            ' For pontostratado the list is sorted ascending before striping, so the colours
            ' follow the sorted row order.
            pontostratado.Sorting = SortOrder.Ascending
        End If
        With lvwView
            .BeginUpdate()
            Dim tex As ListViewItem
            For Each tex In .Items
                If tex.Index Mod 2 <> 0 Then

                    tex.BackColor = LightColor

                Else


                    tex.BackColor = DarkColor
                End If
            Next
            .EndUpdate()
        End With

        If lvwView.Name.ToString = "pontostratado" Then
            pontostratado.Sorting = SortOrder.Ascending
        End If

        ' The counts are held as Double and concatenated into the label text, so 7 items give
        ' "Quantidade de pontos: 7".
        Dim contar As Double = 0
        Dim tratas As Double = 0
        tratas = tratamento.Items.Count
        contar = pontostratado.Items.Count
        quanttrat.Text = "Quantidade de pontos: " & tratas
        quantdef.Text = "Quantidade de pontos: " & contar


    End Sub

    ''' <summary>
    ''' Refreshes the two count labels from the current item counts of tratamento and pontostratado,
    ''' without touching row colours or sort order.
    ''' </summary>
    Public Sub NUMBRO()
        Dim tratas As Double
        Dim contar As Double = 0
        tratas = 0
        tratas = tratamento.Items.Count
        contar = pontostratado.Items.Count
        quanttrat.Text = "Quantidade de pontos: " & tratas
        quantdef.Text = "Quantidade de pontos: " & contar
    End Sub
End Class
