' Opens a new record for the patient typed into the form, at most one per patient per day. The
' handler copies the form's fields into shared variables and builds a key for today's date. It
' then looks in the ficha table for a row with that name and key, and stops with a message if one
' is found. Otherwise it inserts the same row into six tables, shows the anamneseNew.form1 dialog
' prefilled with the name, date and key, and calls Preencherdaficha once that dialog closes.
Imports System.Data.oledb
Partial Public Class Paciente
    Inherits System.Windows.Forms.Form

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim t As String
        Dim chatu As New anamneseNew.form1
        t1 = TextBox1.Text
        t2 = TextBox2.Text
        t3 = TextBox3.Text
        t8 = TextBox8.Text
        t10 = TextBox10.Text
        t7 = TextBox7.Text
        m3 = MaskedTextBox3.Text
        t9 = TextBox9.Text
        m1 = MaskedTextBox1.Text
        ' CDate throws on text that does not parse as a date, and nothing here catches it, so the
        ' handler stops before any database work.
        m2 = CStr(CDate(MaskedTextBox2.Text))
        t4 = TextBox4.Text
        t5 = TextBox5.Text
        t6 = TextBox6.Text
        m4 = MaskedTextBox4.Text
        c1 = ComboBox1.Text

        Dim fulano As String
        fulano = TextBox1.Text
        Dim chato As String
        ' This uppercased, trimmed name is the one the duplicate check compares against; the
        ' inserts below uppercase the name but do not trim it.
        chato = TextBox1.Text.ToUpper.Trim
        coisona = chato
        Dim xurume As String
        xurume = Date.Now
        Dim piti As String 'dia
        Dim ponto As String 'mes
        piti = Date.Now.ToString("dd")
        ponto = Date.Now.ToString("MM")
        t = Date.Now.Year

        Dim put As String
        ' The day key is day, month and year joined, day and month in two digits, so 5 March 2024
        ' gives "05032024".
        put = Trim(piti) & Trim(ponto) & Trim(t)
        codigu1 = codigu.Text
        tudu1 = put

        ' The dialog is filled in now but is shown only after the inserts succeed, so an early
        ' exit never displays it.
        chatu.TextBox1.Text = fulano
        chatu.dt.Text = Date.Now
        chatu.tud.Text = put

        oDB.Close()
        AbrirBanco()

        Dim strsql As String

        Dim cmd1 As OleDbCommand

        Dim leitor As OleDbDataReader

        Try

            ' OleDb binds "?" placeholders by position, not by name, so the two parameters must be
            ' added in the order nome, then busca.
            cmd1 = New OleDbCommand("select * from ficha WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
            cmd1.Parameters.AddWithValue("@nome", chato)
            cmd1.Parameters.AddWithValue("@busca", put.ToString)

            leitor = cmd1.ExecuteReader()
            ' When no row matches, Read returns False and the column reads below throw. The empty
            ' Catch then leaves fulanu at whatever value it already held and xurume at the
            ' Date.Now text. That text is not in the day-key format, so the check below does not
            ' exit.
            leitor.Read()


            fulanu = leitor("nome")

            xurume = leitor("busca")

        Catch ex As Exception

        Finally
            If leitor IsNot Nothing Then leitor.Close()
            If cmd1 IsNot Nothing Then cmd1.Dispose()
        End Try

        ' Exits only when the stored name matches the uppercased, trimmed name and the stored key
        ' matches today's key.
        If fulanu = chato And xurume = put Then
            MsgBox("Já existe ficha nesta data para esse cliente ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "FENLALOR")

            Exit Sub

        End If
        fulano = TextBox1.Text

        chato1 = TextBox1.Text.ToUpper

        strsql = ""

        ' Single quotes in the name and code are doubled so that they stay inside the SQL literal.
        ' The data column gets Date.Now in the current culture's text form.
        strsql = strsql & " INSERT INTO ficha(nome,          "
        strsql = strsql & "codpac, data, busca  )        "
        strsql = strsql & " VALUES ('" & Replace(TextBox1.Text.ToUpper, "'", "''") & "',     "
        strsql = strsql & "         '" & Replace(codigu.Text, "'", "''") & "',   "
        strsql = strsql & "         '" & Date.Now & "',   "
        strsql = strsql & "         '" & put & "')   "

        ExecutarComando(strsql)
        strsql = ""

        ' Each of the five inserts that follow repeats the ficha insert, with the same name, code,
        ' time and key, into another table.
        strsql = strsql & " INSERT INTO fichaa(nome,          "
        strsql = strsql & "codpac, data, busca  )        "
        strsql = strsql & " VALUES ('" & Replace(TextBox1.Text.ToUpper, "'", "''") & "',     "
        strsql = strsql & "         '" & Replace(codigu.Text, "'", "''") & "',   "
        strsql = strsql & "         '" & Date.Now & "',   "
        strsql = strsql & "         '" & put & "')   "

        ExecutarComando(strsql)

        strsql = ""

        strsql = strsql & " INSERT INTO ficha1(nome,          "
        strsql = strsql & "codpac, data, busca  )        "
        strsql = strsql & " VALUES ('" & Replace(TextBox1.Text.ToUpper, "'", "''") & "',     "
        strsql = strsql & "         '" & Replace(codigu.Text, "'", "''") & "',   "
        strsql = strsql & "         '" & Date.Now & "',   "
        strsql = strsql & "         '" & put & "')   "

        ExecutarComando(strsql)
        strsql = ""

        strsql = strsql & " INSERT INTO ficha3(nome,          "
        strsql = strsql & "codpac, data, busca  )        "
        strsql = strsql & " VALUES ('" & Replace(TextBox1.Text.ToUpper, "'", "''") & "',     "
        strsql = strsql & "         '" & Replace(codigu.Text, "'", "''") & "',   "
        strsql = strsql & "         '" & Date.Now & "',   "
        strsql = strsql & "         '" & put & "')   "

        ExecutarComando(strsql)
        strsql = ""

        strsql = strsql & " INSERT INTO fichab(nome,          "
        strsql = strsql & "codpac, data, busca  )        "
        strsql = strsql & " VALUES ('" & Replace(TextBox1.Text.ToUpper, "'", "''") & "',     "
        strsql = strsql & "         '" & Replace(codigu.Text, "'", "''") & "',   "
        strsql = strsql & "         '" & Date.Now & "',   "
        strsql = strsql & "         '" & put & "')   "

        ExecutarComando(strsql)

        strsql = ""

        strsql = strsql & " INSERT INTO pulso(nome,          "
        strsql = strsql & "codpac, data, busca  )        "
        strsql = strsql & " VALUES ('" & Replace(TextBox1.Text.ToUpper, "'", "''") & "',     "
        strsql = strsql & "         '" & Replace(codigu.Text, "'", "''") & "',   "
        strsql = strsql & "         '" & Date.Now & "',   "
        strsql = strsql & "         '" & put & "')   "

        ExecutarComando(strsql)


        chatu.ShowDialog()
        chatu.Dispose()

        ' This runs only after the modal dialog has been closed and disposed.
        Preencherdaficha()


    End Sub
End Class
