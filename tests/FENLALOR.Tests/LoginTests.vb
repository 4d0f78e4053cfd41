''' <summary>The login (usuario) and the registration form it leads to when the code is not this machine's.</summary>
Public Class LoginTests

    <Fact>
    Public Sub AWrongCodeOpensRegistroWithTheMachineNumbersAndTheUserRowAndNeverMenu()
        ' Known name, birth date and profession go into the practitioner's row, so the name and
        ' profession that Registro shows can be checked below.
        Run("UPDATE usuario SET nome = ?, nascimento = ?, profissao = ?", "TESTE PACIENTE LOGIN USUARIO", CStr(#3/4/1970#), "acupunturista")
        ' The password as it was before the wrong code; a failed login must leave it unchanged.
        Dim senhaAntes = Rows("SELECT sen FROM senha")(0)("sen")
        Dim visto As String() = Nothing
        Dim login As New usuario
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim r = TryCast(f, Registro)
                            ' Taken while Registro is shown: four machine numbers, then the name
                            ' and the profession.
                            If r IsNot Nothing Then visto = {r.TextBox31.Text, r.TextBox32.Text, r.TextBox33.Text, r.TextBox34.Text, r.TextBox1.Text, r.TextBox13.Text}
                        End Sub
            login.Show()
            Dim letra As New KeyPressEventArgs("a"c)
            Ui.Raise(login.TextBox3, "KeyPress", letra)
            ' A letter typed into the code box is expected to be swallowed by its key handler.
            Assert.True(letra.Handled)
            login.TextBox3.Text = "1"
            ' Enter with a code that is not this machine's must open Registro alone, never MENU.
            Ui.Raise(login.TextBox3, "KeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
            Assert.Equal({"Registro"}, d.Forms.Select(Function(f) f.GetType().Name))
        End Using
        ' The four numbers must match nomeu1 to nomeu4, and each must be numeric.
        Assert.Equal({nomeu1, nomeu2, nomeu3, nomeu4, "TESTE PACIENTE LOGIN USUARIO", "acupunturista"}, visto)
        Assert.All(visto.Take(4), Sub(n) Assert.True(IsNumeric(n), n))
        ' The login window is disposed once Registro has taken over.
        Assert.True(login.IsDisposed)
        Assert.Equal(senhaAntes, Rows("SELECT sen FROM senha")(0)("sen"))
    End Sub

    <Fact>
    Public Sub RegistroSavesTheDetailsAndNumbersToUsuarioAndLeadsToOndemandar()
        ' Registro may write this file at the drive root of dirr; it is deleted afterwards only
        ' when it did not exist before the test.
        Dim pedido = IO.Path.Combine(IO.Path.GetPathRoot(dirr), "Registro FENLALOR.FENLALOR")
        Dim havia = IO.File.Exists(pedido)
        Dim registro As New Registro
        registro.TextBox1.Text = "teste paciente login registro"
        registro.TextBox5.Text = "registro@teste.example"
        registro.TextBox11.Text = "sp"
        registro.TextBox31.Text = "111"
        registro.TextBox32.Text = "222"
        registro.TextBox33.Text = "333"
        registro.TextBox34.Text = "444"
        Using d As New Dialogs()
            Ui.Raise(registro.Button1, "Click")
            ' Saving opens ondemandar, and no message comes up on the way.
            Assert.Equal({"ondemandar"}, d.Forms.Select(Function(f) f.GetType().Name))
            Assert.Empty(d.Messages())
        End Using
        If Not havia Then IO.File.Delete(pedido)
        ' Name and state come back uppercased, while the email and the four numbers stay as typed.
        Assert.Equal({"TESTE PACIENTE LOGIN REGISTRO", "registro@teste.example", "SP", "111", "222", "333", "444"},
                     Rows("SELECT nome, email, estado, um, dois, tres, quatro FROM usuario")(0).ItemArray.Select(Function(v) CStr(v)))
    End Sub
End Class
