Imports System.Data.OleDb

''' <summary>
''' Shown by usuario when the code typed is not this machine's code. It holds the user's details
''' (first USUARIO row) and the four machine numbers (TextBox31..34, from nomeu1..nomeu4) that make
''' up the request for an activation code. "Gravar" saves the details and the numbers to usuario,
''' writes the request to "Registro FENLALOR.FENLALOR" in the root folder of the drive (the file
''' ondemandar speaks of) and opens ondemandar. No code is made or accepted here.
''' </summary>
Public Class Registro

    Private Sub Registro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' The machine numbers are written as numbers (um..quatro); text that is not a number gives 0.
    ''' </summary>
    Private Function Numero(ByVal texto As String) As Double
        If IsNumeric(texto) Then Return CDbl(texto)
        Return 0
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        oDB.Close()
        AbrirBanco()

        Dim up As New OleDbCommand("UPDATE usuario SET nome = ?, nascimento = ?, estadocivil = ?, sexo = ?, cpf = ?, email = ?, endereco = ?, numero = ?, bairro = ?, complemento = ?, cidade = ?, estado = ?, cep = ?, profissao = ?, telefone = ?, um = ?, dois = ?, tres = ?, quatro = ? WHERE nome <> ?", oDB)
        up.Parameters.AddWithValue("?", TextBox1.Text.ToUpper)
        up.Parameters.AddWithValue("?", CStr(DateTimePicker1.Value.Date))
        up.Parameters.AddWithValue("?", TextBox2.Text)
        up.Parameters.AddWithValue("?", ComboBox1.Text)
        up.Parameters.AddWithValue("?", Textbox4.Text)
        up.Parameters.AddWithValue("?", TextBox5.Text)
        up.Parameters.AddWithValue("?", TextBox6.Text)
        up.Parameters.AddWithValue("?", TextBox7.Text)
        up.Parameters.AddWithValue("?", TextBox8.Text)
        up.Parameters.AddWithValue("?", TextBox9.Text)
        up.Parameters.AddWithValue("?", TextBox10.Text)
        up.Parameters.AddWithValue("?", TextBox11.Text.ToUpper)
        up.Parameters.AddWithValue("?", TextBox12.Text)
        up.Parameters.AddWithValue("?", TextBox13.Text)
        up.Parameters.AddWithValue("?", TextBox14.Text)
        up.Parameters.AddWithValue("?", Numero(TextBox31.Text))
        up.Parameters.AddWithValue("?", Numero(TextBox32.Text))
        up.Parameters.AddWithValue("?", Numero(TextBox33.Text))
        up.Parameters.AddWithValue("?", Numero(TextBox34.Text))
        up.Parameters.AddWithValue("?", "----")
        Try
            up.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, "FENLALOR - Registro")
        End Try
        oDB.Close()

        ' The request file goes to the root folder of the drive that holds the program, as
        ' ondemandar tells the user; where it cannot be written, "VER O TEXTO" is left.
        Try
            Dim escrita As New System.IO.StreamWriter(System.IO.Path.Combine(System.IO.Path.GetPathRoot(dirr), "Registro FENLALOR.FENLALOR"), False)
            escrita.WriteLine("Registro do FENLALOR")
            escrita.WriteLine("Nome: " & TextBox1.Text.ToUpper)
            escrita.WriteLine("CPF: " & Textbox4.Text)
            escrita.WriteLine("Email: " & TextBox5.Text)
            escrita.WriteLine("Telefone: " & TextBox14.Text)
            escrita.WriteLine("Cidade: " & TextBox10.Text & " - " & TextBox11.Text.ToUpper)
            escrita.WriteLine("Números: " & TextBox31.Text & " " & TextBox32.Text & " " & TextBox33.Text & " " & TextBox34.Text)
            escrita.Close()
        Catch ex As Exception

        End Try

        Dim procedimento As New ondemandar
        procedimento.ShowDialog()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
