Imports System.Data.OleDb
Imports System.Data.Odbc
Imports ComponentFactory.Krypton.Toolkit
Imports System.Runtime.InteropServices
Namespace anamneseNew
Partial Public Class form1
    Inherits KryptonForm
    'esse módulo retira os valores repetidos
    Public Function Eliminar(ByVal LB As System.Windows.Forms.ListView) As Integer
        ' Removes repeated items from the list and returns how many removals were made. A list
        ' with zero or one item is left as is and gives 0. Items are compared by the text their
        ' ToString returns.
        Dim a, count, d As Integer
        For a = 0 To LB.Items.Count - 2
            ' The inner loop runs from the end down to a + 1, so RemoveAt(d) only shifts items
            ' that were already visited, and every later copy of item a is removed.
            For d = LB.Items.Count - 1 To a + 1 Step -1
                If LB.Items(a).ToString = LB.Items(d).ToString Then
                    LB.Items.RemoveAt(d) 'exclui o item cujo valor é igual ao já existente
                    count += 1
                End If
                If LB.Items(a).ToString = " " Then
                    LB.Items.RemoveAt(d) 'exclui o item cujo valor é um espaço em branco
                    count += 1
                End If
            Next d
        Next a
        ' The result is the number of RemoveAt calls made.
        Eliminar = count
    End Function

    Private Sub gravei()
        oDB.Close()
        AbrirBanco()
        Dim ma As String = "QI"
        Dim total As String
        Dim ini As Double
        Dim sql As String
        Dim sl As String
        Dim org As String

        Try

            ' A failed delete is swallowed, so the inserts below still run and may sit beside rows
            ' left from an earlier run.
            Dim sq As Object = "DELETE * FROM diagyang  WHERE ma = '" & ma & "'"
            Dim cmd As New OleDbCommand(sq, oDB)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        oDB.Close()
        AbrirBanco()
        'deleta os registro de diag
        Try
            Dim sq As Object = "DELETE * FROM diagyin  WHERE ma = '" & ma & "'"
            Dim cmd As New OleDbCommand(sq, oDB)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        oDB.Close()
        AbrirBanco()
        Try
            Dim sq As Object = "DELETE * FROM todos "
            Dim cmd As New OleDbCommand(sq, oDB)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        sql = ""
        ma = "QI"
        org = "Intestino delgado"
        ' (100 - Len(x)) <> 100 holds exactly when x is not empty. A yang row is written only when
        ' the ma text is longer than the me text, and total is 100 minus its length. For example,
        ' a 30-character idma with a 12-character idme gives total '70'. Lengths above 100 give a
        ' negative total.
        If (100 - Len(idma)) <> 100 And Len(idma) > Len(idme) Then
            ' This first block appends to the empty sql, while later blocks assign it afresh, so
            ' each command holds a single INSERT.
            sql += " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(idma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(vbma)) <> 100 And Len(vbma) > Len(vbme) Then
            sql = " "
            org = "Vesícula biliar"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(vbma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(bma)) <> 100 And Len(bma) > Len(bme) Then
            sql = " "
            org = "Bexiga"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(bma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(cma)) <> 100 And Len(cma) > Len(cme) Then
            sql = " "
            org = "Coração"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(cma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(fma)) <> 100 And Len(fma) > Len(fme) Then
            sql = " "
            org = "Fígado"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(fma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(rma)) <> 100 And Len(rma) > Len(rme) Then
            sql = " "
            org = "Rim"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(rma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(igma)) <> 100 And Len(igma) > Len(igme) Then
            sql = " "
            org = "Intestino grosso"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(igma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(ema)) <> 100 And Len(ema) > Len(eme) Then
            sql = " "
            org = "Estômago"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(ema) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(tama)) <> 100 And Len(tama) > Len(tame) Then
            sql = " "
            org = "Triplo aquecedor"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(tama) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(pppma)) <> 100 And Len(pppma) > Len(pppme) Then
            sql = " "
            org = "Pulmão"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(pppma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(bpma)) <> 100 And Len(bpma) > Len(bpme) Then
            sql = " "
            org = "Baço pâncreas"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(bpma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(pcma)) <> 100 And Len(pcma) > Len(pcme) Then
            sql = " "
            org = "Pericárdio"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(pcma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        sql = ""
        ma = "QI"
        org = "Intestino delgado"
        ' This mirrors the yang section with the strict test reversed, so an organ gets at most
        ' one of the two rows. Equal lengths, including both empty, give neither.
        If (100 - Len(idme)) <> 100 And Len(idme) > Len(idma) Then
            sql += " INSERT INTO diagyin(total, ma, orgao )        "
            ' total is sent as a quoted text literal, the same as in the yang rows.
            sql += " VALUES ('" & 100 - Len(idme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(vbme)) <> 100 And Len(vbme) > Len(vbma) Then
            sql = " "
            org = "Vesícula biliar"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(vbme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        '#FAZENDO INFO NO BANCO
        If (100 - Len(bme)) <> 100 And Len(bme) > Len(bma) Then
            sql = " "
            org = "Bexiga"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(bme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(cme)) <> 100 And Len(cme) > Len(cma) Then
            sql = " "
            org = "Coração"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(cme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(fme)) <> 100 And Len(fme) > Len(fma) Then
            sql = " "
            org = "Fígado"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(fme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(rme)) <> 100 And Len(rme) > Len(rma) Then
            sql = " "
            org = "Rim"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(rme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(igme)) <> 100 And Len(igme) > Len(igma) Then
            sql = " "
            org = "Intestino grosso"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(igme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(eme)) <> 100 And Len(eme) > Len(ema) Then
            sql = " "
            org = "Estômago"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(eme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(tame)) <> 100 And Len(tame) > Len(tama) Then
            sql = " "
            org = "Triplo aquecedor"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(tame) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(pppme)) <> 100 And Len(pppme) > Len(pppma) Then
            sql = " "
            org = "Pulmão"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(pppme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(bpme)) <> 100 And Len(bpme) > Len(bpma) Then
            sql = " "
            org = "Baço pâncreas"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(bpme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If (100 - Len(pcme)) <> 100 And Len(pcme) > Len(pcma) Then
            sql = " "
            org = "Pericárdio"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(pcme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        oDB.Close()
        AbrirBanco()
        sql = ""
        ma = "QI"
        ini = 0
        org = "Intestino delgado"
        If Len(idma) > Len(idme) Then
            ma = "yang"
            ini = (100 - Len(idma))
        Else
            ma = "yin"
            ini = (100 - Len(idme))
        End If
        ' Equal lengths write no row. The Else branch above still sets the yin values, but they
        ' are not used in that case.
        If Len(idma) <> Len(idme) Then
            sql += " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' org is set inside each If below, so it always matches the organ whose row is written.
        If Len(vbma) > Len(vbme) Then
            ma = "yang"
            ini = (100 - Len(vbma))
        Else
            ma = "yin"
            ini = (100 - Len(vbme))
        End If
        If Len(vbma) <> Len(vbme) Then
            sql = " "
            org = "Vesícula biliar"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(bma) > Len(bme) Then
            ma = "yang"
            ini = (100 - Len(bma))
        Else
            ma = "yin"
            ini = (100 - Len(bme))
        End If
        If Len(bma) <> Len(bme) Then
            sql = " "
            org = "Bexiga"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(cma) > Len(cme) Then
            ma = "yang"
            ini = (100 - Len(cma))
        Else
            ma = "yin"
            ini = (100 - Len(cme))
        End If
        If Len(cma) <> Len(cme) Then
            sql = " "
            org = "Coração"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(fma) > Len(fme) Then
            ma = "yang"
            ini = (100 - Len(fma))
        Else
            ma = "yin"
            ini = (100 - Len(fme))
        End If
        If Len(fma) <> Len(fme) Then
            sql = " "
            org = "Fígado"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(rma) > Len(rme) Then
            ma = "yang"
            ini = (100 - Len(rma))
        Else
            ma = "yin"
            ini = (100 - Len(rme))
        End If
        If Len(rma) <> Len(rme) Then
            sql = " "
            org = "Rim"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(igma) > Len(igme) Then
            ma = "yang"
            ini = (100 - Len(igma))
        Else
            ma = "yin"
            ini = (100 - Len(igme))
        End If
        If Len(igma) <> Len(igme) Then
            sql = " "
            org = "Intestino grosso"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(ema) > Len(eme) Then
            ma = "yang"
            ini = (100 - Len(ema))
        Else
            ma = "yin"
            ini = (100 - Len(eme))
        End If
        If Len(ema) <> Len(eme) Then
            sql = " "
            org = "Estômago"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(tama) > Len(tame) Then
            ma = "yang"
            ini = (100 - Len(tama))
        Else
            ma = "yin"
            ini = (100 - Len(tame))
        End If
        If Len(tama) <> Len(tame) Then
            sql = " "
            org = "Triplo aquecedor"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(pppma) > Len(pppme) Then
            ma = "yang"
            ini = (100 - Len(pppma))
        Else
            ma = "yin"
            ini = (100 - Len(pppme))
        End If
        If Len(pppma) <> Len(pppme) Then
            sql = " "
            org = "Pulmão"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(bpma) > Len(bpme) Then
            ma = "yang"
            ini = (100 - Len(bpma))
        Else
            ma = "yin"
            ini = (100 - Len(bpme))
        End If
        If Len(bpma) <> Len(bpme) Then
            sql = " "
            org = "Baço pâncreas"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        If Len(pcma) > Len(pcme) Then
            ma = "yang"
            ini = (100 - Len(pcma))
        Else
            ma = "yin"
            ini = (100 - Len(pcme))
        End If
        If Len(pcma) <> Len(pcme) Then
            sql = " "
            org = "Pericárdio"
            sql = " INSERT INTO todos(total, ma, orgao )        "
            sql += " VALUES ('" & ini & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' NUMBRO runs only after every write has finished and the connection is closed.
        oDB.Close()
        NUMBRO()
    End Sub

    Private Sub Button54_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub Limpare()
        ' Resets only CheckBox1, RadioButton1 and TextBox1, not the whole form.
        CheckBox1.CheckState = CheckState.Unchecked
        RadioButton1.Checked = False
        TextBox1.Text = ""
    End Sub

    Public Sub LimparCampos(ByVal ControlePai As Form)
        Dim controleFilho As Control
        ' Only the direct children of ControlePai are visited. Controls inside panels or group
        ' boxes keep their values, because the branch for controls with children does nothing. A
        ' direct child of any other type is left unchanged.
        For Each controleFilho In ControlePai.Controls
            If TypeOf controleFilho Is TextBox Then
                DirectCast(controleFilho, TextBox).Text = String.Empty
            ElseIf TypeOf controleFilho Is CheckBox Then
                DirectCast(controleFilho, CheckBox).Checked = False
            ElseIf TypeOf controleFilho Is ComboBox Then
                DirectCast(controleFilho, ComboBox).Text = ""
            ElseIf TypeOf controleFilho Is DataGrid Then
                ' The grid is unbound by setting DataSource to Nothing. Its rows are not cleared
                ' one by one.
                DirectCast(controleFilho, DataGrid).DataSource = CObj(Nothing)
            ElseIf controleFilho.Controls.Count > 0 Then
            End If
        Next controleFilho
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each of these buttons clears its own group of answer choices. Every radio button is set
        ' False by hand because a radio button only unchecks its siblings when another one becomes
        ' checked. Without this there is no way to leave a group with no answer.
        RadioButton8.Checked = False
        RadioButton9.Checked = False

        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton13.Checked = False

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Clears the group RadioButton10, 11, 7, 12 and 3 in the same way.
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton7.Checked = False
        RadioButton12.Checked = False
        RadioButton3.Checked = False

    End Sub


    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Clears the group RadioButton23, 24, 29, 30 and 28 in the same way.
        RadioButton23.Checked = False
        RadioButton24.Checked = False
        RadioButton29.Checked = False
        RadioButton30.Checked = False
        RadioButton28.Checked = False

    End Sub


    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Clears the group RadioButton21, 22, 26, 27 and 25 in the same way.
        RadioButton21.Checked = False
        RadioButton22.Checked = False
        RadioButton26.Checked = False
        RadioButton27.Checked = False
        RadioButton25.Checked = False

    End Sub


    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Clears the group RadioButton19, 20, 17, 18 and 16 in the same way.
        RadioButton19.Checked = False
        RadioButton20.Checked = False
        RadioButton17.Checked = False
        RadioButton18.Checked = False
        RadioButton16.Checked = False

    End Sub
End Class
End Namespace
