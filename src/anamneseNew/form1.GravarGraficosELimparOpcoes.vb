Imports System.Data.OleDb
Imports System.Data.Odbc
Imports ComponentFactory.Krypton.Toolkit
Imports System.Runtime.InteropServices
Namespace anamneseNew
Partial Public Class form1
    Inherits KryptonForm
    'esse módulo retira os valores repetidos
    Public Function Eliminar(ByVal LB As System.Windows.Forms.ListView) As Integer
        ' Removes blank items and repeated items from the list and returns how many removals were
        ' made. An empty list, or one with a single item that is not blank, is left as is and
        ' gives 0. Items are compared by the text their ToString returns.
        Dim a, count, d As Integer
        ' Blank items (a single space) are removed first, from the end down, so none is kept
        ' wherever it stands.
        For d = LB.Items.Count - 1 To 0 Step -1
            ' Only a text of exactly one space counts as blank here. An empty text, or two spaces,
            ' is kept by this pass and then handled like any other value by the repeat pass below.
            If LB.Items(d).Text = " " Then
                LB.Items.RemoveAt(d) 'exclui o item cujo valor é um espaço em branco
                ' count grows by one for each blank removed, so blanks and repeats add up into the
                ' same returned total.
                count += 1
            End If
        Next d
        ' The upper bound is computed once, before the loop starts, so a can run past the end of
        ' the shrinking list. When it does, the inner loop's start Count - 1 is below a + 1, so
        ' that loop does not run and Items(a) is never read out of range. For example, three equal
        ' items give a bound of 1: a = 0 removes two items, leaving one, and a = 1 does nothing.
        For a = 0 To LB.Items.Count - 2
            ' The inner loop runs from the end down to a + 1, so RemoveAt(d) only shifts items
            ' that were already visited, and every later copy of item a is removed.
            For d = LB.Items.Count - 1 To a + 1 Step -1
                ' ListViewItem.ToString includes the item's Text, so items with equal Text compare
                ' equal here and subitems play no part. For example, with items A, B, A, A and a =
                ' 0, the items at d = 3 and d = 2 are removed and B stays. The list becomes A, B
                ' and 2 is added to count.
                If LB.Items(a).ToString = LB.Items(d).ToString Then
                    LB.Items.RemoveAt(d) 'exclui o item cujo valor é igual ao já existente
                    count += 1
                End If
            Next d
        Next a
        ' The result is the number of RemoveAt calls made.
        Eliminar = count
    End Function

    Private Sub gravei()
        ' oDB is closed and AbrirBanco is called before the first command is built on oDB. The
        ' same pair of calls comes before each later phase.
        oDB.Close()
        AbrirBanco()
        Dim ma As String = "QI"
        Dim total As String
        Dim ini As Double
        Dim sql As String
        Dim sl As String
        Dim org As String

        Try

            ' A failed delete is shown and ends the rebuild, so no inserts sit beside rows left from
            ' an earlier run.
            Dim sq As Object = "DELETE * FROM diagyang  WHERE ma = '" & ma & "'"
            Dim cmd As New OleDbCommand(sq, oDB)
            ' The row count that ExecuteNonQuery returns is not used, so an already empty table is
            ' not treated as an error.
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' After the message, Exit Sub ends the method, so no insert runs and NUMBRO is not
            ' called.
            MsgBox(ex.Message)
            ' oDB is closed before leaving, as it is at the end of the normal path.
            oDB.Close()
            Exit Sub
        End Try
        oDB.Close()
        AbrirBanco()
        'deleta os registro de diag
        Try
            ' Only rows whose ma is 'QI' are removed from diagyin, the same filter used for
            ' diagyang. Rows with any other ma value stay in both tables.
            Dim sq As Object = "DELETE * FROM diagyin  WHERE ma = '" & ma & "'"
            Dim cmd As New OleDbCommand(sq, oDB)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            oDB.Close()
            Exit Sub
        End Try
        oDB.Close()
        AbrirBanco()
        Try
            Dim sq As Object = "DELETE * FROM todos "
            Dim cmd As New OleDbCommand(sq, oDB)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            oDB.Close()
            Exit Sub
        End Try
        ' sql, ma and org are reset before the yang section, so the first block builds its command
        ' from an empty string.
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
            ' 100 - Len(idma) is an Integer that & turns into text inside the quotes, so a
            ' 3-character idma is sent as '97'.
            sql += " VALUES ('" & 100 - Len(idma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            ' ExecutarComando receives the finished command text, and this method does not look at
            ' any outcome from it.
            Call ExecutarComando(sql)
        End If
        ' The Vesícula biliar pair follows the same rule. For example, a 10-character vbma with a
        ' 4-character vbme gives total '90', and equal lengths give no row.
        If (100 - Len(vbma)) <> 100 And Len(vbma) > Len(vbme) Then
            sql = " "
            ' org changes only inside a block that writes a row, so after the yang section it
            ' holds the last organ written. That is why it is set again before the yin section.
            org = "Vesícula biliar"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(vbma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' An empty bma never writes a yang row, even when bme is also empty.
        If (100 - Len(bma)) <> 100 And Len(bma) > Len(bme) Then
            sql = " "
            org = "Bexiga"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(bma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' For example, a 3-character cma with an empty cme gives a Coração row with total '97'.
        If (100 - Len(cma)) <> 100 And Len(cma) > Len(cme) Then
            sql = " "
            org = "Coração"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(cma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' If fma is empty and fme is not, this block writes nothing and the Fígado row appears
        ' only in diagyin below.
        If (100 - Len(fma)) <> 100 And Len(fma) > Len(fme) Then
            sql = " "
            org = "Fígado"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(fma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' When rma and rme both have 5 characters, no row is written here or in diagyin, even
        ' though both texts are filled.
        If (100 - Len(rma)) <> 100 And Len(rma) > Len(rme) Then
            sql = " "
            org = "Rim"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(rma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' A 25-character igma beside a 25-character igme is a tie, so Intestino grosso is left out
        ' of both tables.
        If (100 - Len(igma)) <> 100 And Len(igma) > Len(igme) Then
            sql = " "
            org = "Intestino grosso"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(igma) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' A 1-character ema over an empty eme gives '99', the largest total these blocks can
        ' write.
        If (100 - Len(ema)) <> 100 And Len(ema) > Len(eme) Then
            sql = " "
            org = "Estômago"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(ema) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' The field prefix ties each pair to its organ text in org, so tama and tame belong to
        ' Triplo aquecedor.
        If (100 - Len(tama)) <> 100 And Len(tama) > Len(tame) Then
            sql = " "
            org = "Triplo aquecedor"
            sql = " INSERT INTO diagyang(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(tama) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' Pulmão uses the pppma and pppme pair. Changing the organ list means changing the field
        ' names, the org text and both tests together, in all three sections.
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
        ' ma stays 'QI' for the yin section too, so yin rows carry the same ma value as yang rows
        ' and only the table tells them apart.
        sql = ""
        ma = "QI"
        org = "Intestino delgado"
        ' This mirrors the yang section with the strict test reversed, so an organ gets at most
        ' one of the two rows. Equal lengths, including both empty, give neither.
        If (100 - Len(idme)) <> 100 And Len(idme) > Len(idma) Then
            ' Like the first yang block, this appends to the just-cleared sql, so the command
            ' still holds one INSERT.
            sql += " INSERT INTO diagyin(total, ma, orgao )        "
            ' total is sent as a quoted text literal, the same as in the yang rows.
            sql += " VALUES ('" & 100 - Len(idme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' For example, a 15-character vbme with a 5-character vbma gives a diagyin row for
        ' Vesícula biliar with total '85'.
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
        ' An empty cme writes nothing here, whatever cma holds, so that organ can appear only in
        ' diagyang.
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
        ' Ties between rme and rma are skipped in both sections, so an organ can be missing from
        ' both tables.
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
        ' For example, a 60-character bpme with a 59-character bpma gives a Baço pâncreas row with
        ' total '40', although the lengths differ by only one.
        If (100 - Len(bpme)) <> 100 And Len(bpme) > Len(bpma) Then
            sql = " "
            org = "Baço pâncreas"
            sql = " INSERT INTO diagyin(total, ma, orgao )        "
            sql += " VALUES ('" & 100 - Len(bpme) & "',     "
            sql += "         '" & ma & "',   "
            sql += "         '" & org & "' )   "
            Call ExecutarComando(sql)
        End If
        ' After this last block, each of the two tables holds at most one row per organ from this
        ' run.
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
        ' ini is cleared only here. Each organ below assigns it again in both branches before it
        ' is used.
        ini = 0
        org = "Intestino delgado"
        ' For example, a 40-character idma with a 10-character idme gives ma 'yang' and ini 60.
        ' Swapping the two texts gives 'yin' and 60.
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
            ' ini is a Double, and & writes a whole number without a decimal part, for example
            ' '60', which matches the text of the other two tables.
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
        ' For example, an empty vbma with a 7-character vbme gives a 'yin' row with total 93. The
        ' same pair wrote a diagyin row above.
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
        ' No separate non-empty check is needed here, because a strict difference in length
        ' already means the longer text has at least one character.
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
        ' When tama is the longer, ma is 'yang' and ini is 100 - Len(tama). Otherwise the Else
        ' values are used, and they reach a row only when tame is the longer.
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
        ' This is the last organ. Afterwards ma holds 'yang' or 'yin' and org holds the last
        ' written organ, and neither is read again before NUMBRO.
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
        ' Setting RadioButton1 to False does not check any other button in its group.
        RadioButton1.Checked = False
        TextBox1.Text = ""
    End Sub

    ''' <summary>
    ''' ControlePai is typed Form, so a panel or group box cannot be passed in to clear its own
    ''' children.
    ''' </summary>
    Public Sub LimparCampos(ByVal ControlePai As Form)
        Dim controleFilho As Control
        ' Only the direct children of ControlePai are visited. Controls inside panels or group
        ' boxes keep their values, because the branch for controls with children does nothing. A
        ' direct child of any other type is left unchanged.
        For Each controleFilho In ControlePai.Controls
            ' The ElseIf chain stops at the first match, so each control is reset at most once.
            ' TypeOf also matches classes that inherit from TextBox.
            If TypeOf controleFilho Is TextBox Then
                DirectCast(controleFilho, TextBox).Text = String.Empty
            ElseIf TypeOf controleFilho Is CheckBox Then
                ' RadioButton does not inherit from CheckBox, so radio buttons on the form are not
                ' reset here.
                DirectCast(controleFilho, CheckBox).Checked = False
            ElseIf TypeOf controleFilho Is ComboBox Then
                ' Only the shown text is cleared. The ComboBox keeps its Items.
                DirectCast(controleFilho, ComboBox).Text = ""
            ElseIf TypeOf controleFilho Is DataGrid Then
                ' The grid is unbound by setting DataSource to Nothing. Its rows are not cleared
                ' one by one.
                DirectCast(controleFilho, DataGrid).DataSource = Nothing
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

        ' The blank line separates RadioButton8 and 9 from RadioButton14, 15 and 13, but one click
        ' clears all five.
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

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Each assignment that changes a value raises that button's CheckedChanged event, so any
        ' handler on these buttons runs during the clear.
        RadioButton34.Checked = False
        RadioButton35.Checked = False
        RadioButton32.Checked = False
        RadioButton33.Checked = False
        RadioButton31.Checked = False
    End Sub

    ''' <summary>
    ''' The radio button numbers in a group are not in sequence, so match each group to its button
    ''' by the code rather than by the numbering.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        RadioButton36.Checked = False
        RadioButton37.Checked = False
        RadioButton41.Checked = False
        RadioButton42.Checked = False
        RadioButton40.Checked = False
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        RadioButton38.Checked = False
        RadioButton39.Checked = False
        RadioButton44.Checked = False
        RadioButton45.Checked = False
        RadioButton43.Checked = False
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        RadioButton49.Checked = False
        RadioButton50.Checked = False
        RadioButton47.Checked = False
        RadioButton48.Checked = False
        RadioButton46.Checked = False
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        RadioButton51.Checked = False
        RadioButton52.Checked = False
        RadioButton56.Checked = False
        RadioButton57.Checked = False
        RadioButton55.Checked = False
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        RadioButton53.Checked = False
        RadioButton54.Checked = False
        RadioButton59.Checked = False
        RadioButton60.Checked = False
        RadioButton58.Checked = False
    End Sub

    ''' <summary>
    ''' From here each button clears two radio buttons. Button16 and Button17 take 61 with 63 and 62
    ''' with 64, so their pairs interleave rather than being neighbouring numbers.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        RadioButton61.Checked = False
        RadioButton63.Checked = False
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        RadioButton62.Checked = False
        RadioButton64.Checked = False
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        RadioButton65.Checked = False
        RadioButton66.Checked = False
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        RadioButton68.Checked = False
        RadioButton69.Checked = False
    End Sub

    ''' <summary>
    ''' From Button20 on, rising button numbers clear falling radio button numbers: 76 and 77, then
    ''' 74 and 75, down to 70 and 71 at Button23.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        RadioButton76.Checked = False
        RadioButton77.Checked = False
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        RadioButton74.Checked = False
        RadioButton75.Checked = False
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        RadioButton72.Checked = False
        RadioButton73.Checked = False
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        RadioButton70.Checked = False
        RadioButton71.Checked = False
    End Sub

    ''' <summary>
    ''' Button24 to Button27 follow the same falling order, from 84 and 85 down to 78 and 79.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        RadioButton84.Checked = False
        RadioButton85.Checked = False
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        RadioButton82.Checked = False
        RadioButton83.Checked = False
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        RadioButton80.Checked = False
        RadioButton81.Checked = False
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        RadioButton78.Checked = False
        RadioButton79.Checked = False
    End Sub

    ''' <summary>
    ''' Button28 to Button39 run down from 108 and 109 to 86 and 87.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        RadioButton108.Checked = False
        RadioButton109.Checked = False
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        RadioButton106.Checked = False
        RadioButton107.Checked = False
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        RadioButton104.Checked = False
        RadioButton105.Checked = False
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        RadioButton102.Checked = False
        RadioButton103.Checked = False
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        RadioButton100.Checked = False
        RadioButton101.Checked = False
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        RadioButton98.Checked = False
        RadioButton99.Checked = False
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        RadioButton96.Checked = False
        RadioButton97.Checked = False
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        RadioButton94.Checked = False
        RadioButton95.Checked = False
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        RadioButton92.Checked = False
        RadioButton93.Checked = False
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        RadioButton90.Checked = False
        RadioButton91.Checked = False
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        RadioButton88.Checked = False
        RadioButton89.Checked = False
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        RadioButton86.Checked = False
        RadioButton87.Checked = False
    End Sub

    ''' <summary>
    ''' Button40 to Button48 run down from 168 and 169 to 152 and 153.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        RadioButton168.Checked = False
        RadioButton169.Checked = False
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        RadioButton166.Checked = False
        RadioButton167.Checked = False
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        RadioButton164.Checked = False
        RadioButton165.Checked = False
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        RadioButton162.Checked = False
        RadioButton163.Checked = False
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        RadioButton160.Checked = False
        RadioButton161.Checked = False
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        RadioButton158.Checked = False
        RadioButton159.Checked = False
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        RadioButton156.Checked = False
        RadioButton157.Checked = False
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        RadioButton154.Checked = False
        RadioButton155.Checked = False
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        RadioButton152.Checked = False
        RadioButton153.Checked = False
    End Sub

    ''' <summary>
    ''' Button49 to Button51 run down from 132 and 133 to 128 and 129.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        RadioButton132.Checked = False
        RadioButton133.Checked = False
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        RadioButton130.Checked = False
        RadioButton131.Checked = False
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' If neither button in the pair was checked, nothing changes and no CheckedChanged event
        ' is raised.
        RadioButton128.Checked = False
        RadioButton129.Checked = False
    End Sub
End Class
End Namespace
