Imports System.Data.OleDb
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns how many items were removed from LB.
    ''' </summary>
    Public Function Eliminar(ByVal LB As System.Windows.Forms.ListView) As Integer
        ' conta counts removals from both passes, so the caller gets blanks plus duplicates as one
        ' number. With items "a", " ", "a", "b", " " the first pass removes the two blanks (conta
        ' 2) and the second removes the later "a" (conta 3), leaving "a", "b" in their original
        ' order.
        Dim conta As Integer
        conta = 0
        ' Blank items (a single space) are removed first, from the end down, so none is kept
        ' wherever it stands.
        For j As Integer = LB.Items.Count - 1 To 0 Step -1
            ' The test needs Text to be exactly one space. An empty Text or two spaces does not
            ' match here. Such items are left for the duplicate pass, where equal texts still
            ' collapse to one. ListViewItem.ToString wraps only the item's Text, so subitems never
            ' take part in either comparison.
            If LB.Items(j).Text = " " Then
                LB.Items.RemoveAt(j)
                conta = conta + 1
            End If
        Next
        ' With no items or a single item left no pass of this loop runs.
        For i As Integer = 0 To LB.Items.Count - 2
            ' Walking j downward means RemoveAt(j) only shifts items above j, so the indexes still
            ' to be visited keep pointing at the same items.
            For j As Integer = LB.Items.Count - 1 To i + 1 Step -1
                ' Items are compared by their ToString text. The later copy is removed and the
                ' first occurrence at i is kept.
                If LB.Items(i).ToString = LB.Items(j).ToString Then
                    ' The outer loop's upper bound is fixed when that loop starts, so after
                    ' removals i can run past the shrunken end. For example, "a", "a", "a" gives i
                    ' = 0 to 1. At i = 0 both later copies go and Count drops to 1. At i = 1 the
                    ' inner range from 0 down to 2 is empty, so LB.Items(i) is never read out of
                    ' range.
                    LB.Items.RemoveAt(j)
                    conta = conta + 1
                End If

            Next
        Next
        ' Zero means LB held no single-space item and no repeated text. A non-zero result does not
        ' say which pass removed which items.
        Return conta

    End Function
    Private Sub gravei()
        ' The connection is closed before AbrirBanco is called. Close on an OleDbConnection that
        ' is already closed does nothing, so this also holds when oDB is not open.
        oDB.Close()

        ' The DELETE command below is built on oDB, so AbrirBanco has to leave oDB open. An
        ' exception from ExecuteNonQuery lands in the Catch, but one raised by AbrirBanco itself
        ' is outside every Try in this method.
        AbrirBanco()

        Dim ss As String
        Dim orgaoc As String
        Dim de As Double
        Dim mac As String
        Dim SQL As String

        ' ss is a fixed literal, so the WHERE clause reads ma = 'QI'. Rows in diagyang with any
        ' other ma value survive the rebuild.
        ss = "QI"
        ' Each delete runs in its own Try. A failed delete is shown and ends the rebuild, so no
        ' inserts run on top of the rows it left.
        Try
            'diagnostico YANG
            Dim sqlApagar As String = "DELETE * FROM diagyang  " & _
                                "WHERE ma = '" & ss & "'"
            Dim cmd As New OleDbCommand(sqlApagar, oDB)
            cmd.ExecuteNonQuery()

        Catch exception As Exception
            ' The provider's error text is shown, and oDB is closed before leaving. An early exit
            ' therefore does not leave open the connection that AbrirBanco gave the failed
            ' command.
            MsgBox(exception.Message)
            oDB.Close()
            Exit Sub
        End Try

        ' Closing and reopening between deletes gives each DELETE a connection fresh from
        ' AbrirBanco, in the same state the first delete had.
        oDB.Close()

        AbrirBanco()

        Try
            ' diagyin uses the same ma = 'QI' filter as diagyang, so its rows under other ma
            ' values are kept.
            Dim sqlApagar As String = "DELETE * FROM diagyin  " & _
                                "WHERE ma = '" & ss & "'"


            Dim cmd As New OleDbCommand(sqlApagar, oDB)
            cmd.ExecuteNonQuery()

        Catch exception As Exception
            MsgBox(exception.Message)
            oDB.Close()
            Exit Sub
        End Try

        oDB.Close()

        AbrirBanco()

        Try
            Dim sqlApagar As String = "DELETE * FROM todos "

            Dim cmd As New OleDbCommand(sqlApagar, oDB)
            cmd.ExecuteNonQuery()

        Catch exception As Exception
            MsgBox(exception.Message)
            oDB.Close()
            ' Leaving here also skips the close and the NUMBRO call at the end of the method.
            Exit Sub
        End Try
        '*********************************************************************************************
        'diagnostico   YANG

        SQL = ""
        ' mac stays "QI" for every diagyang and diagyin row. That is the same key the deletes
        ' above remove, so running this again replaces those rows instead of adding to them.
        mac = "QI"
        ' orgaoc is set before the first If, while later organs set it inside theirs. SQL starts
        ' empty, so the &= below builds the whole Intestino delgado statement.
        orgaoc = "Intestino delgado"
        ' A yang row is written only when idma is strictly longer than idme. Equal lengths write
        ' nothing here and nothing in the yin section either. The total is 100 minus the length,
        ' so a longer string gives a lower total: idma of length 30 against idme of length 10
        ' stores '70' in diagyang.
        If 100 - Len(idma) <> 100 And Len(idma) > Len(idme) Then
            ' total goes in as a quoted literal, so the number reaches the database as text. idma
            ' of length 5 gives '95'. A length over 100 gives a negative total: length 120 gives
            ' '-20'.
            SQL &= " INSERT INTO diagyang(total, ma, orgao )        "
            ' The extra spaces inside these fragments only pad the SQL text and do not change the
            ' statement.
            SQL &= " VALUES ('" & 100 - Len(idma) & "',     "
            SQL &= "         '" & mac & "',   "
            SQL &= "         '" & orgaoc & "' )   "

            ' ExecutarComando receives one complete INSERT for this organ. Its outcome is not
            ' checked here before the next organ's block starts.
            ExecutarComando(SQL)

        End If

        ' The first test holds whenever vbma has any length, and the second test already requires
        ' that, so the row depends on vbma being longer than vbme. vbma of length 3 with an empty
        ' vbme gives total 97.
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

        ' Each block reads only its own pair. cma and cme are never compared with another organ's
        ' values, so the order of the blocks affects only the order of the INSERTs.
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

        ' rma of length 8 and rme of length 2 give a diagyang row with total 92 for Rim and no
        ' diagyin row.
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

        ' Names with accented letters such as Pulmão go into the SQL text unchanged, between
        ' single quotes.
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

        ' Pericárdio is the last yang organ. SQL is reset to empty at the start of the yin
        ' section, so nothing from this statement carries over.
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
        ' mac is reassigned to 'QI' so the diagyin rows carry the same key that the second delete
        ' removes.
        mac = "QI"
        orgaoc = "Intestino delgado"
        ' This mirrors the yang section with the comparison reversed. Because both tests are
        ' strict, an organ gets a row in diagyin or in diagyang, never in both.
        If 100 - Len(idme) <> 100 And Len(idme) > Len(idma) Then
            ' As in the yang section, the first organ appends to the empty SQL. idme of length 25
            ' with idma of length 4 writes '75' to diagyin.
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

        ' The organ names here match the yang section letter for letter. An organ therefore
        ' appears in at most one of diagyang and diagyin under exactly the same orgao text.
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

        ' Pericárdio closes the yin section. The next section resets SQL, mac, de and orgaoc
        ' before its first organ.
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
        ' de is a Double, and the concatenation below turns it into text. A whole number such as
        ' 60 appears as '60', with no decimal part.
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
        ' mac and de are computed before this check for every organ, but orgaoc is set only inside
        ' it. A skipped organ leaves orgaoc at the previous name, and no statement uses that name.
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

        ' CheckState.Unchecked clears a box left Indeterminate as well as one that is checked.
        CheckBox1.CheckState = CheckState.Unchecked

        ' Setting Checked to False does not check another button in RadioButton1's group. If
        ' RadioButton1 was the selected one, the group is left with no selection.
        RadioButton1.Checked = False

        TextBox1.Text = ""

    End Sub

    ''' <summary>
    ''' Clears the controls found in ControlePai.Controls by their type. Controls of any other type
    ''' keep their values.
    ''' </summary>
    Public Sub LimparCampos(ByVal ControlePai As Form)

        ' o is typed as Control, so each branch casts with DirectCast after its TypeOf test. The
        ' test has just matched that type, so the cast does not fail.
        Dim o As Control
        'Percorre os controles do formulario
        For Each o In ControlePai.Controls
            ' Only controls directly in ControlePai.Controls are visited. A control inside a
            ' GroupBox, Panel or TabControl is not visited: its container falls to the last
            ' ElseIf, which only tests for children, so the nested control keeps its value.
            If TypeOf o Is TextBox Then 'Se for controle TextBox 
                ' RichTextBox and MaskedTextBox derive from TextBoxBase, not TextBox. This test
                ' does not match them, and they keep their text.
                DirectCast(o, TextBox).Text = String.Empty 'Exclui o conteúdo existente

            ElseIf TypeOf o Is CheckBox Then 'Se for controle CheckBox 
                ' RadioButton does not derive from CheckBox, so radio buttons are not reset by
                ' this branch.
                DirectCast(o, CheckBox).Checked = False 'Remove o checked 
            ElseIf TypeOf o Is ComboBox Then 'Se for controle ComboBox 
                ' Only the shown text is emptied. The Items list of the ComboBox is left as it is.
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

    ''' <summary>
    ''' Button7 clears five more options. Only the option that was checked changes value, so only it
    ''' raises CheckedChanged.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button7.Click
        RadioButton34.Checked = False
        RadioButton35.Checked = False
        RadioButton32.Checked = False
        RadioButton33.Checked = False
        RadioButton31.Checked = False
    End Sub

    ''' <summary>
    ''' Another five options. As in the other handlers, the radio numbers are not in sequence within
    ''' the group, so each one is named explicitly.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button8.Click
        RadioButton36.Checked = False
        RadioButton37.Checked = False
        RadioButton41.Checked = False
        RadioButton42.Checked = False
        RadioButton40.Checked = False
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button9.Click
        RadioButton38.Checked = False
        RadioButton39.Checked = False
        RadioButton44.Checked = False
        RadioButton45.Checked = False
        RadioButton43.Checked = False
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button10.Click
        RadioButton49.Checked = False
        RadioButton50.Checked = False
        RadioButton47.Checked = False
        RadioButton48.Checked = False
        RadioButton46.Checked = False
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button11.Click
        RadioButton51.Checked = False
        RadioButton52.Checked = False
        RadioButton56.Checked = False
        RadioButton57.Checked = False
        RadioButton55.Checked = False
    End Sub

    ''' <summary>
    ''' This is the last of the five-option groups. The handlers after it each clear two options.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button12.Click
        RadioButton53.Checked = False
        RadioButton54.Checked = False
        RadioButton59.Checked = False
        RadioButton60.Checked = False
        RadioButton58.Checked = False
    End Sub

    ''' <summary>
    ''' From here on each button clears a pair of options. The pairs are not ordered by button
    ''' number, so a button's pair cannot be found from its own number.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button16.Click
        RadioButton61.Checked = False
        RadioButton63.Checked = False
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button17.Click
        RadioButton62.Checked = False
        RadioButton64.Checked = False
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button18.Click
        RadioButton65.Checked = False
        RadioButton66.Checked = False
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button19.Click
        RadioButton68.Checked = False
        RadioButton69.Checked = False
    End Sub

    ''' <summary>
    ''' Button20 to Button23 clear pairs counting down from 76/77 to 70/71 as the button number
    ''' rises.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button20.Click
        RadioButton76.Checked = False
        RadioButton77.Checked = False
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button21.Click
        RadioButton74.Checked = False
        RadioButton75.Checked = False
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button22.Click
        RadioButton72.Checked = False
        RadioButton73.Checked = False
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button23.Click
        RadioButton70.Checked = False
        RadioButton71.Checked = False
    End Sub

    ''' <summary>
    ''' Button24 to Button27 follow the same descending pattern, from 84/85 down to 78/79.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button24.Click
        RadioButton84.Checked = False
        RadioButton85.Checked = False
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button25.Click
        RadioButton82.Checked = False
        RadioButton83.Checked = False
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button26.Click
        RadioButton80.Checked = False
        RadioButton81.Checked = False
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button27.Click
        RadioButton78.Checked = False
        RadioButton79.Checked = False
    End Sub

    ''' <summary>
    ''' Button28 to Button39 continue descending, from 108/109 down to 86/87, two numbers per
    ''' button.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button28.Click
        RadioButton108.Checked = False
        RadioButton109.Checked = False
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button29.Click
        RadioButton106.Checked = False
        RadioButton107.Checked = False
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button30.Click
        RadioButton104.Checked = False
        RadioButton105.Checked = False
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button31.Click
        RadioButton102.Checked = False
        RadioButton103.Checked = False
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button32.Click
        RadioButton100.Checked = False
        RadioButton101.Checked = False
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button33.Click
        RadioButton98.Checked = False
        RadioButton99.Checked = False
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button34.Click
        RadioButton96.Checked = False
        RadioButton97.Checked = False
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button35.Click
        RadioButton94.Checked = False
        RadioButton95.Checked = False
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button36.Click
        RadioButton92.Checked = False
        RadioButton93.Checked = False
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button37.Click
        RadioButton90.Checked = False
        RadioButton91.Checked = False
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button38.Click
        RadioButton88.Checked = False
        RadioButton89.Checked = False
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button39.Click
        RadioButton86.Checked = False
        RadioButton87.Checked = False
    End Sub

    ''' <summary>
    ''' Button40 to Button48 clear pairs counting down from 168/169 to 152/153 as the button number
    ''' rises.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button40.Click
        RadioButton168.Checked = False
        RadioButton169.Checked = False
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button41.Click
        RadioButton166.Checked = False
        RadioButton167.Checked = False
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button42.Click
        RadioButton164.Checked = False
        RadioButton165.Checked = False
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button43.Click
        RadioButton162.Checked = False
        RadioButton163.Checked = False
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button44.Click
        RadioButton160.Checked = False
        RadioButton161.Checked = False
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button45.Click
        RadioButton158.Checked = False
        RadioButton159.Checked = False
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button46.Click
        RadioButton156.Checked = False
        RadioButton157.Checked = False
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button47.Click
        RadioButton154.Checked = False
        RadioButton155.Checked = False
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button48.Click
        RadioButton152.Checked = False
        RadioButton153.Checked = False
    End Sub

    ''' <summary>
    ''' Button49 to Button51 follow the same descending pattern, from 132/133 down to 128/129.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button49.Click
        RadioButton132.Checked = False
        RadioButton133.Checked = False
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button50.Click
        RadioButton130.Checked = False
        RadioButton131.Checked = False
    End Sub

    ''' <summary>
    ''' Button51 clears only RadioButton128 and RadioButton129. Every other option on the form keeps
    ''' its state.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button51.Click
        RadioButton128.Checked = False
        RadioButton129.Checked = False
    End Sub
End Class
