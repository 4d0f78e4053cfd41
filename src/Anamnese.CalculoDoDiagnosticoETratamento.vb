Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This builds the diagnosis text and the treatment list for the current patient. The order
    ''' matters: orgaotodos and orgaotodosnumero are filled first, then each treatment block reads
    ''' them by position. The trimming at the end relies on the category text written into the third
    ''' column.
    ''' </summary>
    Private Sub calculei()

        ' Each query below is preceded by closing and reopening the connection. Each block reads
        ' oDataTable right after CarregarDataSet, before the next load replaces it.
        oDB.Close()
        AbrirBanco()

        ' digitando and digitando2 get one slot per row of the yang and yin queries. digitando3,
        ' diagparc, nosso1 and nosso2 are sized to 21 slots further down. nosso1 and nosso2 are
        ' Object arrays, so comparisons between them and strings are resolved at run time.
        Dim digitando() As String, digitando2() As String, digitando3() As String, diagparc() As String, nosso1() As Object, nosso2() As Object
        ' In a VB declaration list an As clause applies to every name before it that has none. So
        ' tt through totalyin, and vanessa, are Double, and maoti through vert2 are String. aa,
        ' xxx, vanessa and intervalo are later used as array indexes, and that implicit
        ' Double-to-Integer conversion compiles only with Option Strict Off.
        Dim office As Integer, otherway As Integer, recolhe As Integer,
            i As Integer, j As Integer, k As Integer, cont As Integer, i1 As Integer, j1 As Integer, couruja As Integer,
            tt, yiyi, xxx, quantos, intervalo, aa, soma, totalyang, totalyin As Double,
            maoti, maoti2, maoti3, maoteste, hodasilva, vert1, vert2 As String,
            vanessa As Double, fantas As ListViewItem, coloca As ListViewItem,
            bonito, bira As String, vertebra(), ordenado(), bixiga() As String

        [totalyang] = 0
        [totalyin] = 0

        ' soma and yiyi are zeroed here, and soma again before each of the two diagnosis queries.
        ' aa matters most of the three: the yang loop writes digitando(aa), so aa must start at
        ' this zero.
        soma = 0
        yiyi = 0
        aa = 0
        ' These are class-level fields. Clearing them here keeps a previous patient's organ list
        ' out of the diagnosis when a query below fails.
        dididi = ""
        ' mamada collects the joined yang organ list. Its emptiness after the first Try is the
        ' only signal the display code uses to tell that the yang query produced nothing.
        mamada = ""
        ' mamada2 plays the same role for the yin query. The yin text reaches DIAG or DIAG2 only
        ' when it is non-empty.
        mamada2 = ""

        ' All 25 slots are blanked because the walk below stops at the first empty organ name and
        ' later passes read up to index 22. Names left from an earlier call would otherwise be
        ' treated as current.
        For xxx = 0 To 24
            ' orgaotodos and orgaotodosnumero must each have at least 25 elements. This loop runs
            ' outside any Try, so a shorter array would throw out of the method here, before any
            ' query.
            orgaotodos(xxx) = ""
            ' orgaotodosnumero is kept parallel to orgaotodos: slot n holds the tag of the organ
            ' in slot n. Every later lookup reads both arrays at the same index.
            orgaotodosnumero(xxx) = ""
        Next


        'faz diagnostico
        Try

            ' The only value placed in the SQL text is mamou, with single quotes doubled. ORDER BY
            ' total returns the organ list from lowest to highest total.
            maoti = "select * from diagyang WHERE ma = '" & Replace(mamou, "'", "''") & "'  ORDER BY total"
            ' If this load throws, control goes to the Catch before tamanhu is set, and mamada
            ' keeps the empty value given at the start.
            CarregarDataSet(maoti)
            tt = 11
            oo1 = ""
            oo2 = ""
            soma = 0

            ' tamanhu is the last row index: 3 rows give 2, and no rows give -1.
            tamanhu = oDataTable.Rows.Count - 1
            ' ReDim takes an upper bound, not a length, so the array gets exactly one slot per
            ' row. For example, 3 rows give tamanhu 2 and digitando(0 To 2).
            ReDim digitando((tamanhu))
            ' This test equals tamanhu = -1, meaning no rows. digitando then has no elements, so
            ' this assignment throws. The Catch swallows it and mamada stays empty, so no yang
            ' line is written below.
            If tamanhu - 1 = -1 - 1 Then
                digitando(0) = oDataRow("orgao")
            Else
                ' Rows arrive in ORDER BY total order, so digitando(0) is the lowest-total organ
                ' and digitando(tamanhu) the highest. The joined text keeps that order. The loop
                ' variable is the shared oDataRow, which is left holding the last row.
                For Each oDataRow In oDataTable.Rows
                    oo2 = oDataRow("orgao")
                    ' aa is a Double and is converted to an index on each write. It never passes
                    ' tamanhu, because the array has exactly one slot per row.
                    digitando(aa) = oo2
                    ' After the loop, aa equals the number of rows, tamanhu + 1.
                    aa = aa + 1
                Next

            End If
            ' This is reached with one row or more, and tamanhu <> 0 separates several rows from
            ' one. The names are joined Portuguese style. Rows Fígado, Rim, Pulmão give "Fígado,
            ' Rim e Pulmão". Two rows skip the loop and give "Fígado e Rim".
            If tamanhu - 1 <> -1 Then

                mamada = ""
                mamada = digitando(0)
                ' uiui runs over the middle names only. With 4 rows tamanhu is 3, so slots 1 and 2
                ' are added with commas and slot 3 is attached with " e " below.
                For uiui = 1 To tamanhu - 1
                    mamada = mamada & ", " & digitando(uiui)
                Next
                mamada = mamada & " e " & digitando(tamanhu)
            Else

                ' One row makes tamanhu 0, so the text is that organ's name alone, for example
                ' "Fígado", with no joining word.
                mamada = digitando(0)
            End If

        Catch ex As Exception

        End Try

        ' DIAG and obje1 are cleared before the test rather than inside it. That is what lets the
        ' later DIAG.Text = "" checks mean that this call found no yang organ.
        DIAG.Text = ""
        obje1.Text = ""
        ' An empty mamada, from no rows or a failed query, leaves DIAG and obje1 blank. The yin
        ' result or the general text can then take the first box.
        If mamada <> "" Then
            ' With mamada "Fígado e Rim" this gives "Excesso de Yang Qi ou Deficiência de Yin Qi
            ' do Fígado e Rim". dididi was emptied at the start of the method, so the
            ' concatenation holds only this text.
            dididi = dididi & "Excesso de Yang Qi ou Deficiência de Yin Qi do " & mamada
            obje1.Text = "Sedar o Yang Qi ou tonificar o Yin Qi do " & mamada
            ' The two texts are also stored in the class fields diagnostico1 and objetivo1, which
            ' outlive this call, beside what the boxes show.
            diagnostico1 = dididi
            objetivo1 = obje1.Text
            DIAG.Text = dididi
        End If
        oDB.Close()
        AbrirBanco()
        Try

            ' mamou is a field, and this value stays in it after the method returns. The next
            ' call's diagyang query therefore also filters on it.
            mamou = "QI"
            ' Because mamou was set just above, the diagyin filter is always ma = 'QI', whatever
            ' mamou held on entry. The Replace leaves that text unchanged.
            maoti2 = "select * from diagyin WHERE ma = '" & Replace(mamou, "'", "''") & "'  ORDER BY total"
            CarregarDataSet(maoti2)
            oo2 = ""
            soma = 0
            ' aa must go back to 0. After the yang loop it equals that query's row count, so
            ' leaving it would start writing digitando2 at that position and soon run past its
            ' end, throwing into the Catch.
            aa = 0
            tamanhu = 0
            tamanhu = oDataTable.Rows.Count - 1
            ' Same sizing as digitando: one slot per yin row, and an empty array when there are
            ' none.
            ReDim digitando2((tamanhu))
            ' The no-row rule is the same as in the yang query. The write throws and mamada2 stays
            ' empty.
            If tamanhu - 1 = -1 - 1 Then
                digitando2(0) = oDataRow("orgao")
            Else
                ' As in the yang loop, rows come lowest total first, and the shared oDataRow is
                ' overwritten on each pass.
                For Each oDataRow In oDataTable.Rows
                    oo2 = oDataRow("orgao")
                    digitando2(aa) = oo2
                    aa = aa + 1
                Next

            End If
            ' The yin list is joined with the same rule: commas between the leading names and " e
            ' " before the last, or the single name alone when there is one row.
            If tamanhu - 1 <> -1 Then

                mamada2 = ""
                mamada2 = digitando2(0)
                For uiui = 1 To tamanhu - 1
                    mamada2 = mamada2 & ", " & digitando2(uiui)
                Next
                mamada2 = mamada2 & " e " & digitando2(tamanhu)
            Else

                mamada2 = digitando2(0)
            End If

        Catch ex As Exception
        End Try

        ' DIAG2 and obje2 are cleared whatever happens next. A second box filled in an earlier
        ' call therefore does not survive a call whose yin query returns nothing.
        DIAG2.Text = ""
        ' dididi has already been written into DIAG and diagnostico1, and this method does not
        ' read it again, so clearing it here drops nothing still needed.
        dididi = ""
        obje2.Text = ""
        ' An empty mamada2, from no yin rows or a failed query, leaves DIAG2 and obje2 blank and
        ' leaves DIAG as the yang step set it.
        If mamada2 <> "" Then
            ' The yin diagnosis moves up into DIAG when the yang query produced nothing. This way
            ' the first box is never left blank while the second is filled.
            If DIAG.Text = "" Then
                ' When the yin text moves up, it is written to diagnostico1 and objetivo1.
                ' diagnostico2 and objetivo2 are then not assigned in this call and keep whatever
                ' they held before.
                DIAG.Text = "Excesso de Yin Qi ou Deficiência de Yang Qi do " & mamada2
                obje1.Text = "Sedar o Yin Qi ou tonificar o Yang Qi do " & mamada2
                diagnostico1 = DIAG.Text
                objetivo1 = obje1.Text
            Else
                ' This branch runs only when both queries produced a list, so the yang diagnosis
                ' sits in DIAG and the yin one in DIAG2.
                DIAG2.Text = "Excesso de Yin Qi ou Deficiência de Yang Qi do " & mamada2
                obje2.Text = "Sedar o Yin Qi ou tonificar o Yang Qi do " & mamada2
                diagnostico2 = DIAG2.Text
                objetivo2 = obje2.Text
            End If

        End If
        ' bonito records that the general text from mostrayin/mostrayang has been placed. This
        ' puts it in only the first free box among DIAG, DIAG2 and DIAGYINYANG. When yyang equals
        ' yyin, none of these branches runs.
        bonito = "N"

        ' DIAG is empty here only when neither query produced a list, because the yin text moves
        ' into DIAG whenever the yang text is missing.
        If DIAG.Text = "" Then
            ' yyang and yyin are read but not set in this method. Both the > and < branches write
            ' the same values: mostrayin goes to the diagnosis box and mostrayang to the objective
            ' box, whichever total is larger.
            If yyang > yyin Then
                DIAG.Text = mostrayin
                obje1.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                bonito = "S"
            End If
            If yyang < yyin Then
                DIAG.Text = mostrayin
                obje1.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                bonito = "S"
            End If

        End If

        ' In practice this is reached only when DIAG already holds an organ diagnosis and the yin
        ' query gave none.
        If DIAG2.Text = "" And bonito = "N" Then
            ' Unlike the DIAG and DIAGYINYANG branches, this one sets only the boxes and leaves
            ' diagnostico3 and objetivo3 unchanged.
            If yyang > yyin Then
                DIAG2.Text = mostrayin
                obje2.Text = mostrayang
                bonito = "S"
            End If
            If yyang < yyin Then
                DIAG2.Text = mostrayin
                obje2.Text = mostrayang
                bonito = "S"
            End If
        End If

        ' DIAGYINYANG is not cleared in this method. Text left in it from an earlier call keeps
        ' this branch from running.
        If DIAGYINYANG.Text = "" And bonito = "N" Then
            ' bonito is still "N" here in two cases: DIAG and DIAG2 both hold organ diagnoses, or
            ' yyang equals yyin. In the second case neither branch below writes anything.
            ' objeyinyang pairs with DIAGYINYANG as obje1 pairs with DIAG.
            If yyang > yyin Then
                DIAGYINYANG.Text = mostrayin
                objeyinyang.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                bonito = "S"
            End If
            If yyang < yyin Then
                DIAGYINYANG.Text = mostrayin
                objeyinyang.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                bonito = "S"
            End If

        End If

        oDB.Close()
        AbrirBanco()
        Try

            ' This loads every organ with its yin/yang tag, lowest total first. Later steps depend
            ' on position: indexes 0 to 4 feed the mother/son walk, index 0 the Shu/Mo point,
            ' index 1 the yuan point, index 2 onward the Ho search, and indexes 5 to 22 the
            ' organ-clock pass.
            maoti3 = "select * from todos  ORDER BY total"
            CarregarDataSet(maoti3)
            oo2 = ""
            aa = 0
            hodasilva = ""
            ' More than 25 rows would run past the end of orgaotodos. The exception ends the loop
            ' inside the Try, and the first 25 organs are kept.
            For Each oDataRow In oDataTable.Rows
                oo2 = oDataRow("orgao")
                ' The ma column supplies the tag. The mother/son and Shu/Mo tables compare it with
                ' the exact lowercase texts "yang" and "yin", so any other value matches none of
                ' their entries. The yuan and Ho tables treat any non-"yang" value like yin and
                ' give Tonificar.
                hodasilva = oDataRow("ma")
                orgaotodos(aa) = oo2
                orgaotodosnumero(aa) = hodasilva
                ' aa ends at the number of rows stored. Slots from there to 24 keep the empty text
                ' set at the start. That empty text stops the walk and leaves later lookups at
                ' those indexes unmatched.
                aa = aa + 1

            Next


        Catch ex As Exception
        End Try


        oDB.Close()

        'calcula hora e minuto
        HoraAtual = Format(DateTime.Now, "HH")
        ' Only the hour is read here; MinutoAtual is used as it stands. muitu is minutes since
        ' midnight, in the range 0 to 1439. Hour 14 with MinutoAtual 30 gives 14*60+30 = 870,
        ' which falls inside the 780–899 window.
        converti = CType(HoraAtual, Double)
        muitu = converti * 60 + MinutoAtual

        ' pontus and qual are not declared in this method. Each treatment step below writes them
        ' and then reads them back, so clearing them here keeps a value from before this point
        ' from being added as a row.
        pontus = ""
        ' Clearing the list makes each call rebuild it from nothing. Every row added below has the
        ' point as item text, the action as SubItems(1) and the category as SubItems(2), the
        ' column the trimming at the end reads.
        tratamento.Items.Clear()
        ' bxz, bixinho, hji and yyo serve only the spinal-segment collection inside the walk. oque
        ' is the action text that goes with pontus and qual in each row.
        Dim oque As String, bxz() As Double, bixinho() As String, hji As Integer, yyo As String

        oque = ""
        vanessa = 0
        ' bixinho collects spinal segments and hji counts them. At most five organs are walked and
        ' each adds at most two segments, so hji stays at 10 or below and the 21 slots are enough.
        ReDim bxz(20)
        ReDim bixinho(20)
        hji = 0
        ' yyo builds a spaced text of the same segments in walk order. For example, Coração then
        ' Rim gives " T2  T10, T11 ".
        yyo = ""
        oDB.Close()
        AbrirBanco()
        vanessa = 0
        ' This walks the organs at indexes 0 to 4 in total order. For each organ it records the
        ' spinal segments and adds one mother or son point. It ends at the first blank organ name,
        ' or after the fallback below.
        Do

            ' pontus and qual are reset on every pass, so a row is added only for the organ at
            ' this index. oque is not reset, but every branch that sets pontus also sets oque, and
            ' oque is read only when pontus is set.
            pontus = ""
            qual = ""
            'sedo os totais
            If Trim(orgaotodos(vanessa)) = "Coração" Then

                ' Coração and Pericárdio both add T2, so when both are among the walked organs the
                ' segment list holds T2 twice.
                yyo = yyo & " T2 "
                bixinho(hji) = "T2"
                bxz(hji) = 2
                hji = hji + 1

            End If
            If Trim(orgaotodos(vanessa)) = "Intestino delgado" Then

                yyo = yyo & " T12 "
                bixinho(hji) = "T12"
                bxz(hji) = 2
                hji = hji + 1
            End If
            If Trim(orgaotodos(vanessa)) = "Intestino grosso" Then

                yyo = yyo & " L1 "
                bixinho(hji) = "L1"
                bxz(hji) = 1
                hji = hji + 1
            End If
            If Trim(orgaotodos(vanessa)) = "Pulmão" Then

                yyo = yyo & " T3 "
                bixinho(hji) = "T3"
                hji = hji + 1
            End If
            If Trim(orgaotodos(vanessa)) = "Rim" Then

                ' Rim fills two slots, T11 then T10, so hji advances by two. The text in yyo lists
                ' them the other way round.
                yyo = yyo & " T10, T11 "
                bixinho(hji) = "T11"
                hji = hji + 1
                bixinho(hji) = "T10"
                hji = hji + 1

            End If
            If Trim(orgaotodos(vanessa)) = "Bexiga" Then

                yyo = yyo & " L3 "
                bixinho(hji) = "L3"
                hji = hji + 1
            End If
            If Trim(orgaotodos(vanessa)) = "Fígado" Then

                yyo = yyo & " T5 "
                bixinho(hji) = "T5"
                hji = hji + 1
            End If
            If Trim(orgaotodos(vanessa)) = "Vesícula biliar" Then

                yyo = yyo & " T4 "
                bixinho(hji) = "T4"
                hji = hji + 1
            End If
            If Trim(orgaotodos(vanessa)) = "Pericárdio" Then

                yyo = yyo & " T2 "
                bixinho(hji) = "T2"
                hji = hji + 1
            End If
            If Trim(orgaotodos(vanessa)) = "Estômago" Then

                yyo = yyo & " T6, T7 "
                bixinho(hji) = "T6"
                hji = hji + 1
                bixinho(hji) = "T7"
                hji = hji + 1
            End If
            ' T7 is added twice when both Estômago and Baço pâncreas are walked, so the segment
            ' list can hold the same vertebra twice. Triplo aquecedor and any unlisted name add no
            ' segment.
            If Trim(orgaotodos(vanessa)) = "Baço pâncreas" Then

                yyo = yyo & " T7, T8 "
                bixinho(hji) = "T7"
                hji = hji + 1
                bixinho(hji) = "T8"
                hji = hji + 1
            End If
            oDB.Close()
            AbrirBanco()
            ' For each organ, a yang tag sedates the son point and a yin tag tonifies the mother
            ' point. Tags are compared as lowercase "yang" and "yin". Only the Coração and
            ' Intestino delgado tests trim, so elsewhere the stored text must match exactly. A
            ' name that matches no block leaves pontus empty.
            If Trim(orgaotodos(vanessa)) = "Coração" And Trim(orgaotodosnumero(vanessa)) = "yang" Then
                pontus = "C7"
                qual = "Filho, yuan"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Coração" And orgaotodosnumero(vanessa) = "yin" Then
                qual = "Mãe"
                pontus = "C9"
                oque = "Tonificar"
            End If

            If Trim(orgaotodos(vanessa)) = "Intestino delgado" And Trim(orgaotodosnumero(vanessa)) = "yang" Then
                pontus = "ID8"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Intestino delgado" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "ID3"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            If orgaotodos(vanessa) = "Intestino grosso" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "IG2"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Intestino grosso" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "IG11"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            If orgaotodos(vanessa) = "Pulmão" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "P5"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Pulmão" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "P9"
                qual = "Mãe, yuan"
                oque = "Tonificar"
            End If

            ' Rim is the one organ whose tags work the other way round. Yin sedates R1 and yang
            ' tonifies R7.
            If orgaotodos(vanessa) = "Rim" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "R1"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Rim" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "R7"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            If orgaotodos(vanessa) = "Bexiga" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "B65"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Bexiga" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "B67"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            If orgaotodos(vanessa) = "Fígado" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "F2"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Fígado" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "F8"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            If orgaotodos(vanessa) = "Vesícula biliar" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "VB38"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Vesícula biliar" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "VB43"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            If orgaotodos(vanessa) = "Triplo aquecedor" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "TA10"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Triplo aquecedor" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "TA3"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            If orgaotodos(vanessa) = "Pericárdio" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "PC7"
                qual = "Filho, yuan"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Pericárdio" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "PC9"
                qual = "Mãe"
                oque = "Tonificar"
            End If


            If orgaotodos(vanessa) = "Estômago" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "E45"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Estômago" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "E41"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            If orgaotodos(vanessa) = "Baço pâncreas" And orgaotodosnumero(vanessa) = "yang" Then
                pontus = "BP5"
                qual = "Filho"
                oque = "Sedar"

            ElseIf orgaotodos(vanessa) = "Baço pâncreas" And orgaotodosnumero(vanessa) = "yin" Then
                pontus = "BP2"
                qual = "Mãe"
                oque = "Tonificar"
            End If

            ' After this close the method opens no further connection. It therefore ends with the
            ' connection closed, whether the walk stops at a blank name, after the fallback, or
            ' after index 4.
            oDB.Close()

            'se horario for entre:60 a 179 = xgb; 180 a 299=plm; 300 a 419 = ml; 420 a 539 = e; 540 a 659 bp;660 a 779 = c;780-899=ig;900-1019=b;1020-1139=r;1140-1259pc;
            'se fora do horário, va para as funções secundárias
            If muitu >= 60 And muitu <= 179 And orgaotodos(vanessa) = "Fígado" Then
                ' Each organ owns a 120-minute window of the organ clock, starting with Fígado at
                ' 60–179. A matching organ gets " e relógio cósmico" appended to its category. For
                ' example, muitu 200 (03:20) tags a Pulmão row.
                qual = qual & " e relógio cósmico"
            End If
            ' Window bounds are inclusive at both ends. For example, muitu 179 (02:59) still
            ' belongs to Fígado, and 180 starts Pulmão.
            If muitu >= 180 And muitu <= 299 And orgaotodos(vanessa) = "Pulmão" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 300 And muitu <= 419 And orgaotodos(vanessa) = "Intestino grosso" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 420 And muitu <= 539 And orgaotodos(vanessa) = "Estômago" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 540 And muitu <= 659 And orgaotodos(vanessa) = "Baço pâncreas" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 660 And muitu <= 779 And orgaotodos(vanessa) = "Coração" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 780 And muitu <= 899 And orgaotodos(vanessa) = "Intestino delgado" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 900 And muitu <= 1019 And orgaotodos(vanessa) = "Bexiga" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 1020 And muitu <= 1139 And orgaotodos(vanessa) = "Rim" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 1140 And muitu <= 1259 And orgaotodos(vanessa) = "Pericárdio" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 1260 And muitu <= 1379 And orgaotodos(vanessa) = "Triplo aquecedor" Then
                qual = qual & " e relógio cósmico"
            End If
            If muitu >= 1380 And muitu <= 1439 And orgaotodos(vanessa) = "Vesícula biliar" Then
                qual = qual & " e relógio cósmico"
            End If
            ' The Vesícula biliar window runs from 23:00 to 00:59 and wraps past midnight, so it
            ' is tested as two ranges.
            If muitu >= 0 And muitu <= 59 And orgaotodos(vanessa) = "Vesícula biliar" Then
                qual = qual & " e relógio cósmico"
            End If
            'linha de função

            If pontus <> "" Then

                ' Only organs that matched a mother/son block produce a row here. Blank or unknown
                ' names add nothing.
                fantas = tratamento.Items.Add(pontus)
                ' Items.Add returns the new ListViewItem, and the two SubItems.Add calls fill
                ' columns 1 and 2 in that order. qual here already carries any clock tag. When
                ' pontus was empty, a tag appended to qual above is dropped, since no row is added
                ' and the fallback sets qual afresh.
                fantas.SubItems.Add(oque)
                fantas.SubItems.Add(qual)
            End If

            'linha de falsos positivos inicio
            If pontus = "" AndAlso vanessa = 1 Then
                ' The fallback steps back to index 0, the lowest-total organ, and adds four rows
                ' for it. The Exit Do below ends the walk even when nothing here matches, so
                ' organs at indexes 2 to 4 are then never walked and add no segments or clock
                ' tags. If index 1 was blank, organ 0's mother/son point is added a second time.
                ' For example, Fígado yin then a blank slot gives F8, then F8, R10, F4, P8.
                vanessa = vanessa - 1

                ' Every organ block here adds four rows. Except for Intestino delgado yang, whose
                ' last three rows all tonify, the first two rows share one action, and the last
                ' two, both of one element, take the opposite action. These rows carry no clock
                ' tag, because qual is reassigned for each row.
                If Trim(orgaotodos(vanessa)) = "Coração" And Trim(orgaotodosnumero(vanessa)) = "yang" Then
                    pontus = "C7"
                    qual = "Filho, yuan"
                    oque = "Sedar"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "BP3"
                    qual = "Terra e yuan"
                    oque = "Sedar"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "C3"
                    qual = "Água"
                    oque = "Tonificar"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "R10"
                    qual = "Água"
                    oque = "Tonificar"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Coração" And orgaotodosnumero(vanessa) = "yin" Then
                    qual = "Mãe"
                    pontus = "C9"
                    oque = "Tonificar"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)


                    pontus = "F1"
                    oque = "Tonificar"
                    qual = "Madeira"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "C3"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "R10"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                End If

                If Trim(orgaotodos(vanessa)) = "Intestino delgado" And Trim(orgaotodosnumero(vanessa)) = "yang" Then
                    pontus = "ID8"
                    qual = "Filho"
                    oque = "Sedar"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "E36"
                    oque = "Tonificar"
                    qual = "Terra e ho"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "ID2"
                    oque = "Tonificar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "B66"
                    oque = "Tonificar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Intestino delgado" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "ID3"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "VB41"
                    oque = "Tonificar"
                    qual = "Madeira"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "ID2"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "B66"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                End If
                If orgaotodos(vanessa) = "Intestino grosso" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "IG2"
                    qual = "Filho"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "B66"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "IG5"
                    oque = "Tonificar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "ID5"
                    oque = "Tonificar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Intestino grosso" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "IG11"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "E36"
                    oque = "Tonificar"
                    qual = "Terra e ho"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "IG5"
                    oque = "Sedar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "ID5"
                    oque = "Sedar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                End If


                If orgaotodos(vanessa) = "Pulmão" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "P5"
                    qual = "Filho"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "R10"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "P10"
                    oque = "Tonificar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "C8"
                    oque = "Tonificar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Pulmão" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "P9"
                    qual = "Mãe, influência e yuan"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "BP3"
                    oque = "Tonificar"
                    qual = "Terra e yuan"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "P10"
                    oque = "Sedar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "C8"
                    oque = "Sedar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                End If


                If orgaotodos(vanessa) = "Rim" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "R1"
                    oque = "Sedar"
                    qual = "Filho"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "F1"
                    oque = "Sedar"
                    qual = "Madeira"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "R3"
                    oque = "Tonificar"
                    qual = "Terra e yuan"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "BP3"
                    oque = "Tonificar"
                    qual = "Terra e yuan"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                ElseIf orgaotodos(vanessa) = "Rim" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "R7"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "P8"
                    oque = "Tonificar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "R3"
                    oque = "Sedar"
                    qual = "Terra e yuan"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "BP3"
                    oque = "Sedar"
                    qual = "Terra e yuan"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                End If


                If orgaotodos(vanessa) = "Bexiga" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "B65"
                    qual = "Filho"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "VB41"
                    oque = "Sedar"
                    qual = "Madeira"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "B54"
                    oque = "Tonificar"
                    qual = "Terra"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "E36"
                    oque = "Tonificar"
                    qual = "Terra e ho"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Bexiga" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "B67"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "IG1"
                    oque = "Tonificar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "B54"
                    oque = "Sedar"
                    qual = "Terra"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "E36"
                    oque = "Sedar"
                    qual = "Terra e ho"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                End If


                If orgaotodos(vanessa) = "Fígado" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "F2"
                    qual = "Filho"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "C8"
                    oque = "Sedar"
                    qual = "Fogo"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "F4"
                    oque = "Tonificar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "P8"
                    oque = "Tonificar"
                    qual = "Metal"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Fígado" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "F8"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "R10"
                    oque = "Tonificar"
                    qual = "Água"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "F4"
                    oque = "Sedar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "P8"
                    oque = "Sedar"
                    qual = "Metal"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                End If

                If orgaotodos(vanessa) = "Vesícula biliar" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "VB38"
                    qual = "Filho"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "ID5"
                    oque = "Sedar"
                    qual = "Fogo"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "VB44"
                    oque = "Tonificar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "IG1"
                    oque = "Tonificar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Vesícula biliar" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "VB43"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "B66"
                    oque = "Tonificar"
                    qual = "Água"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "VB44"
                    oque = "Sedar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "IG1"
                    ' This row's action is the lowercase text "sedar", so an exact comparison with
                    ' "Sedar" treats it as a different value.
                    oque = "sedar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                End If


                If orgaotodos(vanessa) = "Triplo aquecedor" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "TA10"
                    qual = "Filho"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "E36"
                    oque = "Sedar"
                    qual = "Terra e ho"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "TA2"
                    oque = "Tonificar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "B66"
                    oque = "Tonificar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Triplo aquecedor" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "TA3"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "VB41"
                    oque = "Tonificar"
                    qual = "Madeira"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "TA2"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "B66"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                End If


                If orgaotodos(vanessa) = "Pericárdio" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "PC7"
                    qual = "Filho, yuan"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "BP3"
                    oque = "Sedar"
                    qual = "Terra e yuan"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "PC3"
                    oque = "Tonificar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "R10"
                    oque = "Tonificar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Pericárdio" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "PC9"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "F1"
                    oque = "Tonificar"
                    qual = "Madeira"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "PC3"
                    oque = "Sedar"
                    qual = "Água"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "R10"
                    oque = "Sedar"
                    qual = "Água"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                End If


                If orgaotodos(vanessa) = "Estômago" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "E45"
                    qual = "Filho"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "IG1"
                    oque = "Sedar"
                    qual = "Metal"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "E43"
                    oque = "Tonificar"
                    qual = "Madeira"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "VB41"
                    oque = "Tonificar"
                    qual = "Madeira"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                ElseIf orgaotodos(vanessa) = "Estômago" And orgaotodosnumero(vanessa) = "yin" Then

                    pontus = "E41"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "ID5"
                    oque = "Tonificar"
                    qual = "Fogo"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "E43"
                    oque = "Sedar"
                    qual = "Madeira"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "VB41"
                    oque = "Sedar"
                    qual = "Madeira"

                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                End If


                If orgaotodos(vanessa) = "Baço pâncreas" And orgaotodosnumero(vanessa) = "yang" Then
                    pontus = "BP5"
                    qual = "Filho"
                    oque = "Sedar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "P8"
                    oque = "Sedar"
                    qual = "Metal"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "BP1"
                    oque = "Tonificar"
                    qual = "Madeira"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "F1"
                    oque = "Tonificar"
                    qual = "Madeira"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                ElseIf orgaotodos(vanessa) = "Baço pâncreas" And orgaotodosnumero(vanessa) = "yin" Then
                    pontus = "BP2"
                    qual = "Mãe"
                    oque = "Tonificar"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)

                    pontus = "C8"
                    oque = "Tonificar"
                    qual = "Fogo"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "BP1"
                    oque = "Sedar"
                    qual = "Madeira"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                    pontus = "F1"
                    oque = "Sedar"
                    qual = "Madeira"
                    fantas = tratamento.Items.Add(pontus)
                    fantas.SubItems.Add(oque)
                    fantas.SubItems.Add(qual)
                End If
                ' NUMBRO is called here only on the fallback path. A walk that ends at a blank
                ' name or after index 4 first calls it after the Ho search.
                NUMBRO()

                Exit Do
            End If

            ' A blank at index 1 never reaches this test, because pontus is then empty and the
            ' fallback exits first. A blank at index 0, 2, 3 or 4 ends the walk here.
            If orgaotodos(vanessa) = "" Then
                Exit Do
            End If
            ' vanessa is a Double. The Loop While test lets it reach 4, so at most indexes 0 to 4
            ' are walked.
            vanessa = vanessa + 1
        Loop While vanessa <= 4

        ReDim diagparc(20)
        office = 0


        ReDim nosso2(20)
        otherway = 0

        'limpa distancia
        diagparc(office) = bixinho(office)
        nosso2(office) = bixinho(office)
        recolhe = 0
        Do
            If bixinho(recolhe) <> nosso2(otherway) Then

                otherway = otherway + 1

                nosso2(otherway) = bixinho(recolhe)

            End If

            recolhe = recolhe + 1
        Loop Until recolhe > 20

        ReDim ordenado(12)
        vert1 = ""
        vert2 = ""
        office = 0
        Do
            vert1 = bixinho(office)
            vert2 = bixinho(office + 1)
            i1 = 0
            Do
                If vert1 > bixinho(office + 1) Then
                End If
                i1 = i1 + 1
            Loop Until i1 > 10
            office = office + 1
        Loop Until office > 10

        ' The three quiropra boxes and Listquiro are emptied so that they are rebuilt from bixinho
        ' on every call.
        quiropra1.Items.Clear()
        quiropra2.Items.Clear()
        quiropra3.Items.Clear()
        Listquiro.Items.Clear()
        office = 0
        ' Slots 0 to 11 hold every segment collected, since hji never passes 10. The unused slots
        ' add blank items.
        Do
            ' Listquiro receives slots 0 to 11 of bixinho in walk order, before any sorting.
            coloca = Listquiro.Items.Add(bixinho(office))
            office = office + 1
        Loop Until office > 11
        ' ListView sorts by item text, not by number. T10 and T11 come before T2, and every L
        ' segment comes before every T segment. Blank items sort first.
        Listquiro.Sorting = SortOrder.Ascending
        Eliminar(Listquiro)
        Listquiro.Sorting = SortOrder.Ascending
        Listquiro.Focus()
        Listquiro.Sorting = SortOrder.Ascending
        quantos = 0
        ' vertebra is filled only up to the list's item count. Slots beyond that stay Nothing,
        ' which VB string comparison treats as "", so the box loop skips them as blank.
        ReDim vertebra(20)
        ' vertebra takes the list in its sorted order. At most 12 items reach it, which fits
        ' within its 21 slots.
        For office = 0 To Listquiro.Items.Count - 1
            ' SubItems(0) of a ListViewItem is the item's own text, so this reads the segment
            ' name.
            vertebra(office) = Listquiro.Items(office).SubItems(0).Text
        Next
        office = 0
        ' The box is chosen by position in vertebra (0–3, 4–7, 8–11), not by how many items were
        ' already placed. A blank entry is skipped but still uses up its position. The loop stops
        ' at 11, so the < 13 bound is never reached.
        Do
            ' Suppose the sorted list were ten blanks followed by T2 and T5. Those two would sit
            ' at positions 10 and 11, both would land in quiropra3, and the first two boxes would
            ' stay empty.
            If vertebra(office) <> "" Then
                If office < 4 Then
                    fantas = quiropra1.Items.Add(vertebra(office))
                    quantos = quantos + 1
                End If
                If office >= 4 And office < 8 Then
                    fantas = quiropra2.Items.Add(vertebra(office))
                    quantos = quantos + 1
                End If
                If office >= 8 And office < 13 Then
                    fantas = quiropra3.Items.Add(vertebra(office))
                    quantos = quantos + 1
                End If
                ' Eliminar is applied to all three boxes after each segment is added, not once
                ' after the loop.
                Eliminar(quiropra1)
                Eliminar(quiropra2)
                Eliminar(quiropra3)
            End If
            office = office + 1
        Loop Until office > 11
        ' quantos counts items as they are added, before the Eliminar calls on the three boxes. It
        ' only chooses singular or plural wording for the heading.
        If quantos = 0 Then
            GroupBox13.Text = "Quiropraxia:"
        End If
        ' quantos is a Double but holds only whole counts, so these equality tests are exact.
        If quantos = 1 Then
            GroupBox13.Text = " Quiropraxia: Executar a técnica na vértebra:  "
        End If
        If quantos > 1 Then
            GroupBox13.Text = " Quiropraxia: Executar a técnica nas vértebras:  "
        End If

        ' This adds the Shu/Mo point for the organ at index 0, the lowest total. Yang sedates its
        ' Shu point and yin tonifies its Mo point. Here Rim follows the same yang/yin order as the
        ' other organs, unlike in the mother/son table above.
        vanessa = 0
        ' pontus, qual and oque are cleared so that a blank or unrecognised organ at index 0 adds
        ' no Shu/Mo row.
        pontus = ""
        qual = ""
        oque = ""
        ' Name and tag are trimmed only in the Coração and Intestino delgado yang tests. The other
        ' entries compare the stored text exactly, as in the walk.
        If Trim(orgaotodos(vanessa)) = "Coração" And Trim(orgaotodosnumero(vanessa)) = "yang" Then
            pontus = "B15"
            qual = "Shu do C"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Coração" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "VC14"
            qual = "Mo do C"
            oque = "Tonificar"
        End If
        If Trim(orgaotodos(vanessa)) = "Intestino delgado" And Trim(orgaotodosnumero(vanessa)) = "yang" Then
            pontus = "B27"
            qual = "Shu do ID"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Intestino delgado" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "VC4"
            oque = "Tonificar"
            qual = "Mo do ID"
        End If
        If orgaotodos(vanessa) = "Intestino grosso" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B25"
            qual = "Shu do IG"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Intestino grosso" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "E25"
            oque = "Tonificar"
            qual = "Mo do IG"
        End If
        If orgaotodos(vanessa) = "Pulmão" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B13"
            qual = "Shu do P"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Pulmão" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "P1"
            oque = "Tonificar"
            qual = "Mo do P"
        End If
        If orgaotodos(vanessa) = "Rim" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B23"
            qual = "Shu do R"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Rim" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "VB25"
            oque = "Tonificar"
            qual = "Mo do R"
        End If
        If orgaotodos(vanessa) = "Bexiga" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B28"
            qual = "Shu da B"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Bexiga" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "VC3"
            qual = "Mo da B"
            oque = "Tonificar"
        End If
        If orgaotodos(vanessa) = "Fígado" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B18"
            qual = "Shu do F"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Fígado" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "F14"
            qual = "Mo do F"
            oque = "Tonificar"
        End If
        If orgaotodos(vanessa) = "Vesícula biliar" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B19"
            qual = "Shu da VB"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Vesícula biliar" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "VB24"
            oque = "Tonificar"
            qual = "Mo da VB"
        End If
        If orgaotodos(vanessa) = "Triplo aquecedor" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B22"
            qual = "Shu do TA"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Triplo aquecedor" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "VC5"
            qual = "Mo do TA"
            oque = "Tonificar"
        End If
        If orgaotodos(vanessa) = "Pericárdio" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B14"
            qual = "Shu do PC"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Pericárdio" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "VC17"
            qual = "Mo do PC"
            oque = "Tonificar"
        End If
        If orgaotodos(vanessa) = "Estômago" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B21"
            qual = "Shu do E"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Estômago" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "VC12"
            qual = "Mo do E"
            oque = "Tonificar"
        End If
        If orgaotodos(vanessa) = "Baço pâncreas" And orgaotodosnumero(vanessa) = "yang" Then
            pontus = "B20"
            qual = "Shu do BP"
            oque = "Sedar"
        ElseIf orgaotodos(vanessa) = "Baço pâncreas" And orgaotodosnumero(vanessa) = "yin" Then
            pontus = "F13"
            qual = "Mo do BP"
            oque = "Tonificar"
        End If
        If pontus <> "" Then
            fantas = tratamento.Items.Add(pontus)
            fantas.SubItems.Add(oque)
            fantas.SubItems.Add(qual)
        End If

        ' This adds the yuan point for the organ at index 1. The action follows its tag: only the
        ' exact text "yang" gives Sedar, and anything else gives Tonificar.
        vanessa = 1
        ' qual is not cleared here. Each block that sets pontus also sets qual, and the row is
        ' added only when pontus is set.
        oque = ""
        pontus = ""
        ' Only the organ name picks the point, and only the tag picks the action. For example, Rim
        ' tagged "yin" at index 1 gives R3, Tonificar, "Yuan do R".
        If Trim(orgaotodos(vanessa)) = "Coração" Then
            pontus = "C7"
            qual = "Yuan do C"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If Trim(orgaotodos(vanessa)) = "Intestino delgado" Then
            pontus = "ID4"
            qual = "Yuan do ID"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Intestino grosso" Then
            pontus = "IG4"
            qual = "Yuan do IG"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Pulmão" Then
            pontus = "P9"
            qual = "Yuan do P"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Rim" Then
            pontus = "R3"
            qual = "Yuan do R"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Bexiga" Then
            pontus = "B64"
            qual = "Yuan da B"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Fígado" Then
            pontus = "F3"
            qual = "Yuan da F"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Vesícula biliar" Then
            pontus = "VB40"
            qual = "Yuan da VB"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Triplo aquecedor" Then
            pontus = "TA4"
            qual = "Yuan do TA"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Pericárdio" Then
            pontus = "PC7"
            qual = "Yuan do PC"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Estômago" Then
            pontus = "E42"
            qual = "Yuan do E"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If orgaotodos(vanessa) = "Baço pâncreas" Then
            pontus = "BP3"
            qual = "Yuan do BP"
            If orgaotodosnumero(vanessa) = "yang" Then
                oque = "Sedar"
            Else
                oque = "Tonificar"
            End If
        End If
        If pontus <> "" Then
            fantas = tratamento.Items.Add(pontus)
            fantas.SubItems.Add(oque)
            fantas.SubItems.Add(qual)
        End If

        cont = 0
        ' bira is the found flag for the Ho search and must start as "N". It is set to "S" only
        ' inside a matching block.
        bira = "N"

        couruja = 0
        ' pontus is cleared so that no Ho row is added when none of those organs appears between
        ' index 2 and 22.
        pontus = ""

        ' This searches from index 2 for the first yang organ: Intestino delgado, Intestino
        ' grosso, Bexiga, Vesícula biliar, Triplo aquecedor or Estômago. It adds that organ's Ho
        ' point and passes over all other organs. bira ends the search at the first hit, and index
        ' 22 is the last one checked.
        cont = 2
        Do
            ' oque is cleared on each pass. pontus is not, but it changes only when a block
            ' matches, and the loop exits on that same pass.
            oque = ""
            If Trim(orgaotodos(cont)) = "Intestino delgado" Then
                pontus = "E39" 'influencia yanglias
                qual = "Ho do ID"
                bira = "S"
                If orgaotodosnumero(cont) = "yang" Then
                    oque = "Sedar"
                Else
                    oque = "Tonificar"
                End If
                couruja = cont
            End If
            If orgaotodos(cont) = "Intestino grosso" Then
                pontus = "E37" 'influencia yanglias
                If orgaotodosnumero(cont) = "yang" Then
                    oque = "Sedar"
                Else
                    oque = "Tonificar"
                End If
                qual = "Ho do IG"
                couruja = cont
                bira = "S"
            End If

            If orgaotodos(cont) = "Bexiga" Then
                pontus = "B40" 'influencia yanglias
                If orgaotodosnumero(cont) = "yang" Then
                    oque = "Sedar"
                Else
                    oque = "Tonificar"
                End If
                qual = "Ho da B"
                couruja = cont
                bira = "S"
            End If

            If orgaotodos(cont) = "Vesícula biliar" Then
                pontus = "VB34" 'influencia yanglias
                couruja = cont
                qual = "Ho da VB"
                If orgaotodosnumero(cont) = "yang" Then
                    oque = "Sedar"
                Else
                    oque = "Tonificar"
                End If
                bira = "S"

            End If
            If orgaotodos(cont) = "Triplo aquecedor" Then
                pontus = "B39" 'influencia yanglias
                couruja = cont
                qual = "Ho do TA"
                If orgaotodosnumero(cont) = "yang" Then
                    oque = "Sedar"
                Else
                    oque = "Tonificar"
                End If
                bira = "S"

            End If

            If orgaotodos(cont) = "Estômago" Then
                pontus = "E36" 'influencia yanglias
                If orgaotodosnumero(cont) = "yang" Then
                    oque = "Sedar"
                Else
                    oque = "Tonificar"
                End If
                qual = "Ho do E"
                couruja = cont
                bira = "S"
            End If


            If bira = "S" Then

                Exit Do
            End If

            ' cont reaches 22 at most, so slots 23 and 24 are never searched.
            cont = cont + 1
        Loop Until cont > 22

        ' pontus is still empty here only when none of the six listed organs appears from index 2
        ' to 22.
        If pontus <> "" Then
            fantas = tratamento.Items.Add(pontus)
            fantas.SubItems.Add(oque)
            fantas.SubItems.Add(qual)
        End If

        NUMBRO()
        'calcula hora e minuto
        HoraAtual = Format(DateTime.Now, "HH")
        ' muitu is recomputed with the same formula, so it reflects the time at this point of the
        ' run.
        converti = CType(HoraAtual, Double)
        muitu = converti * 60 + MinutoAtual
        maoteste = ""
        ' These resets make the clock pass add nothing when no organ from index 5 to 22 has its
        ' window now.
        qual = ""
        oque = ""
        pontus = ""

        ' Organs 0 to 4 already got the clock tag during the walk, so this pass looks only at
        ' indexes 5 to 22. It adds the mother or son point of the first organ whose window
        ' contains the current time. Exit For keeps this to one row.
        For intervalo = 5 To 22
            ' muitu does not change inside the loop, so only the window holding it can match, and
            ' the first index holding that organ with a "yin" or "yang" tag wins. For example,
            ' muitu 870 (14:30) with Intestino delgado tagged yang at index 7 gives ID8, Sedar,
            ' "Filho e relógio cósmico". When the walk stopped before index 4, organs at the
            ' skipped indexes up to 4 are tested against the clock in neither pass.
            If muitu >= 60 And muitu <= 179 Then
                If orgaotodos(intervalo) = "Fígado" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "F2"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Fígado" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "F8"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If

            If muitu >= 180 And muitu <= 299 Then
                If orgaotodos(intervalo) = "Pulmão" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "P5"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Pulmão" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "P9"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If


            If muitu >= 300 And muitu <= 419 Then
                If orgaotodos(intervalo) = "Intestino grosso" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "IG2"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Intestino grosso" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "IG11"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If


            If muitu >= 420 And muitu <= 539 Then
                If orgaotodos(intervalo) = "Estômago" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "E45"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Estômago" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "E41"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If


            If muitu >= 540 And muitu <= 659 Then
                If orgaotodos(intervalo) = "Baço pâncreas" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "BP5"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Baço pâncreas" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "BP2"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If

            If muitu >= 660 And muitu <= 779 Then

                If Trim(orgaotodos(intervalo)) = "Coração" And Trim(orgaotodosnumero(intervalo)) = "yang" Then
                    pontus = "C7"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"

                ElseIf orgaotodos(intervalo) = "Coração" And orgaotodosnumero(intervalo) = "yin" Then
                    qual = "Mãe e relógio cósmico"
                    pontus = "C9"
                    oque = "Tonificar"
                End If

            End If


            If muitu >= 780 And muitu <= 899 Then
                If Trim(orgaotodos(intervalo)) = "Intestino delgado" And Trim(orgaotodosnumero(intervalo)) = "yang" Then
                    pontus = "ID8"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Intestino delgado" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "ID3"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If


            If muitu >= 900 And muitu <= 1019 Then
                If orgaotodos(intervalo) = "Bexiga" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "B65"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Bexiga" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "B67"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If

            If muitu >= 1020 And muitu <= 1139 Then
                ' Rim keeps the walk's reversed order here: yin sedates R1 and yang tonifies R7.
                If orgaotodos(intervalo) = "Rim" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "R1"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Rim" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "R7"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"

                End If

            End If

            If muitu >= 1140 And muitu <= 1259 Then
                If orgaotodos(intervalo) = "Pericárdio" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "PC7"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Pericárdio" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "PC9"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If

            If muitu >= 1260 And muitu <= 1379 Then
                If orgaotodos(intervalo) = "Triplo aquecedor" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "TA10"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Triplo aquecedor" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "TA3"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If

            End If

            If muitu >= 1380 And muitu <= 1439 Then
                If orgaotodos(intervalo) = "Vesícula biliar" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "VB38"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Vesícula biliar" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "VB43"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If
            End If

            ' The Vesícula biliar check is repeated for 00:00 to 00:59, matching the two-range
            ' test in the walk.
            If muitu >= 0 And muitu <= 59 Then

                If orgaotodos(intervalo) = "Vesícula biliar" And orgaotodosnumero(intervalo) = "yang" Then
                    pontus = "VB38"
                    qual = "Filho e relógio cósmico"
                    oque = "Sedar"
                ElseIf orgaotodos(intervalo) = "Vesícula biliar" And orgaotodosnumero(intervalo) = "yin" Then
                    pontus = "VB43"
                    qual = "Mãe e relógio cósmico"
                    oque = "Tonificar"
                End If
            End If
            If pontus <> "" Then
                Exit For
            End If
        Next

        If pontus <> "" Then
            fantas = tratamento.Items.Add(pontus)
            fantas.SubItems.Add(oque)
            fantas.SubItems.Add(qual)
        End If

        NUMBRO()
        ' This adds an accelerator pair for the weaker side. A lower yin total tonifies P7 and R6,
        ' and a lower yang total tonifies ID3 and B62. Equal totals add neither pair.
        If yyin < yyang Then

            ' Each accelerator row names both points in its category, its own point first, so the
            ' pair can be read from either row.
            fantas = tratamento.Items.Add("P7")
            fantas.SubItems.Add("Tonificar")
            fantas.SubItems.Add("Acelerador do Yin Qi (P7 R6)")

            fantas = tratamento.Items.Add("R6")
            fantas.SubItems.Add("Tonificar")
            fantas.SubItems.Add("Acelerador do Yin Qi (R6 P7)")

        ElseIf yyang < yyin Then

            fantas = tratamento.Items.Add("ID3")
            fantas.SubItems.Add("Tonificar")
            fantas.SubItems.Add("Acelerador do Yang Qi (ID3 B62)")

            fantas = tratamento.Items.Add("B62")
            fantas.SubItems.Add("Tonificar")
            fantas.SubItems.Add("Acelerador do Yang Qi (B62 ID3)")
        End If

        ' Each symptom row must have at least 10 columns, because columns 0 to 9 are read
        ' unconditionally. Columns 1–3 and 4–6 each hold a triplet of point, action and category.
        ReDim bixiga(20)
        ' An empty symptom list skips the loop. bixiga's first ten slots are overwritten for each
        ' row, so no value carries over from the previous symptom.
        For j1 = 0 To sintomaspaciente.Items.Count - 1
            bixiga(0) = sintomaspaciente.Items(j1).SubItems(0).Text
            bixiga(1) = sintomaspaciente.Items(j1).SubItems(1).Text
            bixiga(2) = sintomaspaciente.Items(j1).SubItems(2).Text
            bixiga(3) = sintomaspaciente.Items(j1).SubItems(3).Text
            bixiga(4) = sintomaspaciente.Items(j1).SubItems(4).Text
            bixiga(5) = sintomaspaciente.Items(j1).SubItems(5).Text
            bixiga(6) = sintomaspaciente.Items(j1).SubItems(6).Text
            bixiga(7) = sintomaspaciente.Items(j1).SubItems(7).Text
            bixiga(8) = sintomaspaciente.Items(j1).SubItems(8).Text
            bixiga(9) = sintomaspaciente.Items(j1).SubItems(9).Text
            ' The whole row is skipped when its first point is blank, even if the second triplet
            ' is filled.
            If Trim(bixiga(1)) <> "" Then

                ' Categories are compared as exact text, case included, so only rows tagged
                ' exactly "Confluência", "Shu" or "Mo", or whose trimmed point is VB34, are
                ' copied.
                If bixiga(3) = "Confluência" Then
                    fantas = tratamento.Items.Add(bixiga(1))
                    fantas.SubItems.Add(bixiga(2))
                    fantas.SubItems.Add(bixiga(3))
                End If
                ' The second triplet is tested on its own, so one symptom row can add up to two
                ' Confluência rows.
                If bixiga(6) = "Confluência" Then
                    fantas = tratamento.Items.Add(bixiga(4))
                    fantas.SubItems.Add(bixiga(5))
                    fantas.SubItems.Add(bixiga(6))
                End If

                ' A Mo point matches both this test and the Mo test below, so it is added twice. A
                ' Confluência point is added once. VB34 in either position is added whatever its
                ' category, on top of any category match.
                If bixiga(3) = "Shu" Or bixiga(3) = "Mo" Then
                    ' For example, a row with VC12, Tonificar, Mo in the first triplet and E36,
                    ' Sedar, Terra in the second adds VC12 twice, here and in the Mo test, and
                    ' does not add E36.
                    fantas = tratamento.Items.Add(bixiga(1))
                    fantas.SubItems.Add(bixiga(2))
                    fantas.SubItems.Add(bixiga(3))
                End If
                If bixiga(6) = "Shu" Or bixiga(6) = "Mo" Then
                    fantas = tratamento.Items.Add(bixiga(4))
                    fantas.SubItems.Add(bixiga(5))
                    fantas.SubItems.Add(bixiga(6))
                End If

                If bixiga(3) = "Mo" Then
                    fantas = tratamento.Items.Add(bixiga(1))
                    fantas.SubItems.Add(bixiga(2))
                    fantas.SubItems.Add(bixiga(3))
                End If
                If bixiga(6) = "Mo" Then
                    fantas = tratamento.Items.Add(bixiga(4))
                    fantas.SubItems.Add(bixiga(5))
                    fantas.SubItems.Add(bixiga(6))
                End If

                ' A VB34 tagged Shu is added twice: once by the Shu test above and once here.
                If Trim(bixiga(1)) = "VB34" Then
                    fantas = tratamento.Items.Add(bixiga(1))
                    fantas.SubItems.Add(bixiga(2))
                    fantas.SubItems.Add(bixiga(3))
                End If

                If Trim(bixiga(4)) = "VB34" Then
                    fantas = tratamento.Items.Add(bixiga(4))
                    fantas.SubItems.Add(bixiga(5))
                    fantas.SubItems.Add(bixiga(6))
                End If

            End If
        Next
        NUMBRO()

        ' This copies pon into nosso1, dropping only consecutive repeats. For example, pon VC4,
        ' VC4, BP6, VC4 gives nosso1 VC4, BP6, VC4. pon must have at least 21 elements, because
        ' indexes 0 to 20 are read.
        ReDim digitando3(20)
        i = 0
        ReDim nosso1(20)
        j = 0
        ' Only slot 0 of digitando3 is filled. nosso1(0) starts as pon(0), the first value kept.
        digitando3(i) = pon(i)
        nosso1(i) = pon(i)
        ' k walks pon from index 0. pon(0) already sits in nosso1(0), so the first pass stores
        ' nothing new.
        k = 0
        Do
            If pon(k) <> nosso1(j) Then

                j = j + 1
                ' j is the last filled slot of nosso1, so a value is stored only when it differs
                ' from the one just kept.
                nosso1(j) = pon(k)

            End If
            If digitando3(i) = pon(k) Then
            End If

            k = k + 1
        Loop Until k > 20

        ' VC4 and VC6 are added as Estimular on the conception vessel, and BP6 as Estimular with
        ' no category. A point that repeats in pon with something in between is added more than
        ' once.
        i = 0
        Do
            ' Slots of nosso1 past the last kept value were never assigned and are passed over.
            If nosso1(i) <> "" Then
                ' The comparison is exact. VC4 and VC6 rows carry "Vaso concepção", BP6 gets an
                ' empty category, and other points in pon add nothing here.
                If nosso1(i) = "VC4" Or nosso1(i) = "VC6" Then
                    fantas = tratamento.Items.Add(nosso1(i))
                    fantas.SubItems.Add("Estimular")
                    fantas.SubItems.Add("Vaso concepção")
                End If

                If nosso1(i) = "BP6" Then
                    fantas = tratamento.Items.Add(nosso1(i))
                    fantas.SubItems.Add("Estimular")
                    fantas.SubItems.Add("")
                End If

            End If
            i = i + 1
        Loop Until i > 20
        Eliminar(tratamento)
        Eliminar(pontostratado) : Dim maria As String = ""

        ' A list of 14 rows or more (Count - 1 > 12) is cut back in three steps, each rechecking
        ' the count. The first step removes every "Influência e ho" row, the second the first Ho
        ' row found, the third the first row tagged with mother or son plus the organ clock. A
        ' list of 13 rows is left alone.
        If tratamento.Items.Count - 1 > 12 Then
            ' The loop runs from the last row down, so removing a row shifts only rows already
            ' visited. Counting upward would move the next row into the index just checked and
            ' skip it. The bound is taken once, before any removal.
            For i = tratamento.Items.Count - 1 To 0 Step -1

                maria = tratamento.Items.Item(i).SubItems(2).Text
                If tratamento.Items.Item(i).SubItems(2).Text = "Influência e ho" Then
                    ' Each removal shrinks Items.Count by one, which is why the later steps test
                    ' the count again.
                    tratamento.Items.Item(i).Remove()

                End If

            Next
        End If

        ' For example, take 15 rows with one "Influência e ho" row. The first step leaves 14,
        ' still above the limit, so this step removes one Ho row and leaves 13, and the third step
        ' is skipped.
        If tratamento.Items.Count - 1 > 12 Then
            ' Counting upward is enough here because Exit For leaves the loop right after the only
            ' removal, so no shifted index is visited. Only the "Ho do"/"Ho da" labels match, so
            ' an E36 row with category "Terra e ho" stays.
            For i = 0 To tratamento.Items.Count - 1
                If tratamento.Items.Item(i).SubItems(2).Text = "Ho do ID" Then
                    tratamento.Items.Item(i).Remove()
                    Exit For
                End If
                If tratamento.Items.Item(i).SubItems(2).Text = "Ho do IG" Then
                    tratamento.Items.Item(i).Remove()
                    Exit For
                End If
                If tratamento.Items.Item(i).SubItems(2).Text = "Ho da B" Then
                    tratamento.Items.Item(i).Remove()
                    Exit For
                End If
                If tratamento.Items.Item(i).SubItems(2).Text = "Ho da VB" Then
                    tratamento.Items.Item(i).Remove()
                    Exit For
                End If
                If tratamento.Items.Item(i).SubItems(2).Text = "Ho do TA" Then
                    tratamento.Items.Item(i).Remove()
                    Exit For
                End If
                If tratamento.Items.Item(i).SubItems(2).Text = "Ho do E" Then
                    tratamento.Items.Item(i).Remove()
                    Exit For
                End If
            Next
        End If

        ' This matches the clock-pass rows and also walk rows whose category was plain Filho or
        ' Mãe before the clock tag was appended. "Filho, yuan e relógio cósmico" does not match.
        ' Exit For limits this step to one removed row.
        If tratamento.Items.Count - 1 > 12 Then
            ' This uses the same single-removal pattern as the Ho step. The first row in list
            ' order that carries either clock category is the one removed.
            For i = 0 To tratamento.Items.Count - 1
                If tratamento.Items.Item(i).SubItems(2).Text = "Filho e relógio cósmico" Then
                    tratamento.Items.Item(i).Remove()
                    Exit For
                End If

                If tratamento.Items.Item(i).SubItems(2).Text = "Mãe e relógio cósmico" Then
                    tratamento.Items.Item(i).Remove()
                    Exit For
                End If

            Next
            ' NUMBRO is called here only when the third trimming step ran.
            NUMBRO()
        End If

        ' Eliminar runs over the treatment list once more after trimming. NUMBRO is then called
        ' after the last change this method makes to the list.
        Eliminar(tratamento)

        NUMBRO()


    End Sub
End Class
