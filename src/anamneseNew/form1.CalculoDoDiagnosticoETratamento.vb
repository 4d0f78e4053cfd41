Imports System.Drawing.Printing
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Management


Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "calculei"
    ''' <summary>
    ''' This fills the diagnosis and objective fields from the diagyang and diagyin tables. It then
    ''' builds the treatment list in a fixed order: main points, Shu/Mo, Yuan, Ho, cosmic clock,
    ''' accelerators, symptom points, then VC4/VC6/BP6. Finally it trims the list when it exceeds 13
    ''' rows. It also reads yyang, yyin, mostrayin, mostrayang, MinutoAtual and sintomaspaciente,
    ''' and it overwrites mamou.
    ''' </summary>
    Private Sub calculei()
        ' Every query block below is preceded by the same pair: close the shared connection oDB,
        ' then call AbrirBanco. Each block reads oDataTable right after its own CarregarDataSet
        ' call and before the next query is loaded, so a block's rows must be fully copied into
        ' local arrays or slot arrays before the next block starts.
        oDB.Close()
        AbrirBanco()

        Dim item As ListViewItem
        ' linha is a Double used as an array index. Visual Basic converts it to Integer when it
        ' indexes orgaosYang, orgaosYin and orgaotodos, and because it only counts up by 1 from 0,
        ' the conversion is exact. All three query blocks share it, so each block starts it again
        ' from 0.
        Dim linha As Double = 0
        ' ordem is the slot index for the main point loop, running from 0 to 4. After that loop it
        ' is set directly to 0 for the Shu/Mo block and to 1 for the Yuan block. Changing the slot
        ' a block reads means changing these assignments, not the ranking.
        Dim ordem As Double
        ' acao holds the action written as the second column of each treatment row. It is not
        ' cleared at the top of each main-loop pass. This is harmless because a row is added only
        ' when pontus was set in that same pass, and every branch that sets pontus also sets acao.
        Dim acao As String
        Dim preenchido As String
        Dim tipo As String

        ' These accumulators are shared fields, so they are reset here to keep text from an
        ' earlier run out of this one.
        dididi = ""
        ' mamada and mamada2 hold the joined Yang and Yin organ lists. A failed or empty query
        ' leaves them at the empty string set here. The later <> "" checks rely on that empty
        ' string to skip the corresponding diagnosis sentence.
        mamada = ""
        mamada2 = ""

        ' Every slot is cleared so that organs from a previous run cannot survive when this run
        ' returns fewer rows. Later loops treat an empty slot as no organ.
        For limpa As Double = 0 To 24
            ' limpa is a Double that is converted to Integer for the index. This loop writes
            ' indexes 0 to 24, so orgaotodos and orgaotodosnumero must each hold at least 25
            ' elements. A smaller array would throw here, before any query runs, and nothing
            ' catches it.
            orgaotodos(limpa) = ""
            orgaotodosnumero(limpa) = ""
        Next

        '##################################################################################
        '########################      PRIMEIRO DIAGNOSTICO     ###########################
        '##################################################################################

        Try
            ' Single quotes in mamou are doubled so that the value stays inside the SQL string
            ' literal. ORDER BY total fixes the order in which organs are listed in the diagnosis.
            Dim sqlYang As String = "select * from diagyang WHERE ma = '" & Replace(mamou, "'", "''") & "'  ORDER BY total"
            ' A failure anywhere in this Try is swallowed by the empty Catch. mamada is assigned
            ' only in the joining step at the end of the block. A failure while loading or
            ' collecting rows therefore leaves it as the empty string, and no Yang diagnosis is
            ' shown.
            CarregarDataSet(sqlYang)
            oo1 = ""
            oo2 = ""
            ' tamanhu is the last row index: -1 for no rows and 0 for one row. The array bound
            ' uses the same value.
            tamanhu = oDataTable.Rows.Count - 1
            ' When the query returns no rows, tamanhu is -1 and this declares an array with no
            ' elements. The Else branch then writes index 0, which throws, and the empty Catch
            ' ends the block with mamada still empty. That exception is how zero rows turn into an
            ' empty Yang diagnosis.
            Dim orgaosYang(CInt(tamanhu)) As String
            ' True when there is at least one row, that is, when tamanhu is not -1.
            If tamanhu - 1 <> -2 Then
                For Each oDataRow In oDataTable.Rows
                    ' Rows arrive in ascending total, so index 0 holds the organ with the smallest
                    ' total and starts the sentence. CStr throws on a DBNull orgao; the empty
                    ' Catch then ends the block before the join, and mamada stays empty.
                    oo2 = CStr(oDataRow("orgao"))
                    ' Row k is stored at index k. With Count rows, the indexes run from 0 to Count
                    ' - 1, which matches the array's upper bound tamanhu exactly, so no slot is
                    ' left empty and none overflows.
                    orgaosYang(linha) = oo2
                    linha += 1
                Next
            Else
                orgaosYang(0) = CStr(oDataRow("orgao"))
            End If
            ' True unless there is exactly one row. Organs are joined with commas and the last one
            ' with " e ". For example, Fígado, Rim, Coração gives "Fígado, Rim e Coração", and two
            ' rows give "Fígado e Rim".
            If tamanhu - 1 <> -1 Then
                mamada = ""
                mamada = orgaosYang(0)
                ' uiui runs from the second organ to the one before the last, so only the middle
                ' organs get a leading comma. With exactly two rows, tamanhu is 1 and this loop
                ' runs zero times, leaving only the " e " join.
                For uiui = 1 To tamanhu - 1
                    mamada = mamada & ", " & orgaosYang(uiui)
                Next
                mamada = mamada & " e " & orgaosYang(tamanhu)
            Else
                mamada = orgaosYang(0)
            End If
        Catch ex As Exception
        End Try

        ' Both controls are cleared before the Yang text is placed, so an empty Yang result leaves
        ' DIAG empty. The Yin block and the mostrayin fallback test DIAG.Text = "" to decide where
        ' to write. This clearing is what lets either of them take the first slot.
        DIAG.Text = ""
        obje1.Text = ""
        ' Nothing is written when the Yang query produced no organs; mamada was reset to the empty
        ' string at the start.
        If mamada <> "" Then
            ' dididi was reset to "" at the top, so this concatenation yields only this sentence.
            ' The sentence and its objective are copied into diagnostico1 and objetivo1 as well as
            ' into the two controls. Other code can therefore read the result without going
            ' through the form.
            dididi = dididi & "Excesso de Yang Qi do " & mamada
            obje1.Text = "Sedar o Yang Qi do " & mamada
            diagnostico1 = dididi
            objetivo1 = obje1.Text
            DIAG.Text = dididi
        End If

        ' The connection is cycled before the Yin query, in the same close-then-AbrirBanco order
        ' used before the Yang query.
        oDB.Close()
        AbrirBanco()

        Try
            ' The Yin query always filters on ma = 'QI', and mamou keeps that value after this
            ' method returns.
            mamou = "QI"
            Dim sqlYin As String = "select * from diagyin WHERE ma = '" & Replace(mamou, "'", "''") & "'  ORDER BY total"
            CarregarDataSet(sqlYin)
            oo2 = ""
            ' linha and tamanhu still hold the values left by the Yang block. linha must restart
            ' at 0; otherwise the first Yin row would be written at the Yang row count, past the
            ' end of orgaosYin.
            linha = 0
            tamanhu = 0
            tamanhu = oDataTable.Rows.Count - 1
            ' This array is sized the same way as the Yang array. With no Yin rows the bound is
            ' -1, the Else branch's write to index 0 throws, and the empty Catch leaves mamada2
            ' empty.
            Dim orgaosYin(CInt(tamanhu)) As String
            If tamanhu - 1 <> -2 Then
                For Each oDataRow In oDataTable.Rows
                    oo2 = CStr(oDataRow("orgao"))
                    orgaosYin(linha) = oo2
                    linha += 1
                Next
            Else
                orgaosYin(0) = CStr(oDataRow("orgao"))
            End If
            ' The same joining rule as for the Yang list: commas between organs, with " e " before
            ' the last.
            If tamanhu - 1 <> -1 Then
                mamada2 = ""
                mamada2 = orgaosYin(0)
                For uiui = 1 To tamanhu - 1
                    mamada2 = mamada2 & ", " & orgaosYin(uiui)
                Next
                mamada2 = mamada2 & " e " & orgaosYin(tamanhu)
            Else
                mamada2 = orgaosYin(0)
            End If
        Catch ex As Exception
        End Try

        ' DIAG is not cleared here because it may already hold the Yang diagnosis. Only DIAG2 and
        ' obje2 are reset. dididi is emptied as well, and it is not read again in this method.
        DIAG2.Text = ""
        dididi = ""
        obje2.Text = ""
        If mamada2 <> "" Then
            ' The Yin diagnosis takes the first slot when there was no Yang diagnosis, and the
            ' second slot otherwise.
            If DIAG.Text = "" Then
                ' Example: no Yang organs, and Yin organs Rim and Bexiga. DIAG gets "Excesso de
                ' Yin Qi do Rim e Bexiga" and obje1 gets "Sedar o Yin Qi do Rim e Bexiga". Both
                ' texts are also stored in diagnostico1 and objetivo1.
                DIAG.Text = "Excesso de Yin Qi do " & mamada2
                obje1.Text = "Sedar o Yin Qi do " & mamada2
                diagnostico1 = DIAG.Text
                objetivo1 = obje1.Text
            Else
                ' When both lists exist, the Yin sentence goes to the second slot and is stored in
                ' diagnostico2 and objetivo2. The Yang sentence keeps the first slot.
                DIAG2.Text = "Excesso de Yin Qi do " & mamada2
                obje2.Text = "Sedar o Yin Qi do " & mamada2
                diagnostico2 = DIAG2.Text
                objetivo2 = obje2.Text
            End If
        End If

        ' preenchido lets the mostrayin and mostrayang texts fill only one place: DIAG if it is
        ' still empty, otherwise DIAG2, otherwise DIAGYINYANG. Both branches of each pair do the
        ' same thing, so anything is filled only when yyang differs from yyin.
        preenchido = "N"
        ' DIAG is empty here only when both the Yang and the Yin blocks produced no organs.
        ' Example: with yyang 4 and yyin 7, the second test holds, so DIAG gets mostrayin and
        ' obje1 gets mostrayang. With yyang equal to yyin, neither test holds and preenchido stays
        ' "N".
        If DIAG.Text = "" Then
            If yyang > yyin Then
                DIAG.Text = mostrayin
                obje1.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                preenchido = "S"
            End If
            If yyang < yyin Then
                DIAG.Text = mostrayin
                obje1.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                preenchido = "S"
            End If
        End If
        ' This stage is reached when exactly one of the Yang and Yin lists produced text, since
        ' that text occupies DIAG and leaves DIAG2 empty. This branch writes only the two
        ' controls. diagnostico3 and objetivo3 are set only in the DIAG and DIAGYINYANG branches.
        If DIAG2.Text = "" And preenchido = "N" Then
            If yyang > yyin Then
                DIAG2.Text = mostrayin
                obje2.Text = mostrayang
                preenchido = "S"
            End If
            If yyang < yyin Then
                DIAG2.Text = mostrayin
                obje2.Text = mostrayang
                preenchido = "S"
            End If
        End If
        ' DIAGYINYANG is not cleared in this method. This stage therefore writes only when
        ' DIAGYINYANG is empty on entry and DIAG and DIAG2 already hold the Yang and Yin
        ' sentences.
        If DIAGYINYANG.Text = "" And preenchido = "N" Then
            If yyang > yyin Then
                DIAGYINYANG.Text = mostrayin
                objeyinyang.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                preenchido = "S"
            End If
            If yyang < yyin Then
                DIAGYINYANG.Text = mostrayin
                objeyinyang.Text = mostrayang
                diagnostico3 = mostrayin
                objetivo3 = mostrayang
                preenchido = "S"
            End If
        End If

        oDB.Close()
        AbrirBanco()

        Try
            ' Rows fill the slots in order of total, and slot position drives every later step.
            ' Slots 0–4 give main points and vertebrae, slot 0 gives Shu/Mo, slot 1 gives Yuan,
            ' slots 2–22 give Ho, and slots 5–22 give the clock point.
            Dim sqlTodos As String = "select * from todos  ORDER BY total"
            CarregarDataSet(sqlTodos)
            oo2 = ""
            linha = 0
            tipo = ""
            ' Only slots 0 to 24 are cleared above, so the run relies on the query returning no
            ' more rows than the arrays hold. An out-of-range index ends the loop inside this Try,
            ' and the slots already filled are kept.
            For Each oDataRow In oDataTable.Rows
                oo2 = CStr(oDataRow("orgao"))
                ' ma holds the yang or yin mark for the organ. The main point and Shu/Mo tables
                ' compare it with "yang" and "yin" exactly, so any other value gives no point
                ' there. The Yuan and Ho blocks treat every value other than "yang" as Tonificar.
                tipo = CStr(oDataRow("ma"))
                orgaotodos(linha) = oo2
                orgaotodosnumero(linha) = tipo
                linha += 1
            Next
        Catch ex As Exception
        End Try

        ' The connection is closed while the clock is read and reopened before the main point
        ' loop.
        oDB.Close()

        ' "HH" yields a two-digit 24-hour hour such as "09", which CDbl turns into 9.
        HoraAtual = Format(Now, "HH")
        ' Because the format gives the 24-hour hour, converti runs from 0 to 23. Midnight gives 0,
        ' which places muitu in the 0–59 part of the Vesícula biliar window.
        converti = CDbl(HoraAtual)
        ' Minutes since midnight. HH is the 24-hour hour, so "14" with MinutoAtual 30 gives 14 *
        ' 60 + 30 = 870, which falls inside the 780–899 window of Intestino delgado. With
        ' MinutoAtual between 0 and 59, values run from 0 to 1439.
        muitu = converti * 60 + MinutoAtual

        ' pontus holds the point code of the row being built. Each block below tests pontus <> ""
        ' before it adds a row, so every block must start from an empty pontus or a stale point
        ' could be added again.
        pontus = ""
        ' tratamento is cleared once here. Every later block only appends, so the row order
        ' follows the order of the blocks below.
        tratamento.Items.Clear()
        acao = ""
        ' Sized for 21 entries, while five organs at two vertebrae each use at most ten.
        Dim vertebras(20) As String
        ' qtVertebras is the next free index in vertebras and equals the number of vertebrae
        ' collected so far. Example: slots Rim, Coração and Fígado give T11, T10, T2 and T5,
        ' leaving a count of 4.
        Dim qtVertebras As Integer = 0

        oDB.Close()
        AbrirBanco()

        '########################      DIAGNOSTICO     ###########################

        For ordem = 0 To 4
            ' pontus and qual are reset for every slot. An organ missing from the table below then
            ' leaves pontus empty. That skips the row and, at slot 1, triggers the four-point
            ' fallback.
            pontus = ""
            qual = ""
            ' Vertebrae are collected for the first five ranked organs. Rim, Estômago and Baço
            ' pâncreas each add two vertebrae, and Triplo aquecedor adds none. The same vertebra
            ' can be added twice, for example T2 for both Coração and Pericárdio, or T7 for both
            ' Estômago and Baço pâncreas.
            If Trim(orgaotodos(ordem)) = "Coração" Then
                ' The first organ that adds a vertebra writes index 0, and each addition advances
                ' qtVertebras by one, so vertebras is filled from the front without gaps. The
                ' later copy into Listquiro depends on this.
                vertebras(qtVertebras) = "T2"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Intestino delgado" Then
                vertebras(qtVertebras) = "T12"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Intestino grosso" Then
                vertebras(qtVertebras) = "L1"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Pulmão" Then
                vertebras(qtVertebras) = "T3"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Rim" Then
                vertebras(qtVertebras) = "T11"
                qtVertebras += 1
                vertebras(qtVertebras) = "T10"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Bexiga" Then
                vertebras(qtVertebras) = "L3"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Fígado" Then
                vertebras(qtVertebras) = "T5"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Vesícula biliar" Then
                vertebras(qtVertebras) = "T4"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Pericárdio" Then
                vertebras(qtVertebras) = "T2"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Estômago" Then
                vertebras(qtVertebras) = "T6"
                qtVertebras += 1
                vertebras(qtVertebras) = "T7"
                qtVertebras += 1
            End If
            If Trim(orgaotodos(ordem)) = "Baço pâncreas" Then
                vertebras(qtVertebras) = "T7"
                qtVertebras += 1
                vertebras(qtVertebras) = "T8"
                qtVertebras += 1
            End If

            ' The connection is cycled on every pass, and no query is issued between this
            ' reopening and the close before the clock checks.
            oDB.Close()
            AbrirBanco()

            ' Each organ has a yang branch that sedates its Filho point and a yin branch that
            ' tonifies its Mãe point. Example: a Fígado slot with ma "yang" gives F2, Sedar,
            ' Filho, and with ma "yin" gives F8, Tonificar, Mãe. Organ names differ, so at most
            ' one branch matches a slot.
            If Trim(orgaotodos(ordem)) = "Coração" And Trim(orgaotodosnumero(ordem)) = "yang" Then
                pontus = "C7"
                qual = "Filho, yuan"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Coração" And orgaotodosnumero(ordem) = "yin" Then
                qual = "Mãe"
                pontus = "C9"
                acao = "Tonificar"
            End If
            If Trim(orgaotodos(ordem)) = "Intestino delgado" And Trim(orgaotodosnumero(ordem)) = "yang" Then
                pontus = "ID8"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Intestino delgado" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "ID3"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Intestino grosso" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "IG2"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Intestino grosso" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "IG11"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Pulmão" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "P5"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Pulmão" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "P9"
                qual = "Mãe, yuan"
                acao = "Tonificar"
            End If
            ' Rim is inverted relative to the other organs. Its yin entry gets the Filho point R1
            ' to sedate, and its yang entry gets the Mãe point R7 to tonify. The same inversion is
            ' repeated in the four-point set and in the cosmic-clock block.
            If orgaotodos(ordem) = "Rim" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "R1"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Rim" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "R7"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Bexiga" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "B65"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Bexiga" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "B67"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Fígado" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "F2"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Fígado" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "F8"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Vesícula biliar" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "VB38"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Vesícula biliar" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "VB43"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Triplo aquecedor" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "TA10"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Triplo aquecedor" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "TA3"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Pericárdio" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "PC7"
                qual = "Filho, yuan"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Pericárdio" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "PC9"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Estômago" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "E45"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Estômago" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "E41"
                qual = "Mãe"
                acao = "Tonificar"
            End If
            If orgaotodos(ordem) = "Baço pâncreas" And orgaotodosnumero(ordem) = "yang" Then
                pontus = "BP5"
                qual = "Filho"
                acao = "Sedar"
            ElseIf orgaotodos(ordem) = "Baço pâncreas" And orgaotodosnumero(ordem) = "yin" Then
                pontus = "BP2"
                qual = "Mãe"
                acao = "Tonificar"
            End If

            ' The clock checks below only append to qual; pontus and acao are already chosen.
            ' muitu is minutes since midnight, and each organ owns a 120-minute window: Fígado
            ' 60–179, Pulmão 180–299, and so on in steps of 120. The Vesícula biliar window wraps
            ' midnight, so it is tested as 1380–1439 and 0–59.
            oDB.Close()

            'relógio cósmico
            If muitu >= 60 And muitu <= 179 And orgaotodos(ordem) = "Fígado" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 180 And muitu <= 299 And orgaotodos(ordem) = "Pulmão" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 300 And muitu <= 419 And orgaotodos(ordem) = "Intestino grosso" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 420 And muitu <= 539 And orgaotodos(ordem) = "Estômago" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 540 And muitu <= 659 And orgaotodos(ordem) = "Baço pâncreas" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 660 And muitu <= 779 And orgaotodos(ordem) = "Coração" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 780 And muitu <= 899 And orgaotodos(ordem) = "Intestino delgado" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 900 And muitu <= 1019 And orgaotodos(ordem) = "Bexiga" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 1020 And muitu <= 1139 And orgaotodos(ordem) = "Rim" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 1140 And muitu <= 1259 And orgaotodos(ordem) = "Pericárdio" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 1260 And muitu <= 1379 And orgaotodos(ordem) = "Triplo aquecedor" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 1380 And muitu <= 1439 And orgaotodos(ordem) = "Vesícula biliar" Then
                qual &= " e relógio cósmico"
            End If
            If muitu >= 0 And muitu <= 59 And orgaotodos(ordem) = "Vesícula biliar" Then
                qual &= " e relógio cósmico"
            End If

            ' Only organs found in the table above add a row. For any other organ, the clock
            ' suffix appended to qual is discarded with it.
            If pontus <> "" Then
                ' Each treatment row has three columns: point, action and reason. The trimming
                ' stages at the end read the reason from SubItems(2), so any new row must keep
                ' this layout.
                item = tratamento.Items.Add(pontus)
                item.SubItems.Add(acao)
                item.SubItems.Add(qual)
            End If

            ' This runs when the second-ranked slot gives no point, because its organ is empty or
            ' not in the table above. ordem is stepped back to slot 0, and that organ gets a
            ' four-point set: its Filho or Mãe point, a second point with the same action, then
            ' two points with the opposite action. The main point was already added on the first
            ' pass, so it appears twice. Exit For then ends the scan. This path is taken only at
            ' ordem = 1; a missing point at a later slot is simply skipped.
            If pontus = "" AndAlso ordem = 1 Then
                ' Example: slot 0 is Coração with ma "yang" and slot 1 is empty. The first pass
                ' already added C7. This pass adds C7, BP3, C3 and R10, so the list holds five
                ' rows before the Shu/Mo block.
                ordem -= 1
                ' In most of these sets, the first two rows share one action and the last two
                ' share the opposite one. For example, Fígado yin gives F8 and R10 with Tonificar,
                ' then F4 and P8 with Sedar. Each set adds exactly four rows in its written order.
                If Trim(orgaotodos(ordem)) = "Coração" And Trim(orgaotodosnumero(ordem)) = "yang" Then
                    pontus = "C7"
                    qual = "Filho, yuan"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "BP3"
                    qual = "Terra e yuan"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "C3"
                    qual = "Água"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "R10"
                    qual = "Água"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Coração" And orgaotodosnumero(ordem) = "yin" Then
                    qual = "Mãe"
                    pontus = "C9"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "F1"
                    acao = "Tonificar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "C3"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "R10"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If Trim(orgaotodos(ordem)) = "Intestino delgado" And Trim(orgaotodosnumero(ordem)) = "yang" Then
                    pontus = "ID8"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "E36"
                    acao = "Tonificar"
                    qual = "Terra e ho"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "ID2"
                    acao = "Tonificar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "B66"
                    acao = "Tonificar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Intestino delgado" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "ID3"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "VB41"
                    acao = "Tonificar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "ID2"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "B66"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Intestino grosso" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "IG2"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "B66"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "IG5"
                    acao = "Tonificar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "ID5"
                    acao = "Tonificar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Intestino grosso" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "IG11"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "E36"
                    acao = "Tonificar"
                    qual = "Terra e ho"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "IG5"
                    acao = "Sedar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "ID5"
                    acao = "Sedar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Pulmão" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "P5"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "R10"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "P10"
                    acao = "Tonificar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "C8"
                    acao = "Tonificar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Pulmão" And orgaotodosnumero(ordem) = "yin" Then
                    ' In the four-point set, P9 carries "Mãe, influência e yuan", while the
                    ' single-point table above gives it "Mãe, yuan".
                    pontus = "P9"
                    qual = "Mãe, influência e yuan"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "BP3"
                    acao = "Tonificar"
                    qual = "Terra e yuan"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "P10"
                    acao = "Sedar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "C8"
                    acao = "Sedar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Rim" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "R1"
                    acao = "Sedar"
                    qual = "Filho"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "F1"
                    acao = "Sedar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "R3"
                    acao = "Tonificar"
                    qual = "Terra e yuan"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "BP3"
                    acao = "Tonificar"
                    qual = "Terra e yuan"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Rim" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "R7"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "P8"
                    acao = "Tonificar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "R3"
                    acao = "Sedar"
                    qual = "Terra e yuan"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "BP3"
                    acao = "Sedar"
                    qual = "Terra e yuan"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Bexiga" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "B65"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "VB41"
                    acao = "Sedar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "B54"
                    acao = "Tonificar"
                    qual = "Terra"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "E36"
                    acao = "Tonificar"
                    qual = "Terra e ho"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Bexiga" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "B67"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "IG1"
                    acao = "Tonificar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "B54"
                    acao = "Sedar"
                    qual = "Terra"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "E36"
                    acao = "Sedar"
                    qual = "Terra e ho"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Fígado" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "F2"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "C8"
                    acao = "Sedar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "F4"
                    acao = "Tonificar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "P8"
                    acao = "Tonificar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Fígado" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "F8"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "R10"
                    acao = "Tonificar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "F4"
                    acao = "Sedar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "P8"
                    acao = "Sedar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Vesícula biliar" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "VB38"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "ID5"
                    acao = "Sedar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "VB44"
                    acao = "Tonificar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "IG1"
                    acao = "Tonificar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Vesícula biliar" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "VB43"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "B66"
                    acao = "Tonificar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "VB44"
                    acao = "Sedar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "IG1"
                    acao = "sedar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Triplo aquecedor" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "TA10"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "E36"
                    acao = "Sedar"
                    qual = "Terra e ho"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "TA2"
                    acao = "Tonificar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "B66"
                    acao = "Tonificar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Triplo aquecedor" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "TA3"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "VB41"
                    acao = "Tonificar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "TA2"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "B66"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Pericárdio" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "PC7"
                    qual = "Filho, yuan"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "BP3"
                    acao = "Sedar"
                    qual = "Terra e yuan"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "PC3"
                    acao = "Tonificar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "R10"
                    acao = "Tonificar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Pericárdio" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "PC9"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "F1"
                    acao = "Tonificar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "PC3"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "R10"
                    acao = "Sedar"
                    qual = "Água"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Estômago" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "E45"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "IG1"
                    acao = "Sedar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "E43"
                    acao = "Tonificar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "VB41"
                    acao = "Tonificar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Estômago" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "E41"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "ID5"
                    acao = "Tonificar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "E43"
                    acao = "Sedar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "VB41"
                    acao = "Sedar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                If orgaotodos(ordem) = "Baço pâncreas" And orgaotodosnumero(ordem) = "yang" Then
                    pontus = "BP5"
                    qual = "Filho"
                    acao = "Sedar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "P8"
                    acao = "Sedar"
                    qual = "Metal"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "BP1"
                    acao = "Tonificar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "F1"
                    acao = "Tonificar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                ElseIf orgaotodos(ordem) = "Baço pâncreas" And orgaotodosnumero(ordem) = "yin" Then
                    pontus = "BP2"
                    qual = "Mãe"
                    acao = "Tonificar"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "C8"
                    acao = "Tonificar"
                    qual = "Fogo"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "BP1"
                    acao = "Sedar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                    pontus = "F1"
                    acao = "Sedar"
                    qual = "Madeira"
                    item = tratamento.Items.Add(pontus)
                    item.SubItems.Add(acao)
                    item.SubItems.Add(qual)
                End If
                ' After this call, Exit For leaves the slot loop. Slots 2 to 4 then add neither
                ' points nor vertebrae, even when slot 1 held an organ missing from the table and
                ' later slots are filled.
                NUMBRO()
                Exit For
            End If

            ' An empty organ slot ends the scan. The check comes after the point lookup, so the
            ' ordem = 1 fallback above still runs when slot 1 is empty.
            If orgaotodos(ordem) = "" Then
                Exit For
            End If
        Next

        '#############################################################################
        '#################### quiropraxia  ***************************
        '#############################################################################

        quiropra1.Items.Clear()
        quiropra2.Items.Clear()
        quiropra3.Items.Clear()
        Listquiro.Items.Clear()

        ' This reads slots 0 to 11. The five-organ loop fills at most ten slots (two per organ at
        ' most), so the remaining slots hold Nothing.
        For indice As Integer = 0 To 11
            ' One row is added for each index from 0 to 11, whether or not that index holds a
            ' vertebra. Because at most ten indexes are filled, the indexes above 11 in vertebras
            ' are never read.
            Listquiro.Items.Add(vertebras(indice))
        Next
        ' Sorting is by text, not by vertebra number: L1, L3, T10, T11, T12, T2, T3 and so on. So
        ' T10 comes before T2.
        Listquiro.Sorting = SortOrder.Ascending
        Eliminar(Listquiro)
        Listquiro.Sorting = SortOrder.Ascending
        Listquiro.Focus()
        Listquiro.Sorting = SortOrder.Ascending

        ' qtunidades counts the vertebrae placed into quiropra1 to quiropra3, and the caption
        ' chosen below depends on it.
        Dim qtunidades As Double = 0
        Dim vertebrasLista(20) As String
        ' This copies the texts in their sorted order; SubItems(0) of a ListViewItem is the item's
        ' own Text.
        For indice As Integer = 0 To Listquiro.Items.Count - 1
            ' vertebrasLista has 21 slots, and at most twelve are written here. The rest stay
            ' Nothing, which Visual Basic's string comparison treats as equal to "". They are
            ' therefore skipped by the <> "" test in the next loop.
            vertebrasLista(indice) = Listquiro.Items(indice).SubItems(0).Text
        Next

        ' Sorted entries are split by position into groups of four: indexes 0–3 go to quiropra1,
        ' 4–7 to quiropra2 and 8–11 to quiropra3. Blank entries are skipped but still use up an
        ' index, so a column can hold fewer than four.
        For indice As Integer = 0 To 11
            If vertebrasLista(indice) <> "" Then
                ' Example: sorted entries T10, T11, T2 and T5 fill indexes 0 to 3, so all four go
                ' to quiropra1. A fifth entry at index 4 would start quiropra2.
                If indice < 4 Then
                    item = quiropra1.Items.Add(vertebrasLista(indice))
                    qtunidades += 1
                End If
                If indice >= 4 And indice < 8 Then
                    item = quiropra2.Items.Add(vertebrasLista(indice))
                    qtunidades += 1
                End If
                ' The upper test allows indexes up to 12, but the loop stops at 11, so quiropra3
                ' takes at most four entries.
                If indice >= 8 And indice < 13 Then
                    item = quiropra3.Items.Add(vertebrasLista(indice))
                    qtunidades += 1
                End If
                Eliminar(quiropra1)
                Eliminar(quiropra2)
                Eliminar(quiropra3)
            End If
        Next

        ' qtunidades counts the vertebrae placed in the three lists and selects the caption: plain
        ' for none, singular for one, plural for more.
        If qtunidades = 0 Then
            GroupBox13.Text = "Quiropraxia:"
        End If
        ' Example: T2 alone gives the singular caption, while T2 and T5 give the plural one.
        If qtunidades = 1 Then
            GroupBox13.Text = " Quiropraxia: Executar a técnica na vértebra:  "
        End If
        If qtunidades > 1 Then
            GroupBox13.Text = " Quiropraxia: Executar a técnica nas vértebras:  "
        End If

        '########################      SHU E MO     ###########################

        ordem = 0
        pontus = ""
        qual = ""
        acao = ""
        ' Shu/Mo uses only the top-ranked slot. Example: slot 0 Estômago with ma "yin" adds VC12,
        ' Tonificar, "Mo do E", and with "yang" it adds B21, Sedar, "Shu do E". An empty or
        ' unknown slot 0 adds nothing.
        If Trim(orgaotodos(ordem)) = "Coração" And Trim(orgaotodosnumero(ordem)) = "yang" Then
            pontus = "B15"
            qual = "Shu do C"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Coração" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "VC14"
            qual = "Mo do C"
            acao = "Tonificar"
        End If
        If Trim(orgaotodos(ordem)) = "Intestino delgado" And Trim(orgaotodosnumero(ordem)) = "yang" Then
            pontus = "B27"
            qual = "Shu do ID"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Intestino delgado" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "VC4"
            acao = "Tonificar"
            qual = "Mo do ID"
        End If
        If orgaotodos(ordem) = "Intestino grosso" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B25"
            qual = "Shu do IG"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Intestino grosso" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "E25"
            acao = "Tonificar"
            qual = "Mo do IG"
        End If
        If orgaotodos(ordem) = "Pulmão" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B13"
            qual = "Shu do P"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Pulmão" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "P1"
            acao = "Tonificar"
            qual = "Mo do P"
        End If
        ' Rim is not inverted in this block: yang gives the Shu point to sedate, as for the other
        ' organs.
        If orgaotodos(ordem) = "Rim" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B23"
            qual = "Shu do R"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Rim" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "VB25"
            acao = "Tonificar"
            qual = "Mo do R"
        End If
        If orgaotodos(ordem) = "Bexiga" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B28"
            qual = "Shu da B"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Bexiga" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "VC3"
            qual = "Mo da B"
            acao = "Tonificar"
        End If
        If orgaotodos(ordem) = "Fígado" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B18"
            qual = "Shu do F"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Fígado" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "F14"
            qual = "Mo do F"
            acao = "Tonificar"
        End If
        If orgaotodos(ordem) = "Vesícula biliar" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B19"
            qual = "Shu da VB"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Vesícula biliar" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "VB24"
            acao = "Tonificar"
            qual = "Mo da VB"
        End If
        If orgaotodos(ordem) = "Triplo aquecedor" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B22"
            qual = "Shu do TA"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Triplo aquecedor" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "VC5"
            qual = "Mo do TA"
            acao = "Tonificar"
        End If
        If orgaotodos(ordem) = "Pericárdio" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B14"
            qual = "Shu do PC"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Pericárdio" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "VC17"
            qual = "Mo do PC"
            acao = "Tonificar"
        End If
        If orgaotodos(ordem) = "Estômago" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B21"
            qual = "Shu do E"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Estômago" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "VC12"
            qual = "Mo do E"
            acao = "Tonificar"
        End If
        If orgaotodos(ordem) = "Baço pâncreas" And orgaotodosnumero(ordem) = "yang" Then
            pontus = "B20"
            qual = "Shu do BP"
            acao = "Sedar"
        ElseIf orgaotodos(ordem) = "Baço pâncreas" And orgaotodosnumero(ordem) = "yin" Then
            pontus = "F13"
            qual = "Mo do BP"
            acao = "Tonificar"
        End If
        ' Example: slot 0 Triplo aquecedor with ma "yang" adds B22, Sedar, "Shu do TA". The row
        ' lands after the main points and before the Yuan row.
        If pontus <> "" Then
            item = tratamento.Items.Add(pontus)
            item.SubItems.Add(acao)
            item.SubItems.Add(qual)
        End If

        '########################      YUAN     ###########################

        ordem = 1
        acao = ""
        pontus = ""
        ' Yuan uses only the second-ranked slot, and the action follows ma: "yang" sedates, while
        ' any other value, blank included, tonifies. Example: slot 1 Rim with ma "yin" adds R3,
        ' Tonificar, "Yuan do R". Rim is not inverted in this block.
        If Trim(orgaotodos(ordem)) = "Coração" Then
            pontus = "C7"
            qual = "Yuan do C"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If Trim(orgaotodos(ordem)) = "Intestino delgado" Then
            pontus = "ID4"
            qual = "Yuan do ID"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Intestino grosso" Then
            pontus = "IG4"
            qual = "Yuan do IG"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Pulmão" Then
            pontus = "P9"
            qual = "Yuan do P"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Rim" Then
            pontus = "R3"
            qual = "Yuan do R"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Bexiga" Then
            pontus = "B64"
            qual = "Yuan da B"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Fígado" Then
            pontus = "F3"
            qual = "Yuan da F"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Vesícula biliar" Then
            pontus = "VB40"
            qual = "Yuan da VB"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Triplo aquecedor" Then
            pontus = "TA4"
            qual = "Yuan do TA"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Pericárdio" Then
            pontus = "PC7"
            qual = "Yuan do PC"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Estômago" Then
            pontus = "E42"
            qual = "Yuan do E"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        If orgaotodos(ordem) = "Baço pâncreas" Then
            pontus = "BP3"
            qual = "Yuan do BP"
            If orgaotodosnumero(ordem) = "yang" Then
                acao = "Sedar"
            Else
                acao = "Tonificar"
            End If
        End If
        ' When slot 1 is empty, as in the fallback case, pontus stays empty and no Yuan row is
        ' added.
        If pontus <> "" Then
            item = tratamento.Items.Add(pontus)
            item.SubItems.Add(acao)
            item.SubItems.Add(qual)
        End If

        '########################      HO     ###########################

        Dim achou As String = "N"
        ' pontus is cleared so that no Ho row is added when no slot matches.
        pontus = ""
        ' This searches slots 2 to 22 for the first organ that has a Ho point here: Intestino
        ' delgado, Intestino grosso, Bexiga, Vesícula biliar, Triplo aquecedor or Estômago. Other
        ' organs are passed over, and achou stops the search at the first match, so at most one Ho
        ' point is added.
        For posOrgao As Integer = 2 To 22
            ' acao is reset on each pass, but pontus is left alone. pontus is set only on a match,
            ' and the loop exits right after a match.
            acao = ""
            If Trim(orgaotodos(posOrgao)) = "Intestino delgado" Then
                pontus = "E39"
                qual = "Ho do ID"
                achou = "S"
                ' Example: slots 2 Fígado and 3 Bexiga, both with ma "yin". Fígado has no Ho point
                ' here, so the search moves on, and Bexiga adds B40, Tonificar, "Ho da B". Slots 0
                ' and 1 are never searched.
                If orgaotodosnumero(posOrgao) = "yang" Then
                    acao = "Sedar"
                Else
                    acao = "Tonificar"
                End If
            End If
            If orgaotodos(posOrgao) = "Intestino grosso" Then
                pontus = "E37"
                If orgaotodosnumero(posOrgao) = "yang" Then
                    acao = "Sedar"
                Else
                    acao = "Tonificar"
                End If
                qual = "Ho do IG"
                achou = "S"
            End If
            If orgaotodos(posOrgao) = "Bexiga" Then
                pontus = "B40"
                If orgaotodosnumero(posOrgao) = "yang" Then
                    acao = "Sedar"
                Else
                    acao = "Tonificar"
                End If
                qual = "Ho da B"
                achou = "S"
            End If
            If orgaotodos(posOrgao) = "Vesícula biliar" Then
                pontus = "VB34"
                qual = "Ho da VB"
                If orgaotodosnumero(posOrgao) = "yang" Then
                    acao = "Sedar"
                Else
                    acao = "Tonificar"
                End If
                achou = "S"
            End If
            If orgaotodos(posOrgao) = "Triplo aquecedor" Then
                pontus = "B39"
                qual = "Ho do TA"
                If orgaotodosnumero(posOrgao) = "yang" Then
                    acao = "Sedar"
                Else
                    acao = "Tonificar"
                End If
                achou = "S"
            End If
            If orgaotodos(posOrgao) = "Estômago" Then
                pontus = "E36"
                If orgaotodosnumero(posOrgao) = "yang" Then
                    acao = "Sedar"
                Else
                    acao = "Tonificar"
                End If
                qual = "Ho do E"
                achou = "S"
            End If
            If achou = "S" Then
                Exit For
            End If
        Next
        ' When none of the six organs appears in slots 2 to 22, pontus stays empty and no Ho row
        ' is added.
        If pontus <> "" Then
            item = tratamento.Items.Add(pontus)
            item.SubItems.Add(acao)
            item.SubItems.Add(qual)
        End If

        ' NUMBRO runs here after the Shu/Mo, Yuan and Ho rows are in the list and before the clock
        ' block adds its row.
        NUMBRO()

        '########################      RELOGIO COSMICO     ###########################

        HoraAtual = Format(Now, "HH")
        converti = CDbl(HoraAtual)
        ' The hour is read again here rather than reused. If the hour changes between the two
        ' reads, this block and the main loop can use different windows.
        muitu = converti * 60 + MinutoAtual

        qual = ""
        acao = ""
        ' pontus is cleared so that no clock row is added when no slot matches the current window.
        pontus = ""
        ' Only slots 5 to 22 are scanned here; slots 0 to 4 already received the clock tag in the
        ' main loop. The first slot whose organ owns the current window, with ma exactly "yang" or
        ' "yin", sets pontus and ends the scan, so at most one clock point is added.
        For posRelogio As Double = 5 To 22
            ' The windows do not overlap, so for a given muitu only one window test holds and only
            ' that organ can match. Example: 10:30 gives 630, inside 540–659. The first Baço
            ' pâncreas slot from 5 onward with ma "yin" then adds BP2, Tonificar, "Mãe e relógio
            ' cósmico".
            If muitu >= 60 And muitu <= 179 Then
                If orgaotodos(posRelogio) = "Fígado" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "F2"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Fígado" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "F8"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 180 And muitu <= 299 Then
                If orgaotodos(posRelogio) = "Pulmão" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "P5"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Pulmão" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "P9"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 300 And muitu <= 419 Then
                If orgaotodos(posRelogio) = "Intestino grosso" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "IG2"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Intestino grosso" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "IG11"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 420 And muitu <= 539 Then
                If orgaotodos(posRelogio) = "Estômago" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "E45"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Estômago" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "E41"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 540 And muitu <= 659 Then
                If orgaotodos(posRelogio) = "Baço pâncreas" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "BP5"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Baço pâncreas" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "BP2"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 660 And muitu <= 779 Then
                If Trim(orgaotodos(posRelogio)) = "Coração" And Trim(orgaotodosnumero(posRelogio)) = "yang" Then
                    pontus = "C7"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Coração" And orgaotodosnumero(posRelogio) = "yin" Then
                    qual = "Mãe e relógio cósmico"
                    pontus = "C9"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 780 And muitu <= 899 Then
                If Trim(orgaotodos(posRelogio)) = "Intestino delgado" And Trim(orgaotodosnumero(posRelogio)) = "yang" Then
                    pontus = "ID8"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Intestino delgado" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "ID3"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 900 And muitu <= 1019 Then
                If orgaotodos(posRelogio) = "Bexiga" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "B65"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Bexiga" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "B67"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 1020 And muitu <= 1139 Then
                ' Rim is inverted here as in the main table: yin sedates R1, and yang tonifies R7.
                If orgaotodos(posRelogio) = "Rim" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "R1"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Rim" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "R7"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 1140 And muitu <= 1259 Then
                If orgaotodos(posRelogio) = "Pericárdio" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "PC7"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Pericárdio" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "PC9"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 1260 And muitu <= 1379 Then
                If orgaotodos(posRelogio) = "Triplo aquecedor" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "TA10"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Triplo aquecedor" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "TA3"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            ' The Vesícula biliar window crosses midnight, so the same points are tested again for
            ' 0–59 below.
            If muitu >= 1380 And muitu <= 1439 Then
                If orgaotodos(posRelogio) = "Vesícula biliar" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "VB38"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Vesícula biliar" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "VB43"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            If muitu >= 0 And muitu <= 59 Then
                If orgaotodos(posRelogio) = "Vesícula biliar" And orgaotodosnumero(posRelogio) = "yang" Then
                    pontus = "VB38"
                    qual = "Filho e relógio cósmico"
                    acao = "Sedar"
                ElseIf orgaotodos(posRelogio) = "Vesícula biliar" And orgaotodosnumero(posRelogio) = "yin" Then
                    pontus = "VB43"
                    qual = "Mãe e relógio cósmico"
                    acao = "Tonificar"
                End If
            End If
            ' A slot whose organ matches the window but whose ma is neither "yang" nor "yin"
            ' leaves pontus empty, so the scan continues with later slots.
            If pontus <> "" Then
                Exit For
            End If
        Next
        If pontus <> "" Then
            item = tratamento.Items.Add(pontus)
            item.SubItems.Add(acao)
            item.SubItems.Add(qual)
        End If

        NUMBRO()

        '########################      ACELERADORES     ###########################

        If yyin < yyang Then
            item = tratamento.Items.Add("P7")
            item.SubItems.Add("Tonificar")
            item.SubItems.Add("Acelerador do Yin Qi (P7 R6)")
            item = tratamento.Items.Add("R6")
            item.SubItems.Add("Tonificar")
            item.SubItems.Add("Acelerador do Yin Qi (R6 P7)")
        ElseIf yyang < yyin Then
            item = tratamento.Items.Add("ID3")
            item.SubItems.Add("Tonificar")
            item.SubItems.Add("Acelerador do Yang Qi (ID3 B62)")
            item = tratamento.Items.Add("B62")
            item.SubItems.Add("Tonificar")
            item.SubItems.Add("Acelerador do Yang Qi (B62 ID3)")
        End If

        '########################      SINTOMAS DO PACIENTE     ###########################

        Dim colunas(20) As String
        ' Each symptom row carries two points: columns 1–3 and 4–6 hold point, action and type.
        ' Columns up to 9 are read, so every row needs at least ten subitems. A shorter row makes
        ' the SubItems indexer throw, and nothing here catches it.
        For linhaSintoma As Integer = 0 To sintomaspaciente.Items.Count - 1
            colunas(0) = sintomaspaciente.Items(linhaSintoma).SubItems(0).Text
            colunas(1) = sintomaspaciente.Items(linhaSintoma).SubItems(1).Text
            colunas(2) = sintomaspaciente.Items(linhaSintoma).SubItems(2).Text
            colunas(3) = sintomaspaciente.Items(linhaSintoma).SubItems(3).Text
            colunas(4) = sintomaspaciente.Items(linhaSintoma).SubItems(4).Text
            colunas(5) = sintomaspaciente.Items(linhaSintoma).SubItems(5).Text
            colunas(6) = sintomaspaciente.Items(linhaSintoma).SubItems(6).Text
            colunas(7) = sintomaspaciente.Items(linhaSintoma).SubItems(7).Text
            colunas(8) = sintomaspaciente.Items(linhaSintoma).SubItems(8).Text
            colunas(9) = sintomaspaciente.Items(linhaSintoma).SubItems(9).Text
            ' A row is used only when its first point is not blank. Its second point is then
            ' considered even when the first is not added.
            If Trim(colunas(1)) <> "" Then
                ' The symptom row's point, action and type are copied as they are, so the type
                ' becomes the reason column. Example: a first point of type "Confluência" and a
                ' second of type "Shu" add the first point, then the second.
                If colunas(3) = "Confluência" Then
                    item = tratamento.Items.Add(colunas(1))
                    item.SubItems.Add(colunas(2))
                    item.SubItems.Add(colunas(3))
                End If
                If colunas(6) = "Confluência" Then
                    item = tratamento.Items.Add(colunas(4))
                    item.SubItems.Add(colunas(5))
                    item.SubItems.Add(colunas(6))
                End If
                If colunas(3) = "Shu" Or colunas(3) = "Mo" Then
                    item = tratamento.Items.Add(colunas(1))
                    item.SubItems.Add(colunas(2))
                    item.SubItems.Add(colunas(3))
                End If
                If colunas(6) = "Shu" Or colunas(6) = "Mo" Then
                    item = tratamento.Items.Add(colunas(4))
                    item.SubItems.Add(colunas(5))
                    item.SubItems.Add(colunas(6))
                End If
                ' A "Mo" point already matched the Shu/Mo test above, so it is added twice.
                ' "Confluência" and "Shu" points are added once. VB34 is added whatever its type,
                ' and added again if its type also matched one of the tests above.
                If colunas(3) = "Mo" Then
                    item = tratamento.Items.Add(colunas(1))
                    item.SubItems.Add(colunas(2))
                    item.SubItems.Add(colunas(3))
                End If
                If colunas(6) = "Mo" Then
                    item = tratamento.Items.Add(colunas(4))
                    item.SubItems.Add(colunas(5))
                    item.SubItems.Add(colunas(6))
                End If
                ' Example: a first point VB34 of type "Ho" and a second point of type "Mo". VB34
                ' is added once, by this test alone. The second point is added twice, once by the
                ' Shu/Mo test and once by the Mo test.
                If Trim(colunas(1)) = "VB34" Then
                    item = tratamento.Items.Add(colunas(1))
                    item.SubItems.Add(colunas(2))
                    item.SubItems.Add(colunas(3))
                End If
                If Trim(colunas(4)) = "VB34" Then
                    item = tratamento.Items.Add(colunas(4))
                    item.SubItems.Add(colunas(5))
                    item.SubItems.Add(colunas(6))
                End If
            End If
        Next

        NUMBRO()

        ' This collapses runs of equal adjacent values in pon: A, A, B, A gives A, B, A. Repeats
        ' that are not adjacent stay. Indexes 0 to 20 are read, so pon must have at least 21
        ' elements.
        Dim pontosUnicos(20) As Object
        Dim qtPontos As Integer = 0
        ' pontosUnicos(0) is seeded with pon(0), so at posPonto 0 the values are equal and nothing
        ' is added. qtPontos then advances only on a change. Twenty-one inputs allow at most 20
        ' changes, so qtPontos never exceeds 20 and stays inside pontosUnicos.
        pontosUnicos(0) = pon(0)
        For posPonto As Integer = 0 To 20
            ' Example: pon starting VC4, VC4, BP6, BP6, VC6 gives pontosUnicos VC4, BP6, VC6. The
            ' slots after the last change stay unset.
            If pon(posPonto) <> pontosUnicos(qtPontos) Then
                qtPontos += 1
                pontosUnicos(qtPontos) = pon(posPonto)
            End If
        Next

        ' Among the collected values, only VC4, VC6 and BP6 add a row here, each with action
        ' "Estimular".
        For indicePonto As Integer = 0 To 20
            ' Example: collected values VC4, BP6 and VC6 add three rows in that order. VC4 and VC6
            ' get the reason "Vaso concepção", and BP6 gets an empty reason.
            If pontosUnicos(indicePonto) <> "" Then
                If pontosUnicos(indicePonto) = "VC4" Or pontosUnicos(indicePonto) = "VC6" Then
                    item = tratamento.Items.Add(pontosUnicos(indicePonto))
                    item.SubItems.Add("Estimular")
                    item.SubItems.Add("Vaso concepção")
                End If
                If pontosUnicos(indicePonto) = "BP6" Then
                    item = tratamento.Items.Add(pontosUnicos(indicePonto))
                    item.SubItems.Add("Estimular")
                    item.SubItems.Add("")
                End If
            End If
        Next

        Eliminar(tratamento)
        Eliminar(pontostratado)

        ' Count - 1 > 12 means more than 13 rows. The list is trimmed in three stages, and each
        ' stage rechecks the count: first all "Influência e ho" rows, then one Ho row, then one
        ' cosmic-clock row. For example, 15 rows with no "Influência e ho" row, one Ho row and one
        ' clock row end at 13.
        If tratamento.Items.Count - 1 > 12 Then
            ' This loop walks backwards so that removing a row does not shift rows still to be
            ' visited. Every row tagged "Influência e ho" is removed, not only the first.
            For linhaTrat As Integer = tratamento.Items.Count - 1 To 0 Step -1
                ' Every row added in this method has a point, an action and a reason, so
                ' SubItems(2) exists for all of them.
                If tratamento.Items(linhaTrat).SubItems(2).Text = "Influência e ho" Then
                    tratamento.Items(linhaTrat).Remove()
                End If
            Next
        End If

        ' This check uses the count left after the "Influência e ho" stage. Each Ho reason is
        ' tested in turn on the same row, so the first Ho row in list order is removed, whichever
        ' organ it belongs to.
        If tratamento.Items.Count - 1 > 12 Then
            ' The loop bound is fixed when the loop starts, and Remove shifts every later row up
            ' by one. Each removal must therefore be followed by Exit For, so at most one Ho row
            ' is dropped in this pass.
            For linhaHo As Integer = 0 To tratamento.Items.Count - 1
                ' Example: 14 rows with no "Influência e ho" row. A "Ho da B" row is removed here,
                ' the list ends this stage with 13 rows, and the clock stage below is skipped.
                If tratamento.Items(linhaHo).SubItems(2).Text = "Ho do ID" Then
                    tratamento.Items(linhaHo).Remove()
                    Exit For
                End If
                If tratamento.Items(linhaHo).SubItems(2).Text = "Ho do IG" Then
                    tratamento.Items(linhaHo).Remove()
                    Exit For
                End If
                If tratamento.Items(linhaHo).SubItems(2).Text = "Ho da B" Then
                    tratamento.Items(linhaHo).Remove()
                    Exit For
                End If
                If tratamento.Items(linhaHo).SubItems(2).Text = "Ho da VB" Then
                    tratamento.Items(linhaHo).Remove()
                    Exit For
                End If
                If tratamento.Items(linhaHo).SubItems(2).Text = "Ho do TA" Then
                    tratamento.Items(linhaHo).Remove()
                    Exit For
                End If
                If tratamento.Items(linhaHo).SubItems(2).Text = "Ho do E" Then
                    tratamento.Items(linhaHo).Remove()
                    Exit For
                End If
            Next
        End If

        ' Only the first row whose reason is exactly "Filho e relógio cósmico" or "Mãe e relógio
        ' cósmico" is removed. A main-loop reason such as "Filho, yuan e relógio cósmico" does not
        ' match and stays.
        If tratamento.Items.Count - 1 > 12 Then
            ' Example: 15 rows with no "Influência e ho" row and no Ho row. The first two stages
            ' remove nothing, one clock row is removed here, and the list ends with 14 rows. The
            ' list can therefore stay above 13 rows when the three stages find too little to
            ' remove.
            For linhaRelogio As Integer = 0 To tratamento.Items.Count - 1
                If tratamento.Items(linhaRelogio).SubItems(2).Text = "Filho e relógio cósmico" Then
                    tratamento.Items(linhaRelogio).Remove()
                    Exit For
                End If
                If tratamento.Items(linhaRelogio).SubItems(2).Text = "Mãe e relógio cósmico" Then
                    tratamento.Items(linhaRelogio).Remove()
                    Exit For
                End If
            Next
            NUMBRO()
        End If

        ' Eliminar and NUMBRO run once more on the final list, whether or not any row was removed
        ' above.
        Eliminar(tratamento)
        NUMBRO()
    End Sub
#End Region

End Class

End Namespace
