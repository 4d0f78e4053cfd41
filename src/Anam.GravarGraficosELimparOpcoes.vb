Partial Public Class Anam
    Inherits System.Windows.Forms.Form


    'ALGORITMO PARA ELIMINAR DIBRIDOS *****
    Public Function Eliminar(ByVal LB As ListView) As Integer
        ' Prunes the ListView in place and returns how many items it removed, blanks and
        ' duplicates together. Of each set of equal items, the one with the lowest index is kept.
        ' Example: items " ", "A", "B", "A" lose the blank (del 1) and then the later "A" (del 2),
        ' leaving "A", "B" and returning 2.
        Dim i As Integer
        Dim j As Integer
        Dim del As Integer
        i = 0
        del = 0
        ' Blank items (a single space) are removed first, from the end down, so none is kept
        ' wherever it stands.
        For j = LB.Items.Count - 1 To 0 Step -1
            ' Only text that is exactly one space counts as blank; an empty item or one with two
            ' spaces stays in the list.
            If LB.Items.Item(j).Text = " " Then
                LB.Items.RemoveAt(j)
                del = del + 1
            End If
        Next j
        ' The bound Count - 2 is fixed when the loop starts, so after removals i can pass the last
        ' index. The inner range Count - 1 down to i + 1 is then empty, so Item(i) is never read.
        For i = 0 To LB.Items.Count - 2 Step 1
            ' Going from the end down means RemoveAt(j) only shifts items after j, so the indexes
            ' still to be visited, and i itself, stay valid.
            For j = LB.Items.Count - 1 To i + 1 Step -1 'Começa com o maior valor (LB.Items.Count - 1 ) e diminui até que i + 1 e alcançado
                ' Items are compared here by ToString, while the blank check above uses Text, so a
                ' match depends on what each item's ToString reports.
                If LB.Items.Item(i).ToString = LB.Items.Item(j).ToString Then
                    LB.Items.RemoveAt(j)
                    del = del + 1
                End If
            Next j
        Next i

        Return del
    End Function


    ''' <summary>
    ''' Closing and reopening oDB first means the deletes start on a connection freshly opened by
    ''' AbrirBanco, whatever state an earlier caller left it in.
    ''' </summary>
    Private Sub gravei()
        oDB.Close()
        AbrirBanco()

        ' ma only filters the two deletes. The yang and yin inserts write mad, also "QI", so the
        ' rows written here are the ones the next run removes.
        Dim ma As String : ma = "QI"
        Dim vaziomaxi As String
        Dim vazio As Double
        Dim mad As String
        Dim org As String


        '******LIMPANDO CAMPOS DE GRAFICOS ********
        Try
            ' Each delete has its own Try. A failed delete is shown and ends the rebuild, so neither
            ' the other deletes nor the inserts run.
            Dim cmd As OleDb.OleDbCommand
            ' Only rows with ma = 'QI' leave diagyang, so rows carrying any other ma value survive
            ' the rebuild.
            Dim S1 = "DELETE * FROM diagyang  WHERE ma = '" & ma & "'"
            cmd = New OleDb.OleDbCommand(S1, oDB)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            oDB.Close()
            Exit Sub
        End Try

        oDB.Close()
        ' Each stage gets a newly reopened connection. The failure branches close it themselves
        ' before leaving.
        AbrirBanco()

        Try
            Dim cmd As OleDb.OleDbCommand
            Dim S1 = "DELETE * FROM diagyin  WHERE ma = '" & ma & "'"
            cmd = New OleDb.OleDbCommand(S1, oDB)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            oDB.Close()
            Exit Sub
        End Try

        oDB.Close()
        AbrirBanco()


        Try
            Dim cmd As OleDb.OleDbCommand
            Dim S1 = "DELETE * FROM todos "
            cmd = New OleDb.OleDbCommand(S1, oDB)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            oDB.Close()
            Exit Sub
        End Try
        '******FIM LIMPANDO CAMPOS DE GRAFICOS ********


        '****GRAFICO YANG*****
        vaziomaxi = ""
        ' mad stays "QI" for every yang and yin row, while org is set per organ before each
        ' insert.
        mad = "QI"
        org = "Intestino delgado"
        ' The first test only requires idma to have a nonzero length; the second requires it to be
        ' longer than idme. On a tie, or when idme is longer, no yang row is written. Example:
        ' lengths 30 and 10 give a total of 70, sent as the quoted text '70'.
        If 100 - Len(idma) <> 100 And Len(idma) > Len(idme) Then
            vaziomaxi &= " INSERT INTO diagyang(total, ma, orgao )        "
            ' The total is put straight into the SQL text inside quotes. Nothing caps the length
            ' at 100, so a field longer than 100 characters gives a negative total, e.g. length
            ' 120 gives -20.
            vaziomaxi &= " VALUES ('" & 100 - Len(idma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ' Each finished INSERT is handed to ExecutarComando inside its If, so an organ that
            ' fails the test sends nothing.
            ExecutarComando(vaziomaxi)
        End If


        If 100 - Len(vbma) <> 100 And Len(vbma) > Len(vbme) Then
            vaziomaxi = " "
            org = "Vesícula biliar"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(vbma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(bma) <> 100 And Len(bma) > Len(bme) Then
            vaziomaxi = " "
            org = "Bexiga"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(bma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(cma) <> 100 And Len(cma) > Len(cme) Then
            vaziomaxi = " "
            org = "Coração"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(cma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(fma) <> 100 And Len(fma) > Len(fme) Then
            vaziomaxi = " "
            org = "Fígado"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(fma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(rma) <> 100 And Len(rma) > Len(rme) Then
            vaziomaxi = " "
            org = "Rim"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(rma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(igma) <> 100 And Len(igma) > Len(igme) Then
            vaziomaxi = " "
            org = "Intestino grosso"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(igma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(ema) <> 100 And Len(ema) > Len(eme) Then
            vaziomaxi = " "
            org = "Estômago"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(ema) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(tama) <> 100 And Len(tama) > Len(tame) Then
            vaziomaxi = " "
            org = "Triplo aquecedor"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(tama) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(pppma) <> 100 And Len(pppma) > Len(pppme) Then
            vaziomaxi = " "
            org = "Pulmão"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(pppma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(bpma) <> 100 And Len(bpma) > Len(bpme) Then
            vaziomaxi = " "
            org = "Baço pâncreas"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(bpma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(pcma) <> 100 And Len(pcma) > Len(pcme) Then
            vaziomaxi = " "
            org = "Pericárdio"
            vaziomaxi = " INSERT INTO diagyang(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(pcma) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If
        '****FIM DO GRAFICO YANG*****


        '****GRAFICO YIN*****
        vaziomaxi = ""
        mad = "QI"
        org = "Intestino delgado"
        ' Mirror of the yang test with the roles swapped: a diagyin row is written only when the
        ' me field is non-empty and strictly longer. For any organ, at most one of diagyang and
        ' diagyin gets a row, and neither does on equal lengths. Example: idma length 10 and idme
        ' length 25 give a total of 75.
        If 100 - Len(idme) <> 100 And Len(idme) > Len(idma) Then
            vaziomaxi &= " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(idme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(vbme) <> 100 And Len(vbme) > Len(vbma) Then
            vaziomaxi = " "
            org = "Vesícula biliar"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(vbme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(bme) <> 100 And Len(bme) > Len(bma) Then
            vaziomaxi = " "
            org = "Bexiga"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(bme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(cme) <> 100 And Len(cme) > Len(cma) Then
            vaziomaxi = " "
            org = "Coração"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(cme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(fme) <> 100 And Len(fme) > Len(fma) Then
            vaziomaxi = " "
            org = "Fígado"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(fme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(rme) <> 100 And Len(rme) > Len(rma) Then
            vaziomaxi = " "
            org = "Rim"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(rme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(igme) <> 100 And Len(igme) > Len(igma) Then
            vaziomaxi = " "
            org = "Intestino grosso"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(igme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(eme) <> 100 And Len(eme) > Len(ema) Then
            vaziomaxi = " "
            org = "Estômago"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(eme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(tame) <> 100 And Len(tame) > Len(tama) Then
            vaziomaxi = " "
            org = "Triplo aquecedor"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(tame) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If


        If 100 - Len(pppme) <> 100 And Len(pppme) > Len(pppma) Then
            vaziomaxi = " "
            org = "Pulmão"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(pppme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If 100 - Len(bpme) <> 100 And Len(bpme) > Len(bpma) Then
            vaziomaxi = " "
            org = "Baço pâncreas"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(bpme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        ' Pericárdio is the last yin pair. The connection is not reopened between the yang and yin
        ' inserts; both run on the one opened after the last delete.
        If 100 - Len(pcme) <> 100 And Len(pcme) > Len(pcma) Then
            vaziomaxi = " "
            org = "Pericárdio"
            vaziomaxi = " INSERT INTO diagyin(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & 100 - Len(pcme) & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If
        '****FIM DO GRAFICO YIN*****

        oDB.Close()
        AbrirBanco()
        'TODOS GRAFICOS   ****************************************************
        '************************************************************************
        vaziomaxi = ""
        mad = "QI"
        vazio = 0
        org = "Intestino delgado"
        ' The side is chosen before checking whether the lengths differ. On equal lengths the Else
        ' picks yin, but the following If then skips the insert. Example: idma length 40 and idme
        ' length 15 give yang and 60; an empty idma with idme length 20 gives yin and 80.
        If Len(idma) > Len(idme) Then
            mad = "yang"
            vazio = 100 - Len(idma)
        Else
            mad = "yin"
            vazio = 100 - Len(idme)
        End If
        If Len(idma) <> Len(idme) Then
            vaziomaxi &= " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        ' Same choice for the Vesícula biliar pair and each later organ. org is set only inside
        ' the following If, so it changes only when a row is written.
        If Len(vbma) > Len(vbme) Then
            mad = "yang"
            vazio = 100 - Len(vbma)
        Else
            mad = "yin"
            vazio = 100 - Len(vbme)
        End If

        If Len(vbma) <> Len(vbme) Then
            vaziomaxi = " "
            org = "Vesícula biliar"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(bma) > Len(bme) Then
            mad = "yang"
            vazio = 100 - Len(bma)
        Else
            mad = "yin"
            vazio = 100 - Len(bme)
        End If

        If Len(bma) <> Len(bme) Then
            vaziomaxi = " "
            org = "Bexiga"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(cma) > Len(cme) Then
            mad = "yang"
            vazio = 100 - Len(cma)
        Else
            mad = "yin"
            vazio = 100 - Len(cme)
        End If

        If Len(cma) <> Len(cme) Then
            vaziomaxi = " "
            org = "Coração"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(fma) > Len(fme) Then
            mad = "yang"
            vazio = 100 - Len(fma)
        Else
            mad = "yin"
            vazio = 100 - Len(fme)
        End If

        If Len(fma) <> Len(fme) Then
            vaziomaxi = " "
            org = "Fígado"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(rma) > Len(rme) Then
            mad = "yang"
            vazio = 100 - Len(rma)
        Else
            mad = "yin"
            vazio = 100 - Len(rme)
        End If

        If Len(rma) <> Len(rme) Then
            vaziomaxi = " "
            org = "Rim"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(igma) > Len(igme) Then
            mad = "yang"
            vazio = 100 - Len(igma)
        Else
            mad = "yin"
            vazio = 100 - Len(igme)
        End If

        If Len(igma) <> Len(igme) Then
            vaziomaxi = " "
            org = "Intestino grosso"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(ema) > Len(eme) Then
            mad = "yang"
            vazio = 100 - Len(ema)
        Else
            mad = "yin"
            vazio = 100 - Len(eme)
        End If

        If Len(ema) <> Len(eme) Then
            vaziomaxi = " "
            org = "Estômago"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(tama) > Len(tame) Then
            mad = "yang"
            vazio = 100 - Len(tama)
        Else
            mad = "yin"
            vazio = 100 - Len(tame)
        End If

        If Len(tama) <> Len(tame) Then
            vaziomaxi = " "
            org = "Triplo aquecedor"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If


        If Len(pppma) > Len(pppme) Then
            mad = "yang"
            vazio = 100 - Len(pppma)
        Else
            mad = "yin"
            vazio = 100 - Len(pppme)
        End If

        If Len(pppma) <> Len(pppme) Then
            vaziomaxi = " "
            org = "Pulmão"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(bpma) > Len(bpme) Then
            mad = "yang"
            vazio = 100 - Len(bpma)
        Else
            mad = "yin"
            vazio = 100 - Len(bpme)
        End If

        If Len(bpma) <> Len(bpme) Then
            vaziomaxi = " "
            org = "Baço pâncreas"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        If Len(pcma) > Len(pcme) Then
            mad = "yang"
            vazio = 100 - Len(pcma)
        Else
            mad = "yin"
            vazio = 100 - Len(pcme)
        End If

        If Len(pcma) <> Len(pcme) Then
            vaziomaxi = " "
            org = "Pericárdio"
            vaziomaxi = " INSERT INTO todos(total, ma, orgao )        "
            vaziomaxi &= " VALUES ('" & vazio & "',     "
            vaziomaxi &= "         '" & mad & "',   "
            vaziomaxi &= "         '" & org & "' )   "
            ExecutarComando(vaziomaxi)
        End If

        ' Reached only when all three deletes succeeded, since a failed delete leaves the method
        ' early. NUMBRO therefore runs after the rebuilt rows are in place and the connection is
        ' closed.
        oDB.Close()

        NUMBRO()


    End Sub


    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Resets only these three controls; LimparCampos is the form-wide reset.
    ''' </summary>
    Sub Limpare()
        CheckBox1.CheckState = CheckState.Unchecked
        RadioButton1.Checked = False
        TextBox1.Text = ""
    End Sub


    ''' <summary>
    ''' Type checks run in the order TextBox, CheckBox, ComboBox, DataGrid. RadioButtons and any
    ''' other control type keep their state. A DataGridView is not a DataGrid, so it keeps its data
    ''' source.
    ''' </summary>
    Public Sub LimparCampos(ByVal ControlePai As Form)
        Dim Ctrl As Control
        ' Only the direct children of ControlePai are visited. The branch for controls with
        ' children is empty, so fields inside panels, group boxes or tab pages keep their values.
        For Each Ctrl In ControlePai.Controls
            If TypeOf Ctrl Is TextBox Then
                CType(Ctrl, TextBox).Text = String.Empty
            ElseIf TypeOf Ctrl Is CheckBox Then
                CType(Ctrl, CheckBox).Checked = False
            ElseIf TypeOf Ctrl Is ComboBox Then
                CType(Ctrl, ComboBox).Text = ""
            ElseIf TypeOf Ctrl Is DataGrid Then
                CType(Ctrl, DataGrid).DataSource = Nothing
            ElseIf Ctrl.Controls.Count > 0 Then
            End If
        Next Ctrl
    End Sub

    ''' <summary>
    ''' Unchecks one set of five radio buttons so none is selected. The user cannot reach that state
    ''' by clicking, because clicking a checked RadioButton leaves it checked.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RadioButton8.Checked = False
        RadioButton9.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton13.Checked = False
    End Sub

    ''' <summary>
    ''' Same reset for another set of five. The button numbers are not consecutive, so check this
    ''' list when regrouping buttons on the form.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton7.Checked = False
        RadioButton12.Checked = False
        RadioButton3.Checked = False
    End Sub

    ''' <summary>
    ''' Same reset for the set RadioButton23, 24, 28, 29 and 30.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RadioButton23.Checked = False
        RadioButton24.Checked = False
        RadioButton29.Checked = False
        RadioButton30.Checked = False
        RadioButton28.Checked = False

    End Sub

    ''' <summary>
    ''' Same reset for the set RadioButton21, 22, 25, 26 and 27.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RadioButton21.Checked = False
        RadioButton22.Checked = False
        RadioButton26.Checked = False
        RadioButton27.Checked = False
        RadioButton25.Checked = False

    End Sub

    ''' <summary>
    ''' Same reset for the set RadioButton16 to 20. Together the five handlers cover RadioButton3
    ''' and RadioButton7 to 30, but not RadioButton1, which Limpare clears.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RadioButton19.Checked = False
        RadioButton20.Checked = False
        RadioButton17.Checked = False
        RadioButton18.Checked = False
        RadioButton16.Checked = False

    End Sub

End Class
