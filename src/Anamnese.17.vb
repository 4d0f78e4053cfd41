Imports System.Data.OleDb
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns how many items were removed from LB.
    ''' </summary>
    Public Function Eliminar(ByVal LB As System.Windows.Forms.ListView) As Integer
        Dim conta As Integer
        conta = 0
        ' With no items or a single item no pass runs, and 0 is returned.
        For i As Integer = 0 To LB.Items.Count - 2
            ' Walking j downward means RemoveAt(j) only shifts items above j, so the indexes still
            ' to be visited keep pointing at the same items.
            For j As Integer = LB.Items.Count - 1 To i + 1 Step -1
                ' Items are compared by their ToString text. The later copy is removed and the
                ' first occurrence at i is kept.
                If LB.Items(i).ToString = LB.Items(j).ToString Then
                    LB.Items.RemoveAt(j)
                    conta = conta + 1
                End If
                If LB.Items(i).ToString = " " Then
                    LB.Items.RemoveAt(j)
                    conta = conta + 1
                End If

            Next
        Next
        Return conta

    End Function
    Private Sub gravei()
        ' The connection is closed before AbrirBanco is called. Close on an OleDbConnection that
        ' is already closed does nothing, so this also holds when oDB is not open.
        oDB.Close()

        AbrirBanco()

        Dim ss As String
        Dim orgaoc As String
        Dim de As Double
        Dim mac As String
        Dim SQL As String

        ss = "QI"
        ' Each delete runs in its own Try with an empty Catch. A failed delete is ignored, and the
        ' inserts below still run on top of whatever rows it left.
        Try
            'diagnostico YANG
            Dim sqlApagar As String = "DELETE * FROM diagyang  " & _
                                "WHERE ma = '" & ss & "'"
            Dim cmd As New OleDbCommand(sqlApagar, oDB)
            cmd.ExecuteNonQuery()

        Catch exception As Exception

        End Try

        oDB.Close()

        AbrirBanco()

        Try
            Dim sqlApagar As String = "DELETE * FROM diagyin  " & _
                                "WHERE ma = '" & ss & "'"


            Dim cmd As New OleDbCommand(sqlApagar, oDB)
            cmd.ExecuteNonQuery()

        Catch exception As Exception

        End Try

        oDB.Close()

        AbrirBanco()

        Try
            Dim sqlApagar As String = "DELETE * FROM todos "

            Dim cmd As New OleDbCommand(sqlApagar, oDB)
            cmd.ExecuteNonQuery()

        Catch exception As Exception

        End Try
        '*********************************************************************************************
        'diagnostico   YANG

        SQL = ""
        ' mac stays "QI" for every diagyang and diagyin row. That is the same key the deletes
        ' above remove, so running this again replaces those rows instead of adding to them.
        mac = "QI"
        orgaoc = "Intestino delgado"
        ' A yang row is written only when idma is strictly longer than idme. Equal lengths write
        ' nothing here and nothing in the yin section either. The total is 100 minus the length,
        ' so a longer string gives a lower total: idma of length 30 against idme of length 10
        ' stores '70' in diagyang.
        If 100 - Len(idma) <> 100 And Len(idma) > Len(idme) Then
            SQL &= " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(idma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(vbma) <> 100 And Len(vbma) > Len(vbme) Then
            SQL = " "
            orgaoc = "Vesícula biliar"
            ' The statement is assigned, not appended, so ExecutarComando receives one INSERT at a
            ' time. The organ name is set inside the If, so it matches the row being written.
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(vbma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(bma) <> 100 And Len(bma) > Len(bme) Then
            SQL = " "
            orgaoc = "Bexiga"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(bma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(cma) <> 100 And Len(cma) > Len(cme) Then
            SQL = " "
            orgaoc = "Coração"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(cma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(fma) <> 100 And Len(fma) > Len(fme) Then
            SQL = " "
            orgaoc = "Fígado"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(fma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(rma) <> 100 And Len(rma) > Len(rme) Then
            SQL = " "
            orgaoc = "Rim"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(rma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(igma) <> 100 And Len(igma) > Len(igme) Then
            SQL = " "
            orgaoc = "Intestino grosso"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(igma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(ema) <> 100 And Len(ema) > Len(eme) Then
            SQL = " "
            orgaoc = "Estômago"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(ema) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(tama) <> 100 And Len(tama) > Len(tame) Then
            SQL = " "
            orgaoc = "Triplo aquecedor"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(tama) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(pppma) <> 100 And Len(pppma) > Len(pppme) Then
            SQL = " "
            orgaoc = "Pulmão"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(pppma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(bpma) <> 100 And Len(bpma) > Len(bpme) Then
            SQL = " "
            orgaoc = "Baço pâncreas"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(bpma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(pcma) <> 100 And Len(pcma) > Len(pcme) Then
            SQL = " "
            orgaoc = "Pericárdio"
            SQL = " INSERT INTO diagyang(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(pcma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If
        '*********************************************************************************************
        'diagnostico yin

        SQL = ""
        mac = "QI"
        orgaoc = "Intestino delgado"
        ' This mirrors the yang section with the comparison reversed. Because both tests are
        ' strict, an organ gets a row in diagyin or in diagyang, never in both.
        If 100 - Len(idme) <> 100 And Len(idme) > Len(idma) Then
            SQL &= " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(idme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(vbme) <> 100 And Len(vbme) > Len(vbma) Then
            SQL = " "
            orgaoc = "Vesícula biliar"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(vbme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(bme) <> 100 And Len(bme) > Len(bma) Then
            SQL = " "
            orgaoc = "Bexiga"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(bme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(cme) <> 100 And Len(cme) > Len(cma) Then
            SQL = " "
            orgaoc = "Coração"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(cme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(fme) <> 100 And Len(fme) > Len(fma) Then
            SQL = " "
            orgaoc = "Fígado"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(fme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(rme) <> 100 And Len(rme) > Len(rma) Then
            SQL = " "
            orgaoc = "Rim"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(rme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(igme) <> 100 And Len(igme) > Len(igma) Then
            SQL = " "
            orgaoc = "Intestino grosso"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(igme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(eme) <> 100 And Len(eme) > Len(ema) Then
            SQL = " "
            orgaoc = "Estômago"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(eme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(tame) <> 100 And Len(tame) > Len(tama) Then
            SQL = " "
            orgaoc = "Triplo aquecedor"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(tame) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(pppme) <> 100 And Len(pppme) > Len(pppma) Then
            SQL = " "
            orgaoc = "Pulmão"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(pppme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(bpme) <> 100 And Len(bpme) > Len(bpma) Then
            SQL = " "
            orgaoc = "Baço pâncreas"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(bpme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If 100 - Len(pcme) <> 100 And Len(pcme) > Len(pcma) Then
            SQL = " "
            orgaoc = "Pericárdio"
            SQL = " INSERT INTO diagyin(total, ma, orgao )        "
            SQL &= " VALUES ('" & 100 - Len(pcme) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If
        '*********************************************************************************************
        'diagnostico Todos

        oDB.Close()

        AbrirBanco()

        SQL = ""
        mac = "QI"
        de = 0.0
        orgaoc = "Intestino delgado"
        ' Here the longer string picks "yang" or "yin", and its length sets the total. For
        ' example, rma of length 12 and rme of length 40 give a "yin" row with total 60. On equal
        ' lengths the Else branch still computes a yin value, but the check below writes no row.
        If Len(idma) > Len(idme) Then
            mac = "yang"
            de = 100 - Len(idma)
        Else
            mac = "yin"
            de = 100 - Len(idme)
        End If
        If Len(idma) <> Len(idme) Then
            SQL &= " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(vbma) > Len(vbme) Then
            mac = "yang"
            de = 100 - Len(vbma)
        Else
            mac = "yin"
            de = 100 - Len(vbme)
        End If
        If Len(vbma) <> Len(vbme) Then
            SQL = " "
            orgaoc = "Vesícula biliar"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(bma) > Len(bme) Then
            mac = "yang"
            de = 100 - Len(bma)
        Else
            mac = "yin"
            de = 100 - Len(bme)
        End If
        If Len(bma) <> Len(bme) Then
            SQL = " "
            orgaoc = "Bexiga"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(cma) > Len(cme) Then
            mac = "yang"
            de = 100 - Len(cma)
        Else
            mac = "yin"
            de = 100 - Len(cme)
        End If
        If Len(cma) <> Len(cme) Then
            SQL = " "
            orgaoc = "Coração"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(fma) > Len(fme) Then
            mac = "yang"
            de = 100 - Len(fma)
        Else
            mac = "yin"
            de = 100 - Len(fme)
        End If
        If Len(fma) <> Len(fme) Then
            SQL = " "
            orgaoc = "Fígado"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(rma) > Len(rme) Then
            mac = "yang"
            de = 100 - Len(rma)
        Else
            mac = "yin"
            de = 100 - Len(rme)
        End If
        If Len(rma) <> Len(rme) Then
            SQL = " "
            orgaoc = "Rim"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(igma) > Len(igme) Then
            mac = "yang"
            de = 100 - Len(igma)
        Else
            mac = "yin"
            de = 100 - Len(igme)
        End If
        If Len(igma) <> Len(igme) Then
            SQL = " "
            orgaoc = "Intestino grosso"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(ema) > Len(eme) Then
            mac = "yang"
            de = 100 - Len(ema)
        Else
            mac = "yin"
            de = 100 - Len(eme)
        End If
        If Len(ema) <> Len(eme) Then
            SQL = " "
            orgaoc = "Estômago"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(tama) > Len(tame) Then
            mac = "yang"
            de = 100 - Len(tama)
        Else
            mac = "yin"
            de = 100 - Len(tame)
        End If
        If Len(tama) <> Len(tame) Then
            SQL = " "
            orgaoc = "Triplo aquecedor"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(pppma) > Len(pppme) Then
            mac = "yang"
            de = 100 - Len(pppma)
        Else
            mac = "yin"
            de = 100 - Len(pppme)
        End If
        If Len(pppma) <> Len(pppme) Then
            SQL = " "
            orgaoc = "Pulmão"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(bpma) > Len(bpme) Then
            mac = "yang"
            de = 100 - Len(bpma)
        Else
            mac = "yin"
            de = 100 - Len(bpme)
        End If
        If Len(bpma) <> Len(bpme) Then
            SQL = " "
            orgaoc = "Baço pâncreas"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        If Len(pcma) > Len(pcme) Then
            mac = "yang"
            de = 100 - Len(pcma)
        Else
            mac = "yin"
            de = 100 - Len(pcme)
        End If
        If Len(pcma) <> Len(pcme) Then
            SQL = " "
            orgaoc = "Pericárdio"
            SQL = " INSERT INTO todos(total, ma, orgao )        "
            SQL &= " VALUES ('" & de & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ExecutarComando(SQL)

        End If

        oDB.Close()
        NUMBRO()
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Resets only CheckBox1, RadioButton1 and TextBox1.
    ''' </summary>
    Public Sub Limpare()

        CheckBox1.CheckState = CheckState.Unchecked

        RadioButton1.Checked = False

        TextBox1.Text = ""

    End Sub

    ''' <summary>
    ''' Clears the controls found in ControlePai.Controls by their type. Controls of any other type
    ''' keep their values.
    ''' </summary>
    Public Sub LimparCampos(ByVal ControlePai As Form)

        Dim o As Control
        'Percorre os controles do formulario
        For Each o In ControlePai.Controls
            If TypeOf o Is TextBox Then 'Se for controle TextBox 
                DirectCast(o, TextBox).Text = String.Empty 'Exclui o conteúdo existente

            ElseIf TypeOf o Is CheckBox Then 'Se for controle CheckBox 
                ' RadioButton does not derive from CheckBox, so radio buttons are not reset by
                ' this branch.
                DirectCast(o, CheckBox).Checked = False 'Remove o checked 
            ElseIf TypeOf o Is ComboBox Then 'Se for controle ComboBox 
                DirectCast(o, ComboBox).Text = "" 'Remove o texto 
            ElseIf TypeOf o Is DataGrid Then 'Se for controle DataGrid 
                ' Only the DataGrid control matches here. A DataGridView is a different type and
                ' keeps its DataSource.
                DirectCast(o, DataGrid).DataSource = Nothing ' Limpa o DataSource

            ElseIf o.Controls.Count > 0 Then 'Para outros, verifica se o mesmo possui controles dentro dele 
            End If
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button3.Click

        ' Clicking a checked radio button does not uncheck it. This handler is what clears the
        ' answer of this group of five options.
        RadioButton8.Checked = False
        RadioButton9.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton13.Checked = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button5.Click

        ' Same reset for another group of five options.
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton7.Checked = False
        RadioButton12.Checked = False
        RadioButton3.Checked = False
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button15.Click


        ' Same reset for another group of five options.
        RadioButton23.Checked = False
        RadioButton24.Checked = False
        RadioButton29.Checked = False
        RadioButton30.Checked = False
        RadioButton28.Checked = False
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button14.Click

        ' Same reset for another group of five options.
        RadioButton21.Checked = False
        RadioButton22.Checked = False
        RadioButton26.Checked = False
        RadioButton27.Checked = False
        RadioButton25.Checked = False
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button13.Click
        ' Same reset for another group of five options.
        RadioButton19.Checked = False
        RadioButton20.Checked = False
        RadioButton17.Checked = False
        RadioButton18.Checked = False
        RadioButton16.Checked = False
    End Sub
End Class
