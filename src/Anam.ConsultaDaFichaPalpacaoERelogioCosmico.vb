' Loads one stored record from the OleDb table ficha into the form's controls, copies the choice
' of each pair of radio buttons into shared string fields, and drives a label whose text and
' colour depend on the time of day and alternate on each timer tick. Several combo-box handlers
' enable or disable the inputs that depend on a "Sim"/"Não" answer. The list-view helpers stripe
' rows, refresh the two point-count labels and join the text of one column of the selected items.
' State lives in form fields: the oDB connection, reopened for each lookup, the pisca counter kept
' across ticks, and the xi, shu and mo fields filled by verifica.
Imports System.Data.OleDb

Partial Class Anam
	Inherits System.Windows.Forms.Form

	Private Sub consultaficha()
		' The shared connection is closed and reopened through AbrirBanco, so each lookup starts
		' on a freshly opened oDB whatever state an earlier call left it in.
		oDB.Close()
		Call AbrirBanco()

		' The name is upper-cased and trimmed, and the WHERE clause uses exact equality, so a
		' match needs the stored name in that same form.
		Dim strNome As String = TextBox1.Text.ToUpper.Trim

		Try
			' OleDb binds "?" placeholders by position and ignores the parameter names, so the two
			' AddWithValue calls must stay in the order nome, busca. Only the first returned row
			' is ever read.
			Using Comando As New OleDbCommand("select * from ficha WHERE nome = ? AND busca = ? ORDER BY nome", oDB)
			Comando.Parameters.AddWithValue("@nome", strNome)
			Comando.Parameters.AddWithValue("@busca", tud.Text)
			Using Achei As OleDbDataReader = Comando.ExecuteReader
			' The result of Read is not checked. If no row matches, the first Item access throws
			' and the catch shows a message, leaving the form unchanged.
			Achei.Read()
			RichTextBox1.Text = Achei.Item("queixaprincipal")
			RichTextBox2.Text = Achei.Item("hma")
			dt.Text = Achei.Item("data")
			RichTextBox3.Text = Achei.Item("medicamentos")
			' busca is written back into tud, the same box that supplied the filter, so it
			' receives the value the row was matched on.
			tud.Text = Achei.Item("busca")

			ComboBox3.Text = Achei.Item("rosto")
			comodorm.Text = Achei.Item("comosono")
			comosaosonhos.Text = Achei.Item("comosonha")
			TextBox6.Text = Achei.Item("dormehoras")
			dormerapid.Text = Achei.Item("dormer")
			sonh.Text = Achei.Item("sonha")
			ComboBox14.Text = Achei.Item("apetite")
			ComboBox15.Text = Achei.Item("comemuito")
			ComboBox16.Text = Achei.Item("refeicoes")
			ComboBox17.Text = Achei.Item("sede")
			ComboBox20.Text = Achei.Item("sentesede")
			ComboBox18.Text = Achei.Item("liquido")
			TextBox10.Text = Achei.Item("frequencia")
			ComboBox2.Text = Achei.Item("saborboca")
			ComboBox21.Text = Achei.Item("saborpreferido")
			ComboBox5.Text = Achei.Item("estacao")
			ComboBox22.Text = Achei.Item("ouve")
			senteouvidu.Text = Achei.Item("senteouvidos")
			quesenteouvidos.Text = Achei.Item("queouvido")
			ComboBox25.Text = Achei.Item("enxerga")
			algoolhos.Text = Achei.Item("senteolhos")
			sentenosolhos.Text = Achei.Item("queolhos")
			ComboBox31.Text = Achei.Item("gravida")
			TextBox20.Text = Achei.Item("gravidatempo")
			' Each column value is converted implicitly to the control's property type. A value
			' that cannot be converted, such as a database null, jumps to the catch with every
			' control above already filled.
			escala.Value = Achei.Item("escala")


			'fala
			CheckBox87.Checked = Achei.Item("fala1")
			' Checkboxes are matched to columns by name, not by their numbers (fala3 goes to
			' CheckBox90, fala4 to CheckBox89). Each stored value is converted to Boolean.
			CheckBox88.Checked = Achei.Item("fala2")
			CheckBox90.Checked = Achei.Item("fala3")
			CheckBox89.Checked = Achei.Item("fala4")
			CheckBox91.Checked = Achei.Item("fala5")
			CheckBox99.Checked = Achei.Item("fala6")
			CheckBox100.Checked = Achei.Item("fala7")
			CheckBox105.Checked = Achei.Item("fala8")
			CheckBox102.Checked = Achei.Item("fala9")
			CheckBox101.Checked = Achei.Item("fala10")

			End Using
			End Using

		Catch exErro As Exception
			' A failure partway through leaves the controls set before the failing column holding
			' the new record and the rest holding their old values.
			MessageBox.Show("Não foi possível carregar a ficha completa: " & exErro.Message)
			Exit Sub
		Finally
		End Try

	End Sub


	Private Sub Timer1_Timer()
		Dim piscar As String = "1"
		If piscar = "1" Then
			piscar = "2"
		Else
			piscar = "1"
		End If

	End Sub
	Private Sub calccinco()
		Dim cinco As Integer = escala.Value
	End Sub

	''' <summary>
	''' Each pair of radio buttons sets one shared field to "1" or "2". If neither button of a pair
	''' is checked, the field keeps its previous value. If both are checked, the later test wins and
	''' gives "2".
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

		' The shu pairs do not follow the button numbering (shu1 uses 61 and 63, shu5 uses 76 and
		' 77), so the mapping must be read pair by pair when buttons are changed.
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
		'ANTERIOR vive
		If RadioButton128.Checked Then
			mo1 = "1"
		End If

		If RadioButton129.Checked Then
			mo1 = "2"
		End If
		'anterior sabe cuidar
		If RadioButton130.Checked Then
			mo2 = "1"
		End If

		If RadioButton131.Checked Then
			mo2 = "2"
		End If
		'posterior sabe pensar
		If RadioButton132.Checked Then
			mo3 = "1"
		End If

		If RadioButton133.Checked Then
			mo3 = "2"
		End If
		'POSTERIOR VIVE
		If RadioButton152.Checked Then
			mo4 = "1"
		End If

		If RadioButton153.Checked Then
			mo4 = "2"
		End If
		'POSTERIOR sabe cuidar
		If RadioButton154.Checked Then
			mo5 = "1"
		End If

		If RadioButton155.Checked Then
			mo5 = "2"
		End If
		'posterior sabe pensar
		If RadioButton156.Checked Then
			mo6 = "1"
		End If

		If RadioButton157.Checked Then
			mo6 = "2"
		End If

		'pensamento 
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
	''' Each call advances pisca and redraws rere for the current time. With pisca at 0 on entry,
	''' the first call paints the text white and leaves pisca at 1. The next call paints it in its
	''' band colour and resets pisca to 0, so successive calls alternate between the two looks.
	''' </summary>
	Public Sub RELOGIOPISCA()
		pisca = pisca + 1
		HoraAtual = Format(Now, "HH")
		converti = CDbl(HoraAtual)
		' Minutes since midnight, from the current hour and MinutoAtual. At 14:30 with MinutoAtual
		' = 30 this gives 14*60+30 = 870, which falls in the 780–899 band, so the label shows
		' "Intestino delgado" in red on the coloured phase.
		muitu = (converti * 60) + MinutoAtual
		If pisca = 1 Then
			pisca = 0
			' Bands are 120 minutes wide starting at 60. A value outside 0–1439 matches no band
			' and leaves the label text unchanged.
			If muitu >= 60 And muitu <= 179 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Fígado"
			End If

			If muitu >= 180 And muitu <= 299 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Pulmão"
			End If

			If muitu >= 300 And muitu <= 419 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Intestino grosso"
			End If

			If muitu >= 420 And muitu <= 539 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Estômago"
			End If

			If muitu >= 540 And muitu <= 659 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Baço Pâncreas"
			End If

			If muitu >= 660 And muitu <= 779 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Coração"
			End If

			If muitu >= 780 And muitu <= 899 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Intestino delgado"
			End If

			If muitu >= 900 And muitu <= 1019 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Bexiga"
			End If

			If muitu >= 1020 And muitu <= 1139 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Rim"
			End If

			If muitu >= 1140 And muitu <= 1259 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Pericárdio"
			End If
			If muitu >= 1260 And muitu <= 1379 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Triplo aquecedor"
			End If
			If muitu >= 1380 And muitu <= 1439 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Vesícula biliar"
			End If
			' The 1380–1439 band and the 0–59 band carry the same text, so that single band wraps
			' across midnight.
			If muitu >= 0 And muitu <= 59 Then
				rere.ForeColor = Color.White
				rere.Text = re + "Vesícula biliar"
			End If
			pisca = pisca + 1
		End If
		' Reached only on the call after the white phase, because the white branch leaves pisca at
		' 1.
		If pisca = 2 Then
			If muitu >= 60 And muitu <= 179 Then
				rere.ForeColor = Color.Green
				rere.Text = re + "Fígado"
			End If

			If muitu >= 180 And muitu <= 299 Then
				rere.ForeColor = Color.WhiteSmoke
				rere.Text = re + "Pulmão"
			End If

			If muitu >= 300 And muitu <= 419 Then
				rere.ForeColor = Color.WhiteSmoke
				rere.Text = re + "Intestino grosso"
			End If

			If muitu >= 420 And muitu <= 539 Then
				rere.ForeColor = Color.Yellow
				rere.Text = re + "Estômago"
			End If

			If muitu >= 540 And muitu <= 659 Then
				rere.ForeColor = Color.Orange
				rere.Text = re + "Baço Pâncreas"
			End If

			If muitu >= 660 And muitu <= 779 Then
				rere.ForeColor = Color.Red
				rere.Text = re + "Coração"
			End If

			If muitu >= 780 And muitu <= 899 Then
				rere.ForeColor = Color.Red
				rere.Text = re + "Intestino delgado"
			End If

			If muitu >= 900 And muitu <= 1019 Then
				rere.ForeColor = Color.Black
				rere.Text = re + "Bexiga"
			End If

			If muitu >= 1020 And muitu <= 1139 Then
				rere.ForeColor = Color.Black
				rere.Text = re + "Rim"
			End If

			If muitu >= 1140 And muitu <= 1259 Then
				rere.ForeColor = Color.Red
				rere.Text = re + "Pericárdio"
			End If
			If muitu >= 1260 And muitu <= 1379 Then
				rere.ForeColor = Color.Red
				rere.Text = re + "Triplo aquecedor"
			End If
			If muitu >= 1380 And muitu <= 1439 Then
				rere.ForeColor = Color.Green
				rere.Text = re + "Vesícula biliar"
			End If
			If muitu >= 0 And muitu <= 59 Then
				rere.ForeColor = Color.Green
				rere.Text = re + "Vesícula biliar"
			End If
			pisca = pisca + 1
		End If
		' After the coloured phase pisca is 3 and returns to 0, so the next call becomes the white
		' phase again.
		If pisca = 3 Then
			pisca = 0
		End If

	End Sub
	''' <summary>
	''' Each tick runs one phase of RELOGIOPISCA, so one full white-then-colour cycle takes two
	''' ticks.
	''' </summary>
	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Call RELOGIOPISCA()
	End Sub
	''' <summary>
	''' Answering "Não" opens the follow-up questions. Any other text disables all of them. lesa is
	''' only switched on here when houvele is "Sim"; otherwise it keeps its current state.
	''' </summary>
	Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
	''' <summary>
	''' The detail box is usable only while the answer is exactly "Sim"; any other text, including
	''' empty, disables it.
	''' </summary>
	Private Sub algoolhos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
		Dim a2 As Integer = 0
	End Sub

	''' <summary>
	''' Striping runs after the optional ascending sort, so the alternating colours follow the
	''' displayed order. BeginUpdate and EndUpdate suppress repainting while every row is
	''' recoloured.
	''' </summary>
	Public Sub ColorStripeListViewRowsBackColor(ByRef lvwView As ListView, ByVal LightColor As Color, ByVal DarkColor As Color)
		If lvwView.Name.ToString = "pontostratado" Then
			pontostratado.Sorting = SortOrder.Ascending
		End If

		With lvwView
			.BeginUpdate()
			Dim i As ListViewItem
			For Each i In .Items
				' Rows at even indexes, starting with the first row at 0, get DarkColor, and rows
				' at odd indexes get LightColor.
				If i.Index Mod 2 <> 0 Then
					i.BackColor = LightColor
				Else
					i.BackColor = DarkColor
				End If
			Next i
			.EndUpdate()
		End With

		If lvwView.Name.ToString = "pontostratado" Then
			pontostratado.Sorting = SortOrder.Ascending
		End If
		' Both count labels are refreshed from tratamento and pontostratado whichever list was
		' striped, in the same way NUMBRO does.
		Dim achei1 As Double = 0
		Dim achei2 As Double = 0
		achei1 = tratamento.Items.Count
		achei2 = pontostratado.Items.Count
		quanttrat.Text = "Quantidade de pontos: " & achei1
		quantdef.Text = "Quantidade de pontos: " & achei2
	End Sub

	''' <summary>
	''' Refreshes both count labels without touching row colours, for callers that change the lists
	''' without restriping them.
	''' </summary>
	Public Sub NUMBRO()
		Dim achei1f As Double = 0
		Dim achei2f As Double = 0
		achei1f = tratamento.Items.Count
		achei2f = pontostratado.Items.Count
		quanttrat.Text = "Quantidade de pontos: " & achei1f
		quantdef.Text = "Quantidade de pontos: " & achei2f

	End Sub

	Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub

	''' <summary>
	''' Returns the chosen column's text for every selected item, one per line in selection order.
	''' With items "A" and "B" selected and Column 0, the built text "A\r\nB\r\n" is trimmed to
	''' "A\r\nB". When no text is built, the column is out of range, or the loop throws, the result
	''' is Nothing.
	''' </summary>
	Public Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, ByVal Column As Byte) As String

		Dim itmCurentItem As System.Windows.Forms.ListViewItem
		Dim strText As String = ""
		Dim strValue As String = ""

		' Column is a Byte, so only 0–255 can be asked for, and it must also be below the list's
		' column count.
		If Column <= lvwView.Columns.Count - 1 Then
			Try
				With lvwView
					For Each itmCurentItem In .SelectedItems
						' Column 0 is read from the item Text. Higher columns come from SubItems; an
						' item with fewer subitems gives an empty line.
						If Column = 0 Then
							strText = itmCurentItem.Text
							'Get value from 1st column (Text property)
							strValue = strValue & strText & vbCrLf
						Else
							strText = ""
							If itmCurentItem.SubItems.Count > Column Then strText = itmCurentItem.SubItems(Column).Text
							'Get value from datasubitem
							strValue = strValue & strText & vbCrLf
						End If
					Next
				End With
				'Delete last vbCrLf
				If strValue.Length > 0 Then
					' Removes the trailing vbCrLf, two characters. Even a single selected item
					' with empty text leaves that pair, so the length test passes and an empty
					' string is returned.
					strValue = strValue.Substring(0, Len(strValue) - 2)
					Return strValue
				End If
			Catch ex As Exception
				Return Nothing
			End Try
		End If

	End Function


	Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


	End Sub

	Public Sub procc(ByRef lvwView As ListView, ByVal LightColor As Color, ByVal DarkColor As Color)
		Dim i As Integer = 0
		Dim i1 As Double
		Dim numero As String = "1"
		Dim b2 As String
		Dim numero3 As String = "2"
		Dim numero4 As String = "1"

		' Selecting item 0 requires the list to hold at least one item; an empty list throws here.
		lvwView.Items(0).Selected = True

		With lvwView
			.BeginUpdate()
			For i1 = 0 To lvwView.Items.Count - 1
				numero = lvwView.Items.Item(0).Text
				b2 = lvwView.Items.Item(0).SubItems(0).Text
			Next
			.EndUpdate()
		End With

	End Sub
	''' <summary>
	''' Runs every time the tab is entered, so the three calls repeat on each return to it, always
	''' in this order.
	''' </summary>
	Private Sub TabPage9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Call muitacoisa()
		Call gravei()
		Call calculei()

	End Sub

End Class
