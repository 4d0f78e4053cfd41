Imports System.Data.OleDb
Imports CloudiToolkit
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.DateAndTime
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

#Region "SUBS -----------------------------------------------------------------"
    ''' <summary>
    ''' Builds the whole assessment from the database. It writes the yang and yin diagnosis texts
    ''' and goals, then fills tratamento with points, the three quiropra lists with vertebrae, and
    ''' finally trims tratamento. The step order matters: later blocks read orgaotodos,
    ''' orgaotodosnumero and lis as the earlier blocks left them.
    ''' </summary>
    Private Sub calculei()
        oDB.Close()
        AbrirBanco()
        Dim varrx As Integer = 0
        Dim quanti As String
        Dim comando As String
        Dim orgaotod(40) As String
        Dim numerot(40) As String
        Dim jusdia() As String
        Dim qtd As Double
        Dim variavel As String

        Dim orquenao As String

        Dim diaganoconub(30) As String
        Dim diagane(30) As String
        Dim orgao() As String

        Dim total As Double
        Dim j, k, zero, acho, ordem As Integer
        Dim oi As String
        Dim soma As Double, x, c, z As Integer
        Dim w As Integer
        Dim pai As String
        Dim numero As String
        Dim vlista As ListViewItem
        Dim px As String
        Dim chamados() As String
        Dim ME3 As String
        Dim quiro() As String
        Dim quir As Double
        Dim medi As ListViewItem
        Dim vquiro As String
        Dim direc(20) As String
        Dim a(20) As Double
        Dim controle As Integer
        Dim top As Double

        top = 0
        c = 0
        z = 0
        soma = 0
        ' dididi, mamada and mamada2 are not declared in this method. They are cleared here so
        ' that diagnosis text from a previous run cannot reach DIAG or DIAG2 when a query below
        ' fails.
        dididi = ""
        mamada = ""
        mamada2 = ""

        Dim dimi As Integer
        Dim timi As String
        Dim simi(13) As String
        Dim nimi As Double
        Dim intimi As String
        Dim botimi As Double

        Dim distimi As Double
        Dim cei As Double
        Dim p As Integer
        Dim chauchau(24) As String
        Dim aninhado As Integer
        Dim vmedicament As String
        Dim pokete(20) As String
        Dim ALTA As String
        Dim quantini As Integer
        Dim matinho As String
        Dim matinha2 As String
        Dim ceu As String
        Dim aiai2(11) As String
        Dim nini As String
        Dim cas As String
        Dim umba As String
        Dim ambre As String
        Dim mou As Integer

        total = 0

        k = 0
        zero = 0
        total = 0

        For zero = 0 To 24
            orgaotodos(zero) = ""
            orgaotodosnumero(zero) = ""
        Next zero

        ' Diagnóstico Yang em primeiro lugar
        Dim w1, ceu2 As String
        Dim aiai(), leoleo() As String
        Dim fluxo8 As String
        Dim zicco As String
        Dim norton As Integer
        Dim rolet As Double
        Dim maneco() As String
        Dim nao As Exception
        Dim skip As String
        Dim uma As String
        Dim nimo() As String
        Dim cresce As Exception
        Dim mar, ama As String
        Dim porcas As Exception
        Dim q3 As Integer
        Dim now As Integer
        Dim plus As Integer
        Dim pilot As Integer
        Dim pitao As Integer
        Dim cheguei As Double

        ' Any exception inside this block is swallowed. mamada then keeps whatever was built
        ' before the throw, starting from the empty value set above, and the yang sentence is
        ' skipped while it stays empty.
        Try
            ' Doubling each quote keeps mamou inside the SQL string literal. ORDER BY total sets
            ' the order in which organs are named in the diagnosis.
            w1 = "select * from diagyang WHERE ma = '" & Replace(mamou, "'", "''") & "'  ORDER BY total"
            CarregarDataSet(w1)

            plus = 11
            oo1 = ""
            oo2 = ""
            c = 0
            ' tamanhu is the index of the last row, so it is -1 when the query returns nothing. In
            ' that case the else branch throws inside the Try, and mamada stays empty.
            tamanhu = oDataTable.Rows.Count - 1
            ReDim aiai(tamanhu)
            ' tamanhu - 1 <> -2 is the same test as Rows.Count <> 0.
            If tamanhu - 1 <> -2 Then
                For Each oDataRow In oDataTable.Rows()
                    oo2 = oDataRow("orgao")
                    ' total was reset to 0 above and serves as the row index here, so aiai(i)
                    ' holds the i-th organ in total order.
                    aiai(total) = oo2
                    total += 1
                Next
            Else
                aiai(0) = oDataRow("orgao")
            End If
            ' tamanhu - 1 <> -1 is the same test as Rows.Count <> 1. With several rows, the names
            ' are joined with ", " and " e " before the last one. For example, rows A, B, C give
            ' "A, B e C".
            If tamanhu - 1 <> -1 Then
                mamada = ""
                mamada = aiai(0)
                ' With exactly two rows the loop body never runs: rows A and B give "A" followed
                ' by " e B", that is "A e B".
                For uiui = 1 To tamanhu - 1
                    mamada = mamada & ", " & aiai(uiui)
                Next
                mamada = mamada & " e " & aiai(tamanhu)
            Else
                mamada = aiai(0)
            End If

        Catch nao
            'ok 
        End Try
        DIAG.Text = ""
        obje1.Text = ""
        ' Only a non-empty organ list writes the yang sentence. For example, mamada "Fígado e Rim"
        ' gives DIAG "Excesso de Yang Qi ou Deficiência de Yin Qi do Fígado e Rim", and the same
        ' text is copied to diagnostico1.
        If mamada <> "" Then
            dididi = dididi & "Excesso de Yang Qi ou Deficiência de Yin Qi do " & mamada

            obje1.Text = "Sedar o Yang Qi ou tonificar o Yin Qi do " & mamada
            diagnostico1 = dididi
            objetivo1 = obje1.Text

            DIAG.Text = dididi
        End If

        oDB.Close()

        AbrirBanco()

        Try
            ' The yin query always filters ma = 'QI', while the yang query above used whatever
            ' mamou held on entry. mamou is not declared in this method, so it still holds "QI"
            ' afterwards.
            mamou = "QI"

            Dim w2 As String
            w2 = "select * from diagyin WHERE ma = '" & Replace(mamou, "'", "''") & "'  ORDER BY total"
            CarregarDataSet(w2)

            oo2 = ""
            c = 0
            ' total and tamanhu still hold the yang block's count, so they are reset here. leoleo
            ' is then filled from index 0 and joined with ", " and " e " exactly like aiai.
            total = 0
            tamanhu = 0
            tamanhu = oDataTable.Rows.Count - 1
            ReDim leoleo(tamanhu)
            If tamanhu - 1 <> -2 Then
                For Each oDataRow In oDataTable.Rows()
                    oo2 = oDataRow("orgao")
                    leoleo(total) = oo2
                    total += 1
                Next
            Else
                leoleo(0) = oDataRow("orgao")

            End If
            If tamanhu - 1 <> -1 Then
                mamada2 = ""
                mamada2 = leoleo(0)
                For uiui = 1 To tamanhu - 1
                    mamada2 = mamada2 & ", " & leoleo(uiui)

                Next
                mamada2 = mamada2 & " e " & leoleo(tamanhu)
            Else
                mamada2 = leoleo(0)
            End If

        Catch porcas
            ' ok
        End Try
        ' DIAG2 and obje2 are cleared on every run, while DIAG keeps the yang text written above.
        ' That is how the test below can tell whether the yang step produced a diagnosis.
        DIAG2.Text = ""
        dididi = ""
        obje2.Text = ""
        If mamada2 <> "" Then
            ' The yin diagnosis takes DIAG when the yang step left it empty; otherwise it goes to
            ' DIAG2.
            If DIAG.Text = "" Then

                ' When there is no yang diagnosis, the yin text takes slot 1 (DIAG, obje1,
                ' diagnostico1, objetivo1). So the first box is never empty while the second one
                ' is filled.
                DIAG.Text = "Excesso de Yin Qi ou Deficiência de Yang Qi do " & mamada2

                obje1.Text = "Sedar o Yin Qi ou tonificar o Yang Qi do " & mamada2
                diagnostico1 = DIAG.Text
                objetivo1 = obje1.Text

            Else

                DIAG2.Text = "Excesso de Yin Qi ou Deficiência de Yang Qi do " & mamada2
                obje2.Text = "Sedar o Yin Qi ou tonificar o Yang Qi do " & mamada2
                diagnostico2 = DIAG2.Text
                objetivo2 = obje2.Text
            End If

        End If
        ' The fallback mostrayin/mostrayang text is written at most once. skip makes it go into
        ' the first of DIAG, DIAG2 or DIAGYINYANG that is still empty. When yyang equals yyin,
        ' nothing is written.
        skip = "N"
        If DIAG.Text = "" Then

            ' Both branches write the same mostrayin/mostrayang pair, so the comparison only
            ' decides whether anything is written. For example, yyang 3 and yyin 5 write the pair,
            ' and yyang 4 and yyin 4 write nothing.
            If yyang > yyin Then
                DIAG.Text = mostrayin
                obje1.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang

                skip = "S"
            End If
            If yyang < yyin Then
                DIAG.Text = mostrayin
                obje1.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang

                skip = "S"
            End If
        End If
        ' Unlike the DIAG and DIAGYINYANG branches, this branch does not set diagnostico3 or
        ' objetivo3.
        If DIAG2.Text = "" And skip = "N" Then
            If yyang > yyin Then
                DIAG2.Text = mostrayin
                obje2.Text = mostrayang

                skip = "S"
            End If
            If yyang < yyin Then
                DIAG2.Text = mostrayin
                obje2.Text = mostrayang

                skip = "S"
            End If
        End If
        ' DIAGYINYANG is not cleared in this method, so any text already in it keeps this branch
        ' from running.
        If DIAGYINYANG.Text = "" And skip = "N" Then
            If yyang > yyin Then
                DIAGYINYANG.Text = mostrayin
                objeyinyang.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                skip = "S"
            End If
            If yyang < yyin Then
                DIAGYINYANG.Text = mostrayin
                objeyinyang.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang

                skip = "S"
            End If
        End If

        oDB.Close()

        AbrirBanco()
        'necessários para o ME
        Try

            ' Loads every organ with its state ("ma"), in total order. Index 0 is the organ with
            ' the lowest total, and the Shu/Mo, Yuan, Ho and cosmic blocks below all depend on
            ' that position.
            Dim w6 As String = "select * from todos  ORDER BY total"
            ' If this query fails, the exception is swallowed and orgaotodos stays blank. The
            ' mother/son, Shu/Mo, Yuan, Ho and cosmic blocks then add nothing, and tratamento
            ' receives only accelerator, symptom and stimulation rows.
            CarregarDataSet(w6)

            oo2 = ""
            total = 0
            Dim ome As String = ""

            ' Each row gives an organ name and its state. The blocks below compare the state with
            ' "yang" and "yin" only, so any other value matches no point. Slots past the last row
            ' keep the empty value from the reset.
            For Each oDataRow In oDataTable.Rows()
                oo2 = oDataRow("orgao")
                ome = oDataRow("ma")
                orgaotodos(total) = oo2
                orgaotodosnumero(total) = ome
                total += 1
            Next

        Catch cresce
            ' ok
        End Try
        oDB.Close()
        ' muitu is minutes since midnight, built from the 24-hour "HH" hour. For example, 14:30
        ' gives 14 * 60 + 30 = 870.
        HoraAtual = Format(DateTime.Now, "HH")
        converti = HoraAtual
        muitu = (converti * 60) + MinutoAtual
        ' tratamento is cleared so that each run rebuilds the point list from scratch. Every later
        ' block appends rows of point, mode and kind.
        pontus = ""
        tratamento.Items.Clear()
        Dim modo As String = ""
        k = 0
        ' lis collects vertebra codes from the loop below in visiting order. Slots never written
        ' stay Nothing, and Nothing compares equal to "" in the later string tests.
        Dim lis(20) As String
        Dim lis2(20) As Double
        Dim cont As Integer = 0
        Dim be4 As String = ""

        oDB.Close()
        AbrirBanco()
        ' Pontos de medicamentos --- IMPORTANTE MANTER ESSE NESTA ORDEM
        k = 0
        ' Walks orgaotodos from index 0 and adds one mother/son point per organ. It stops at the
        ' first empty entry, at the k = 1 fallback below, or after index 4. With at most five
        ' organs and two vertebrae each, lis receives at most 10 entries.
        Do
            ' Both are reset on every pass, so a point or kind chosen for the previous organ is
            ' never carried into the next one.
            pontus = ""
            qual = ""

            ' Each organ pushes its vertebrae into lis, in visiting order. Triplo aquecedor adds
            ' none. The order does not matter for the chiropractic lists, because they are sorted
            ' later.
            If Trim(orgaotodos(k)) = "Coração" Then
                be4 = be4 & " T2 "
                lis(cont) = "T2"
                lis2(cont) = 2
                cont += 1
            End If
            If Trim(orgaotodos(k)) = "Intestino delgado" Then
                be4 = be4 & " T12 "
                lis(cont) = "T12"
                lis2(cont) = 2
                cont += 1
            End If
            If Trim(orgaotodos(k)) = "Intestino grosso" Then
                be4 = be4 & " L1 "
                lis(cont) = "L1"
                lis2(cont) = 1
                cont += 1
            End If
            If Trim(orgaotodos(k)) = "Pulmão" Then
                be4 = be4 & " T3 "
                lis(cont) = "T3"
                cont += 1

            End If
            ' Rim pushes two entries, T11 and then T10, so cont can advance by two in a single
            ' pass.
            If Trim(orgaotodos(k)) = "Rim" Then
                be4 = be4 & " T10, T11 "
                lis(cont) = "T11"
                cont += 1
                lis(cont) = "T10"
                cont += 1

            End If
            If Trim(orgaotodos(k)) = "Bexiga" Then
                be4 = be4 & " L3 "
                lis(cont) = "L3"
                cont += 1

            End If
            If Trim(orgaotodos(k)) = "Fígado" Then
                be4 = be4 & " T5 "
                lis(cont) = "T5"
                cont += 1
            End If
            If Trim(orgaotodos(k)) = "Vesícula biliar" Then
                be4 = be4 & " T4 "
                lis(cont) = "T4"
                cont += 1
            End If
            If Trim(orgaotodos(k)) = "Pericárdio" Then
                be4 = be4 & " T2 "
                lis(cont) = "T2"
                cont += 1
            End If
            If Trim(orgaotodos(k)) = "Estômago" Then
                be4 = be4 & " T6, T7 "
                lis(cont) = "T6"
                cont += 1
                lis(cont) = "T7"
                cont += 1
            End If
            If Trim(orgaotodos(k)) = "Baço pâncreas" Then
                be4 = be4 & " T7, T8 "
                lis(cont) = "T7"
                cont += 1
                lis(cont) = "T8"
                cont += 1
            End If

            oDB.Close()

            AbrirBanco()

            ' Each organ adds one point. A "yang" state sedates the son point and a "yin" state
            ' tonifies the mother point. Rim is the exception: "yin" sedates R1 and "yang"
            ' tonifies R7. Each organ name matches only one block, so later blocks never overwrite
            ' an earlier match.
            If Trim(orgaotodos(k)) = "Coração" And Trim(orgaotodosnumero(k)) = "yang" Then

                pontus = "C7"
                qual = "Filho, yuan"
                modo = "Sedar"
            ElseIf orgaotodos(k) = "Coração" And orgaotodosnumero(k) = "yin" Then

                qual = "Mãe"

                pontus = "C9"
                modo = "Tonificar"

            End If

            If Trim(orgaotodos(k)) = "Intestino delgado" And Trim(orgaotodosnumero(k)) = "yang" Then

                pontus = "ID8"
                qual = "Filho"
                modo = "Sedar"
            ElseIf orgaotodos(k) = "Intestino delgado" And orgaotodosnumero(k) = "yin" Then

                pontus = "ID3"
                qual = "Mãe"
                modo = "Tonificar"
            End If
            ' From this organ on, both tests compare without Trim, so names and states must be
            ' stored exactly as written here to match.
            If orgaotodos(k) = "Intestino grosso" And orgaotodosnumero(k) = "yang" Then
                pontus = "IG2"
                qual = "Filho"
                modo = "Sedar"
            ElseIf orgaotodos(k) = "Intestino grosso" And orgaotodosnumero(k) = "yin" Then

                pontus = "IG11"
                qual = "Mãe"
                modo = "Tonificar"

            End If

            If orgaotodos(k) = "Pulmão" And orgaotodosnumero(k) = "yang" Then
                pontus = "P5"

                qual = "Filho"
                modo = "Sedar"
            ElseIf orgaotodos(k) = "Pulmão" And orgaotodosnumero(k) = "yin" Then

                pontus = "P9"
                qual = "Mãe, yuan"
                modo = "Tonificar"
            End If
            If orgaotodos(k) = "Rim" And orgaotodosnumero(k) = "yin" Then
                pontus = "R1"

                qual = "Filho"
                modo = "Sedar"
            ElseIf orgaotodos(k) = "Rim" And orgaotodosnumero(k) = "yang" Then

                pontus = "R7"
                qual = "Mãe"
                modo = "Tonificar"

            End If
            If orgaotodos(k) = "Bexiga" And orgaotodosnumero(k) = "yang" Then

                pontus = "B65"
                qual = "Filho"
                modo = "Sedar"
            ElseIf orgaotodos(k) = "Bexiga" And orgaotodosnumero(k) = "yin" Then

                pontus = "B67"
                qual = "Mãe"
                modo = "Tonificar"

            End If

            If orgaotodos(k) = "Fígado" And orgaotodosnumero(k) = "yang" Then

                pontus = "F2"
                qual = "Filho"
                modo = "Sedar"
            ElseIf orgaotodos(k) = "Fígado" And orgaotodosnumero(k) = "yin" Then

                pontus = "F8"
                qual = "Mãe"
                modo = "Tonificar"
            End If

            If orgaotodos(k) = "Vesícula biliar" And orgaotodosnumero(k) = "yang" Then

                pontus = "VB38"
                qual = "Filho"
                modo = "Sedar"

            ElseIf orgaotodos(k) = "Vesícula biliar" And orgaotodosnumero(k) = "yin" Then

                pontus = "VB43"
                qual = "Mãe"
                modo = "Tonificar"
            End If

            ' Triplo aquecedor gets a point here even though it pushed no vertebra into lis above.
            If orgaotodos(k) = "Triplo aquecedor" And orgaotodosnumero(k) = "yang" Then

                pontus = "TA10"
                qual = "Filho"
                modo = "Sedar"

            ElseIf orgaotodos(k) = "Triplo aquecedor" And orgaotodosnumero(k) = "yin" Then

                pontus = "TA3"
                qual = "Mãe"
                modo = "Tonificar"
            End If

            If orgaotodos(k) = "Pericárdio" And orgaotodosnumero(k) = "yang" Then

                pontus = "PC7"
                qual = "Filho, yuan"
                modo = "Sedar"

            ElseIf orgaotodos(k) = "Pericárdio" And orgaotodosnumero(k) = "yin" Then

                pontus = "PC9"
                qual = "Mãe"
                modo = "Tonificar"
            End If

            If orgaotodos(k) = "Estômago" And orgaotodosnumero(k) = "yang" Then

                pontus = "E45"
                qual = "Filho"
                modo = "Sedar"

            ElseIf orgaotodos(k) = "Estômago" And orgaotodosnumero(k) = "yin" Then

                pontus = "E41"
                qual = "Mãe"
                modo = "Tonificar"
            End If
            If orgaotodos(k) = "Baço pâncreas" And orgaotodosnumero(k) = "yang" Then

                pontus = "BP5"
                qual = "Filho"
                modo = "Sedar"

            ElseIf orgaotodos(k) = "Baço pâncreas" And orgaotodosnumero(k) = "yin" Then

                pontus = "BP2"
                qual = "Mãe"
                modo = "Tonificar"
            End If
            oDB.Close()

            ' Each organ's cosmic-clock window is 120 minutes wide. For example, muitu 870 (14:30)
            ' falls in 780–899, Intestino delgado. Vesícula biliar's window wraps past midnight,
            ' so it is tested twice: 1380–1439 and 0–59.
            If muitu >= 60 And muitu <= 179 And orgaotodos(k) = "Fígado" Then
                ' The suffix is appended to the kind chosen above, so "Mãe" becomes "Mãe e relógio
                ' cósmico". An organ with no point still gets the suffix in qual, but no row is
                ' added for it.
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 180 And muitu <= 299 And orgaotodos(k) = "Pulmão" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 300 And muitu <= 419 And orgaotodos(k) = "Intestino grosso" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 420 And muitu <= 539 And orgaotodos(k) = "Estômago" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 540 And muitu <= 659 And orgaotodos(k) = "Baço pâncreas" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 660 And muitu <= 779 And orgaotodos(k) = "Coração" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 780 And muitu <= 899 And orgaotodos(k) = "Intestino delgado" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 900 And muitu <= 1019 And orgaotodos(k) = "Bexiga" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 1020 And muitu <= 1139 And orgaotodos(k) = "Rim" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 1140 And muitu <= 1259 And orgaotodos(k) = "Pericárdio" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 1260 And muitu <= 1379 And orgaotodos(k) = "Triplo aquecedor" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 1380 And muitu <= 1439 And orgaotodos(k) = "Vesícula biliar" Then
                qual = qual & " e relógio cósmico"
            End If
            ' For example, 00:30 gives muitu 30, and only this second Vesícula biliar test catches
            ' it.
            If muitu >= 0 And muitu <= 59 And orgaotodos(k) = "Vesícula biliar" Then
                qual = qual & " e relógio cósmico"
            End If

            ' An organ whose name or state matched no block adds nothing here, and that triggers
            ' the fallback below when k = 1.
            If pontus <> "" Then
                ' Every row carries three columns: point, mode and kind. The trimming stages at
                ' the end of the method find rows by the kind text in SubItems(2), so the labels
                ' used here must stay in step with those tests.
                vlista = tratamento.Items.Add(pontus)
                vlista.SubItems.Add(modo)
                vlista.SubItems.Add(qual)
            End If

            ' Fallback: when the second organ (k = 1) yields no point, k steps back to the first
            ' organ. That organ's full four-point set is then added (mother or son, plus three
            ' element points), and the loop ends. The vertebrae for k = 1 were already pushed into
            ' lis before this test.
            If pontus = "" AndAlso k = 1 Then
                k = k - 1
                ' For example, a first organ Coração in state yang adds C7 Sedar, BP3 Sedar, C3
                ' Tonificar and R10 Tonificar. Its mother/son point was already added on the k = 0
                ' pass, so C7 is listed twice, and the first copy may carry the cosmic-clock
                ' suffix.
                If Trim(orgaotodos(k)) = "Coração" And Trim(orgaotodosnumero(k)) = "yang" Then

                    pontus = "C7"
                    qual = "Filho, yuan"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "BP3"
                    qual = "Terra e yuan"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "C3"
                    qual = "Água"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "R10"
                    qual = "Água"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Coração" And orgaotodosnumero(k) = "yin" Then

                    qual = "Mãe"

                    pontus = "C9"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "F1"
                    modo = "Tonificar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "C3"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "R10"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If Trim(orgaotodos(k)) = "Intestino delgado" And Trim(orgaotodosnumero(k)) = "yang" Then

                    pontus = "ID8"
                    qual = "Filho"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "E36"
                    modo = "Tonificar"
                    qual = "Terra e ho"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "ID2"
                    modo = "Tonificar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "B66"
                    modo = "Tonificar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Intestino delgado" And orgaotodosnumero(k) = "yin" Then

                    pontus = "ID3"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "VB41"
                    modo = "Tonificar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "ID2"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "B66"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Intestino grosso" And orgaotodosnumero(k) = "yang" Then
                    pontus = "IG2"
                    qual = "Filho"
                    modo = "Sedar"

                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "B66"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "IG5"
                    modo = "Tonificar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "ID5"
                    modo = "Tonificar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Intestino grosso" And orgaotodosnumero(k) = "yin" Then

                    pontus = "IG11"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "E36"
                    modo = "Tonificar"
                    qual = "Terra e ho"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "IG5"
                    modo = "Sedar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "ID5"
                    modo = "Sedar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If

                If orgaotodos(k) = "Pulmão" And orgaotodosnumero(k) = "yang" Then
                    pontus = "P5"

                    qual = "Filho"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "R10"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "P10"
                    modo = "Tonificar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "C8"
                    modo = "Tonificar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Pulmão" And orgaotodosnumero(k) = "yin" Then

                    pontus = "P9"
                    qual = "Mãe, influência e yuan"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "BP3"
                    modo = "Tonificar"
                    qual = "Terra e yuan"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "P10"
                    modo = "Sedar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)

                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "C8"
                    modo = "Sedar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Rim" And orgaotodosnumero(k) = "yin" Then

                    pontus = "R1"
                    modo = "Sedar"
                    qual = "Filho"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "F1"
                    modo = "Sedar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "R3"
                    modo = "Tonificar"
                    qual = "Terra e yuan"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "BP3"
                    modo = "Tonificar"
                    qual = "Terra e yuan"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Rim" And orgaotodosnumero(k) = "yang" Then

                    pontus = "R7"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "P8"
                    modo = "Tonificar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "R3"
                    modo = "Sedar"
                    qual = "Terra e yuan"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "BP3"
                    modo = "Sedar"
                    qual = "Terra e yuan"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Bexiga" And orgaotodosnumero(k) = "yang" Then
                    pontus = "B65"
                    qual = "Filho"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "VB41"
                    modo = "Sedar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "B54"
                    modo = "Tonificar"
                    qual = "Terra"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "E36"
                    modo = "Tonificar"
                    qual = "Terra e ho"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Bexiga" And orgaotodosnumero(k) = "yin" Then

                    pontus = "B67"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "IG1"
                    modo = "Tonificar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "B54"
                    modo = "Sedar"
                    qual = "Terra"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "E36"
                    modo = "Sedar"
                    qual = "Terra e ho"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Fígado" And orgaotodosnumero(k) = "yang" Then
                    pontus = "F2"
                    qual = "Filho"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "C8"
                    modo = "Sedar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "F4"
                    modo = "Tonificar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "P8"
                    modo = "Tonificar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Fígado" And orgaotodosnumero(k) = "yin" Then

                    pontus = "F8"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "R10"
                    modo = "Tonificar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "F4"
                    modo = "Sedar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "P8"
                    modo = "Sedar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Vesícula biliar" And orgaotodosnumero(k) = "yang" Then


                    pontus = "VB38"
                    qual = "Filho"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "ID5"
                    modo = "Sedar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "VB44"
                    modo = "Tonificar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "IG1"
                    modo = "Tonificar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Vesícula biliar" And orgaotodosnumero(k) = "yin" Then

                    pontus = "VB43"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "B66"
                    modo = "Tonificar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "VB44"
                    modo = "Sedar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "IG1"
                    modo = "sedar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Triplo aquecedor" And orgaotodosnumero(k) = "yang" Then
                    pontus = "TA10"
                    qual = "Filho"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "E36"
                    modo = "Sedar"
                    qual = "Terra e ho"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "TA2"
                    modo = "Tonificar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "B66"
                    modo = "Tonificar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Triplo aquecedor" And orgaotodosnumero(k) = "yin" Then

                    pontus = "TA3"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "VB41"
                    modo = "Tonificar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "TA2"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "B66"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Pericárdio" And orgaotodosnumero(k) = "yang" Then

                    pontus = "PC7"
                    qual = "Filho, yuan"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "BP3"
                    modo = "Sedar"
                    qual = "Terra e yuan"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "PC3"
                    modo = "Tonificar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "R10"
                    modo = "Tonificar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Pericárdio" And orgaotodosnumero(k) = "yin" Then

                    pontus = "PC9"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "F1"
                    modo = "Tonificar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "PC3"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "R10"
                    modo = "Sedar"
                    qual = "Água"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Estômago" And orgaotodosnumero(k) = "yang" Then
                    pontus = "E45"
                    qual = "Filho"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "IG1"
                    modo = "Sedar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "E43"
                    modo = "Tonificar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "VB41"
                    modo = "Tonificar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Estômago" And orgaotodosnumero(k) = "yin" Then

                    pontus = "E41"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "ID5"
                    modo = "Tonificar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "E43"
                    modo = "Sedar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "VB41"
                    modo = "Sedar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If
                If orgaotodos(k) = "Baço pâncreas" And orgaotodosnumero(k) = "yang" Then
                    pontus = "BP5"
                    qual = "Filho"
                    modo = "Sedar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "P8"
                    modo = "Sedar"
                    qual = "Metal"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "BP1"
                    modo = "Tonificar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "F1"
                    modo = "Tonificar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                ElseIf orgaotodos(k) = "Baço pâncreas" And orgaotodosnumero(k) = "yin" Then

                    pontus = "BP2"
                    qual = "Mãe"
                    modo = "Tonificar"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "C8"
                    modo = "Tonificar"
                    qual = "Fogo"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                    pontus = "BP1"
                    modo = "Sedar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)

                    pontus = "F1"
                    modo = "Sedar"
                    qual = "Madeira"
                    vlista = tratamento.Items.Add(pontus)
                    vlista.SubItems.Add(modo)
                    vlista.SubItems.Add(qual)
                End If

                NUMBRO()
                ' The fallback ends the loop outright. In that case organs after index 1 get no
                ' mother/son point, and k is left at 0.
                Exit Do
            End If
            ' With exactly one row, k = 1 reaches the fallback above before this test, so that
            ' single organ receives its four-point set. With no rows, the loop ends here on the
            ' first pass.
            If orgaotodos(k) = "" Then
                Exit Do
            End If
            ' With no empty entry and no fallback, the loop ends after k = 4, so organs past the
            ' fifth row get no mother/son point.
            k = k + 1
        Loop While k <= 4
        ' fim do ME


        ' Quiropraxia ...........................................................
        Dim todos(20) As String
        Dim m As Integer = 0
        Dim ocoracao(20) As Object
        Dim n As Integer = 0

        ' ocoracao keeps lis with consecutive repeats collapsed. For example, T2, T2, T3 gives T2,
        ' T3.
        todos(m) = lis(m)
        ocoracao(m) = lis(m)

        ' n starts at 0, and ocoracao(0) already equals lis(0), so the first comparison never
        ' advances n. Each later change of value opens a new slot, including the change into the
        ' unfilled tail.
        For i As Integer = 0 To 20
            If lis(i) <> ocoracao(n) Then
                n = n + 1
                ocoracao(n) = lis(i)
            End If

        Next

        Dim encontrados(12) As String
        Dim palavra As String = ""
        Dim combinado As String = ""
        Dim u As Integer
        Dim dois As Boolean

        For u = 0 To 10
            palavra = lis(u)
            combinado = lis(1 + u)

            For o As Integer = 0 To 10
                If palavra > lis(u + 1) Then

                End If
            Next
        Next

        ' The three quiropra lists and the Listquiro work list are cleared so that vertebrae from
        ' a previous run are not kept.
        quiropra1.Items.Clear()
        quiropra2.Items.Clear()
        quiropra3.Items.Clear()
        Listquiro.Items.Clear()

        ' Only lis(0) to lis(11) reach the chiropractic lists. Empty slots are dropped by the
        ' quiros(i) <> "" test below.
        For u = 0 To 11
            ' Twelve rows are added whether or not each slot was filled, so empty rows are in
            ' Listquiro when it is sorted.
            medi = Listquiro.Items.Add(lis(u))
        Next
        ' Ascending order here is text order, so "T10" and "T11" come before "T2". For example,
        ' L1, L3, T10, T11, T2.
        Listquiro.Sorting = SortOrder.Ascending
        Eliminar(Listquiro)


        Listquiro.Sorting = SortOrder.Ascending
        Listquiro.Focus()
        Listquiro.Sorting = SortOrder.Ascending

        Dim contador As Double = 0

        Dim quiros(20) As String
        ' quiros is read in Listquiro's current row order, after the sorting above, so each group
        ' below receives consecutive codes in that order.
        For i As Integer = 0 To Listquiro.Items.Count - 1
            quiros(i) = Listquiro.Items(i).SubItems(0).Text

        Next

        ' Sorted vertebrae are dealt in fixed groups: positions 0–3 go to quiropra1, 4–7 to
        ' quiropra2, and 8–11 to quiropra3.
        For i As Integer = 0 To 11

            If quiros(i) <> "" Then
                If i < 4 Then

                    vlista = quiropra1.Items.Add(quiros(i))
                    contador = contador + 1
                End If
                If i >= 4 And i < 8 Then

                    vlista = quiropra2.Items.Add(quiros(i))
                    contador = contador + 1
                End If
                ' The loop stops at 11, so this test is in effect i >= 8, and quiropra3 holds at
                ' most four codes.
                If i >= 8 And i < 13 Then

                    vlista = quiropra3.Items.Add(quiros(i))
                    contador = contador + 1
                End If
                Eliminar(quiropra1)
                Eliminar(quiropra2)
                Eliminar(quiropra3)
            End If
        Next
        ' contador counts the vertebrae placed, and the caption switches between singular and
        ' plural.
        If contador = 0 Then
            GroupBox13.Text = "Quiropraxia:"
        End If
        If contador = 1 Then
            GroupBox13.Text = " Quiropraxia: Executar a técnica na vértebra:  "
        End If
        If contador > 1 Then
            GroupBox13.Text = " Quiropraxia: Executar a técnica nas vértebras:  "
        End If


        ' Shu/Mo uses only the first organ (index 0). "yang" sedates its Shu point and "yin"
        ' tonifies its Mo point.
        k = 0
        pontus = ""
        qual = ""
        modo = ""

        ' For example, Fígado in state yang gives B18 Sedar "Shu do F", and Fígado in state yin
        ' gives F14 Tonificar "Mo do F". Each block tests a different organ, so at most one of
        ' them matches.
        If Trim(orgaotodos(k)) = "Coração" And Trim(orgaotodosnumero(k)) = "yang" Then
            pontus = "B15"
            qual = "Shu do C"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Coração" And orgaotodosnumero(k) = "yin" Then
            pontus = "VC14"
            qual = "Mo do C"
            modo = "Tonificar"
        End If
        If Trim(orgaotodos(k)) = "Intestino delgado" And Trim(orgaotodosnumero(k)) = "yang" Then

            pontus = "B27"
            qual = "Shu do ID"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Intestino delgado" And orgaotodosnumero(k) = "yin" Then

            pontus = "VC4"
            modo = "Tonificar"
            qual = "Mo do ID"
        End If

        If orgaotodos(k) = "Intestino grosso" And orgaotodosnumero(k) = "yang" Then

            pontus = "B25"
            qual = "Shu do IG"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Intestino grosso" And orgaotodosnumero(k) = "yin" Then

            pontus = "E25"
            modo = "Tonificar"
            qual = "Mo do IG"
        End If

        If orgaotodos(k) = "Pulmão" And orgaotodosnumero(k) = "yang" Then

            pontus = "B13"
            qual = "Shu do P"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Pulmão" And orgaotodosnumero(k) = "yin" Then
            pontus = "P1"
            modo = "Tonificar"
            qual = "Mo do P"
        End If

        If orgaotodos(k) = "Rim" And orgaotodosnumero(k) = "yang" Then

            pontus = "B23"
            qual = "Shu do R"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Rim" And orgaotodosnumero(k) = "yin" Then

            pontus = "VB25"
            modo = "Tonificar"
            qual = "Mo do R"
        End If

        If orgaotodos(k) = "Bexiga" And orgaotodosnumero(k) = "yang" Then

            pontus = "B28"
            qual = "Shu da B"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Bexiga" And orgaotodosnumero(k) = "yin" Then

            pontus = "VC3"
            qual = "Mo da B"
            modo = "Tonificar"
        End If

        If orgaotodos(k) = "Fígado" And orgaotodosnumero(k) = "yang" Then

            pontus = "B18"
            qual = "Shu do F"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Fígado" And orgaotodosnumero(k) = "yin" Then

            pontus = "F14"
            qual = "Mo do F"
            modo = "Tonificar"
        End If

        If orgaotodos(k) = "Vesícula biliar" And orgaotodosnumero(k) = "yang" Then

            pontus = "B19"
            qual = "Shu da VB"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Vesícula biliar" And orgaotodosnumero(k) = "yin" Then

            pontus = "VB24"
            modo = "Tonificar"
            qual = "Mo da VB"
        End If

        If orgaotodos(k) = "Triplo aquecedor" And orgaotodosnumero(k) = "yang" Then

            pontus = "B22"
            qual = "Shu do TA"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Triplo aquecedor" And orgaotodosnumero(k) = "yin" Then

            pontus = "VC5"
            qual = "Mo do TA"
            modo = "Tonificar"
        End If
        If orgaotodos(k) = "Pericárdio" And orgaotodosnumero(k) = "yang" Then

            pontus = "B14"
            qual = "Shu do PC"
            modo = "Sedar"

        ElseIf orgaotodos(k) = "Pericárdio" And orgaotodosnumero(k) = "yin" Then

            pontus = "VC17"
            qual = "Mo do PC"
            modo = "Tonificar"
        End If
        If orgaotodos(k) = "Estômago" And orgaotodosnumero(k) = "yang" Then

            pontus = "B21"
            qual = "Shu do E"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Estômago" And orgaotodosnumero(k) = "yin" Then

            pontus = "VC12"
            qual = "Mo do E"
            modo = "Tonificar"
        End If

        If orgaotodos(k) = "Baço pâncreas" And orgaotodosnumero(k) = "yang" Then

            pontus = "B20"
            qual = "Shu do BP"
            modo = "Sedar"
        ElseIf orgaotodos(k) = "Baço pâncreas" And orgaotodosnumero(k) = "yin" Then

            pontus = "F13"
            qual = "Mo do BP"
            modo = "Tonificar"
        End If

        If pontus <> "" Then
            vlista = tratamento.Items.Add(pontus)
            vlista.SubItems.Add(modo)
            vlista.SubItems.Add(qual)
        End If
        'Fim do Shu/mu ------------------------------------------------------------------------------------------------------
        '################################################################

        'Yuans para todos ------------------------------------------------------------------------------------------------------

        k = 1
        ' Yuan uses only the second organ (index 1). Any state other than exactly "yang",
        ' including an empty one, selects Tonificar.
        modo = ""
        pontus = ""
        ' For example, Estômago in state yin at index 1 gives E42 Tonificar "Yuan do E". This
        ' organ may already have received a mother/son point in the loop above.
        If Trim(orgaotodos(k)) = "Coração" Then
            pontus = "C7"
            qual = "Yuan do C"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If
        If Trim(orgaotodos(k)) = "Intestino delgado" Then
            pontus = "ID4"
            qual = "Yuan do ID"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If

        End If

        If orgaotodos(k) = "Intestino grosso" Then
            pontus = "IG4"
            qual = "Yuan do IG"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If

        If orgaotodos(k) = "Pulmão" Then
            pontus = "P9"
            qual = "Yuan do P"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If

        If orgaotodos(k) = "Rim" Then
            pontus = "R3"
            qual = "Yuan do R"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If

        If orgaotodos(k) = "Bexiga" Then
            pontus = "B64"
            qual = "Yuan da B"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If

        If orgaotodos(k) = "Fígado" Then
            pontus = "F3"
            qual = "Yuan da F"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If

        If orgaotodos(k) = "Vesícula biliar" Then
            pontus = "VB40"
            qual = "Yuan da VB"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If

        If orgaotodos(k) = "Triplo aquecedor" Then
            pontus = "TA4"
            qual = "Yuan do TA"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If

        If orgaotodos(k) = "Pericárdio" Then
            pontus = "PC7"
            qual = "Yuan do PC"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If

        End If

        If orgaotodos(k) = "Estômago" Then
            pontus = "E42"
            qual = "Yuan do E"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If

        End If

        If orgaotodos(k) = "Baço pâncreas" Then
            pontus = "BP3"
            qual = "Yuan do BP"
            If orgaotodosnumero(k) = "yang" Then
                modo = "Sedar"
            Else
                modo = "Tonificar"
            End If
        End If

        If pontus <> "" Then
            vlista = tratamento.Items.Add(pontus)
            vlista.SubItems.Add(modo)

            vlista.SubItems.Add(qual)
        End If
        '        Fim do Yuan ----------------------------------------------------------------------------------------------

        'HO-----------------------------------------------------------------------------------
        Dim x0 As Integer = 0
        Dim exc As Exception
        Dim respeito As String = "N"
        Dim bi As Integer = 0

        ' Scans from index 2 for the first yang bowel (ID, IG, B, VB, TA or E) and adds its Ho
        ' point. Zang organs are passed over.
        pontus = ""
        ' For example, with Fígado at index 2 and Estômago at index 3, index 2 sets nothing, index
        ' 3 gives E36 with Estômago's state, and the scan stops. Indexes 0 and 1 are never
        ' examined, and modo is reset on each pass.
        For x0 = 2 To 22
            modo = ""
            If Trim(orgaotodos(x0)) = "Intestino delgado" Then
                pontus = "E39"
                qual = "Ho do ID"
                respeito = "S"
                If orgaotodosnumero(x0) = "yang" Then
                    modo = "Sedar"
                Else
                    modo = "Tonificar"

                End If
                bi = x0
            End If

            If orgaotodos(x0) = "Intestino grosso" Then
                pontus = "E37"
                If orgaotodosnumero(x0) = "yang" Then
                    modo = "Sedar"
                Else
                    modo = "Tonificar"
                End If
                qual = "Ho do IG"
                bi = x0
                respeito = "S"
            End If
            If orgaotodos(x0) = "Bexiga" Then
                pontus = "B40"
                If orgaotodosnumero(x0) = "yang" Then
                    modo = "Sedar"
                Else
                    modo = "Tonificar"
                End If
                qual = "Ho da B"
                bi = x0
                respeito = "S"
            End If

            If orgaotodos(x0) = "Vesícula biliar" Then
                pontus = "VB34"
                bi = x0
                qual = "Ho da VB"
                If orgaotodosnumero(x0) = "yang" Then
                    modo = "Sedar"
                Else
                    modo = "Tonificar"
                End If
                respeito = "S"
            End If

            If orgaotodos(x0) = "Triplo aquecedor" Then
                pontus = "B39"
                bi = x0
                qual = "Ho do TA"
                If orgaotodosnumero(x0) = "yang" Then
                    modo = "Sedar"
                Else
                    modo = "Tonificar"
                End If
                respeito = "S"
            End If

            If orgaotodos(x0) = "Estômago" Then
                pontus = "E36"
                If orgaotodosnumero(x0) = "yang" Then
                    modo = "Sedar"
                Else
                    modo = "Tonificar"
                End If
                qual = "Ho do E"
                bi = x0
                respeito = "S"
            End If
            ' respeito stops the scan at the first bowel found, so at most one Ho point is added.
            If respeito = "S" Then
                Exit For
            End If

        Next

        ' pontus was cleared before the scan, so when no bowel appears from index 2 on, no Ho row
        ' is added.
        If pontus <> "" Then
            vlista = tratamento.Items.Add(pontus)
            vlista.SubItems.Add(modo)

            vlista.SubItems.Add(qual)
        End If
        NUMBRO()
        'FIM DO HO----------------------------------------------------------------------

        HoraAtual = Format(DateTime.Now, "HH")
        ' The clock is read again so the cosmic block uses the time at this point, not the time
        ' from the start of the method.
        converti = HoraAtual
        muitu = (converti * 60) + MinutoAtual

        Dim cosmico As String = ""
        qual = ""
        modo = ""
        pontus = ""
        Dim x3 As Double

        ' Only organs from index 5 onward are scanned here. The first one whose clock window
        ' contains muitu supplies the single cosmic point, and later matches are ignored.
        For x3 = 5 To 22

            ' For example, at 14:30 (muitu 870) every window test except the Intestino delgado one
            ' is false. Only an Intestino delgado at index 5 or later can then supply a point: ID8
            ' when yang, ID3 when yin.
            If muitu >= 60 And muitu <= 179 Then
                If orgaotodos(x3) = "Fígado" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "F2"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Fígado" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "F8"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            If muitu >= 180 And muitu <= 299 Then
                If orgaotodos(x3) = "Pulmão" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "P5"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Pulmão" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "P9"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            If muitu >= 300 And muitu <= 419 Then
                If orgaotodos(x3) = "Intestino grosso" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "IG2"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Intestino grosso" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "IG11"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            If muitu >= 420 And muitu <= 539 Then
                If orgaotodos(x3) = "Estômago" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "E45"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Estômago" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "E41"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            If muitu >= 540 And muitu <= 659 Then
                If orgaotodos(x3) = "Baço pâncreas" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "BP5"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Baço pâncreas" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "BP2"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            If muitu >= 660 And muitu <= 779 Then
                If Trim(orgaotodos(x3)) = "Coração" And Trim(orgaotodosnumero(x3)) = "yang" Then
                    pontus = "C7"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Coração" And orgaotodosnumero(x3) = "yin" Then
                    qual = "Mãe e relógio cósmico"
                    pontus = "C9"
                    modo = "Tonificar"

                End If
            End If

            If muitu >= 780 And muitu <= 899 Then
                If Trim(orgaotodos(x3)) = "Intestino delgado" And Trim(orgaotodosnumero(x3)) = "yang" Then
                    pontus = "ID8"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Intestino delgado" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "ID3"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            If muitu >= 900 And muitu <= 1019 Then
                If orgaotodos(x3) = "Bexiga" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "B65"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Bexiga" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "B67"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            If muitu >= 1020 And muitu <= 1139 Then
                ' Rim follows the same reversed rule as in the mother/son loop: yin gives R1 Sedar
                ' and yang gives R7 Tonificar.
                If orgaotodos(x3) = "Rim" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "R1"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Rim" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "R7"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"
                End If
            End If
            If muitu >= 1140 And muitu <= 1259 Then
                If orgaotodos(x3) = "Pericárdio" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "PC7"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Pericárdio" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "PC9"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If

            If muitu >= 1260 And muitu <= 1379 Then
                If orgaotodos(x3) = "Triplo aquecedor" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "TA10"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Triplo aquecedor" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "TA3"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            If muitu >= 1380 And muitu <= 1439 Then
                If orgaotodos(x3) = "Vesícula biliar" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "VB38"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Vesícula biliar" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "VB43"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"
                End If
            End If

            If muitu >= 0 And muitu <= 59 Then
                If orgaotodos(x3) = "Vesícula biliar" And orgaotodosnumero(x3) = "yang" Then
                    pontus = "VB38"
                    qual = "Filho e relógio cósmico"
                    modo = "Sedar"
                ElseIf orgaotodos(x3) = "Vesícula biliar" And orgaotodosnumero(x3) = "yin" Then
                    pontus = "VB43"
                    qual = "Mãe e relógio cósmico"
                    modo = "Tonificar"

                End If
            End If
            ' The first organ in the scan that has a cosmic point ends the search.
            If pontus <> "" Then
                Exit For
            End If

        Next
        ' When no organ from index 5 on falls in the current window, pontus stays empty and no
        ' cosmic row is added.
        If pontus <> "" Then
            vlista = tratamento.Items.Add(pontus)
            vlista.SubItems.Add(modo)
            vlista.SubItems.Add(qual)
        End If
        NUMBRO()
        'FIM DO HORÁRIO CÓSMICO

        ' Ponto G e P PARA AS MOLAS
        If yyin < yyang Then
            ' Accelerator pair: P7 and R6 when yin is lower, ID3 and B62 when yang is lower.
            ' Nothing is added when yyin equals yyang.
            vlista = tratamento.Items.Add("P7")
            vlista.SubItems.Add("Tonificar")
            vlista.SubItems.Add("Acelerador do Yin Qi (P7 R6)")

            vlista = tratamento.Items.Add("R6")
            vlista.SubItems.Add("Tonificar")
            vlista.SubItems.Add("Acelerador do Yin Qi (R6 P7)")

        ElseIf yyang < yyin Then
            ' When yang is the lower value, the pair is ID3 and B62, and each row names its
            ' partner in the kind text.
            vlista = tratamento.Items.Add("ID3")
            vlista.SubItems.Add("Tonificar")
            vlista.SubItems.Add("Acelerador do Yang Qi (ID3 B62)")

            vlista = tratamento.Items.Add("B62")
            vlista.SubItems.Add("Tonificar")
            vlista.SubItems.Add("Acelerador do Yang Qi (B62 ID3)")
        End If

        ' CONFLUÊNCIA DOS 6 YANG
        Dim conyang(20) As String
        Dim t As Integer

        ' Every row of sintomaspaciente must have at least ten subitems (0 to 9), or the reads
        ' below throw. Columns 1–3 and 4–6 each hold a point, its mode and its kind.
        For t = 0 To sintomaspaciente.Items.Count - 1
            ' conyang is overwritten for each row, so the tests below only ever see the current
            ' row's ten columns.
            conyang(0) = sintomaspaciente.Items(t).SubItems(0).Text
            conyang(1) = sintomaspaciente.Items(t).SubItems(1).Text
            conyang(2) = sintomaspaciente.Items(t).SubItems(2).Text
            conyang(3) = sintomaspaciente.Items(t).SubItems(3).Text
            conyang(4) = sintomaspaciente.Items(t).SubItems(4).Text
            conyang(5) = sintomaspaciente.Items(t).SubItems(5).Text
            conyang(6) = sintomaspaciente.Items(t).SubItems(6).Text
            conyang(7) = sintomaspaciente.Items(t).SubItems(7).Text
            conyang(8) = sintomaspaciente.Items(t).SubItems(8).Text
            conyang(9) = sintomaspaciente.Items(t).SubItems(9).Text
            ' Rows with an empty first point are skipped entirely, including their second point in
            ' columns 4–6.
            If Trim(conyang(1)) <> "" Then

                ' A Confluência point is copied with its own mode and kind. The two points in the
                ' row are checked separately.
                If conyang(3) = "Confluência" Then
                    vlista = tratamento.Items.Add(conyang(1))
                    vlista.SubItems.Add(conyang(2))
                    vlista.SubItems.Add(conyang(3))
                End If
                If conyang(6) = "Confluência" Then
                    vlista = tratamento.Items.Add(conyang(4))
                    vlista.SubItems.Add(conyang(5))
                    vlista.SubItems.Add(conyang(6))
                End If

                'Shu/mu ------------------------------------------------------------------------------------------------------
                If conyang(3) = "Shu" Or conyang(3) = "Mo" Then
                    vlista = tratamento.Items.Add(conyang(1))
                    vlista.SubItems.Add(conyang(2))
                    vlista.SubItems.Add(conyang(3))
                End If
                If conyang(6) = "Shu" Or conyang(6) = "Mo" Then
                    vlista = tratamento.Items.Add(conyang(4))
                    vlista.SubItems.Add(conyang(5))
                    vlista.SubItems.Add(conyang(6))
                End If

                If conyang(3) = "Mo" Then
                    vlista = tratamento.Items.Add(conyang(1))
                    vlista.SubItems.Add(conyang(2))
                    vlista.SubItems.Add(conyang(3))
                End If
                If conyang(6) = "Mo" Then
                    vlista = tratamento.Items.Add(conyang(4))
                    vlista.SubItems.Add(conyang(5))
                    vlista.SubItems.Add(conyang(6))
                End If

                '######################## Inclusão do VB34 -----------------------------------------------
                If Trim(conyang(1)) = "VB34" Then
                    vlista = tratamento.Items.Add(conyang(1))
                    vlista.SubItems.Add(conyang(2))
                    vlista.SubItems.Add(conyang(3))
                End If
                If Trim(conyang(4)) = "VB34" Then
                    vlista = tratamento.Items.Add(conyang(4))
                    vlista.SubItems.Add(conyang(5))
                    vlista.SubItems.Add(conyang(6))
                End If


            End If
        Next
        NUMBRO()

        ' ESTIMULAÇÃO
        Dim aero(20) As String
        Dim r As Integer = 0
        Dim collor(20) As Object
        Dim s As Integer = 0

        ' collor is pon with consecutive repeats collapsed. For example, VC4, VC4, BP6 gives VC4,
        ' BP6.
        aero(r) = pon(r)
        collor(r) = pon(r)

        ' s starts at 0, and collor(0) already equals pon(0), so a new slot opens only when the
        ' value changes. Repeats that are not adjacent, such as VC4, BP6, VC4, are all kept.
        For n2 As Integer = 0 To 20
            If pon(n2) <> collor(s) Then
                s = s + 1
                collor(s) = pon(n2)
            End If
            If aero(r) = pon(n2) Then
            End If
        Next
        ' Only VC4, VC6 and BP6 from that list are added, all marked Estimular.
        For r = 0 To 20
            ' Slots of collor that were never filled hold Nothing and fail this test, so only
            ' values taken from pon are considered.
            If collor(r) <> "" Then
                If collor(r) = "VC4" Or collor(r) = "VC6" Then

                    vlista = tratamento.Items.Add(collor(r))

                    vlista.SubItems.Add("Estimular")
                    vlista.SubItems.Add("Vaso concepção")

                End If

                If collor(r) = "BP6" Then
                    vlista = tratamento.Items.Add(collor(r))
                    vlista.SubItems.Add("Estimular")
                    vlista.SubItems.Add("")

                End If
            End If
        Next r

        Eliminar(tratamento)
        Eliminar(pontostratado)
        Dim shen As String = ""

        ' Count - 1 > 12 means 14 or more rows. Rows are removed in a fixed order, re-checking the
        ' count before each stage: first "Influência e ho" rows, then one Ho point, then one
        ' cosmic-clock point.
        If tratamento.Items.Count - 1 > 12 Then
            ' The loop runs backwards so that removing a row does not shift the rows still to be
            ' visited. Every row with this kind is removed, not just the first.
            For c = tratamento.Items.Count - 1 To 0 Step -1

                shen = tratamento.Items(c).SubItems(2).Text
                If tratamento.Items(c).SubItems(2).Text = "Influência e ho" Then

                    tratamento.Items(c).Remove()

                End If


            Next
        End If

        ' Only the first Ho row found is removed, whichever bowel it belongs to.
        If tratamento.Items.Count - 1 > 12 Then
            ' Exit For follows each Remove, so the index shift after a removal never matters. For
            ' example, 14 rows drop to 13, and at the next check (Count - 1 = 12) the cosmic stage
            ' is skipped.
            For x = 0 To tratamento.Items.Count - 1

                If tratamento.Items(x).SubItems(2).Text = "Ho do ID" Then
                    tratamento.Items(x).Remove()
                    Exit For
                ElseIf tratamento.Items(x).SubItems(2).Text = "Ho do IG" Then
                    tratamento.Items(x).Remove()
                    Exit For
                ElseIf tratamento.Items(x).SubItems(2).Text = "Ho da B" Then
                    tratamento.Items(x).Remove()
                    Exit For
                ElseIf tratamento.Items(x).SubItems(2).Text = "Ho da VB" Then
                    tratamento.Items(x).Remove()
                    Exit For
                ElseIf tratamento.Items(x).SubItems(2).Text = "Ho do TA" Then
                    tratamento.Items(x).Remove()
                    Exit For
                ElseIf tratamento.Items(x).SubItems(2).Text = "Ho do E" Then
                    tratamento.Items(x).Remove()
                    Exit For
                End If
            Next
        End If

        ' Remove o ponto de horário cósmico se a lista passou de 13 pontos

        If tratamento.Items.Count - 1 > 12 Then
            ' The mother/son loop builds "Filho" & " e relógio cósmico", which is the same label
            ' the cosmic block uses. So the row removed here is the first match in list order,
            ' whichever block added it.
            For z = 0 To tratamento.Items.Count - 1
                If tratamento.Items(z).SubItems(2).Text = "Filho e relógio cósmico" Then

                    tratamento.Items(z).Remove()
                    Exit For
                ElseIf tratamento.Items(z).SubItems(2).Text = "Mãe e relógio cósmico" Then

                    tratamento.Items(z).Remove()
                    Exit For

                End If
            Next

            ' NUMBRO runs here only when the cosmic stage was reached. The two calls below run in
            ' every case.
            NUMBRO()
        End If
        Eliminar(tratamento)
        NUMBRO()

    End Sub

#End Region
End Class
