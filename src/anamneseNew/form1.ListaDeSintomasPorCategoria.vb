Imports ComponentFactory.Krypton.Toolkit
Imports ClassGlobal
Namespace anamneseNew
Partial Public Class form1
    Inherits KryptonForm

    ''' <summary>
    ''' Fills the sintoma list with the rows for the category named in ComboBox6.Text. Each block
    ''' compares against a fixed literal, so a category name must match the combo entry exactly,
    ''' accents and spaces included, or its block never runs. The blocks are separate If statements
    ''' rather than ElseIf, so every test runs on each call, but only one can match because the
    ''' literals all differ. When the text matches none of them, nothing is cleared and the list
    ''' keeps the rows of the previous category.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'define os sinais clínicos a serem apresentados
        If ComboBox6.Text = "Local dos sintomas" Then
            ' Clearing first makes a category switch replace the rows instead of appending to
            ' them. Every block below repeats this Clear for the same reason.
            sintoma.Items.Clear()

            ' Na Anamnese: No torax, coração e estômago |PC6 BP4|
            With sintoma.Items.Add("No torax, coração e estômago")
                ' Only the order of the SubItems.Add calls decides the column. Swapping two lines
                ' moves a value into another column, and nothing here checks it.
                .SubItems.Add("PC6")
                ' With PC6 at index 1, this action lands at index 2 and the role at index 3,
                ' because SubItems(0) already holds the label passed to Items.Add. A reader that
                ' wants the first point's action must read index 2, not index 1.
                .SubItems.Add("Tonificar")
                .SubItems.Add("Confluência")

                ' The second triple starts at index 4 because three subitems come before it.
                .SubItems.Add("BP4")
                ' Each of the four rows in this block gives both points the same action and role
                ' strings, so index 2 equals index 5 and index 3 equals index 6. Editing only one
                ' of them makes this row the exception.
                .SubItems.Add("Tonificar")
                .SubItems.Add("Confluência")
            End With


            'Na Anamnese: Pulmão e garganta |P7 R6|
            With sintoma.Items.Add("Pulmão e garganta")
                ' Unlike the later blocks, index 1 here holds a point code such as P7 rather than
                ' an organ code followed by a sign. Code that reads index 2 as a sign gets
                ' "Tonificar" for these rows.
                .SubItems.Add("P7")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Confluência")

                ' R6 is the second point of the row, so it sits at index 4 with its action and
                ' role at 5 and 6. When End With is reached, SubItems.Count is 7: the label plus
                ' six subitems.
                .SubItems.Add("R6")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Confluência")
            End With

            ' Na Anamnese: No ângulo interno do olho, nuca, ombro, pescoço e orelha |ID3 B62|
            With sintoma.Items.Add("No ângulo interno do olho, nuca, ombro, pescoço e orelha")
                ' Same seven-column layout as the rows above. ID3 is at 1 with its action and role
                ' at 2 and 3, and B62 opens the second triple.
                .SubItems.Add("ID3")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Confluência")

                ' B62 is added after the first triple's three calls. Moving this line above them
                ' would put B62 at index 1 and push ID3 to index 4.
                .SubItems.Add("B62")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Confluência")
            End With
            ' Na Anamnese: No ângulo externo do olho, face, ombro, pescoço e região mastóidea |VB41 TA5|
            With sintoma.Items.Add("No ângulo externo do olho, face, ombro, pescoço e região mastóidea")
                ' This is the last row of the category. The block ends with four rows, each
                ' holding two point triples.
                .SubItems.Add("VB41")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Confluência")

                ' TA5 takes index 4, as BP4, R6 and B62 do in the rows above. Each row in this
                ' block pairs exactly two points.
                .SubItems.Add("TA5")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Confluência")
            End With
        End If

        ' From this category on, rows use organ and sign pairs. An organ code is followed by a
        ' sign that marks excess or deficiency for that organ. A row with one pair has three
        ' columns: the label, the organ at 1 and the sign at 2.
        If ComboBox6.Text = "Membros" Then
            ' This Clear runs only when the text is exactly "Membros". Until this line, the rows
            ' from whatever category was shown before are still in the list.
            sintoma.Items.Clear()


            ' The With statement evaluates Items.Add once and keeps the returned ListViewItem.
            ' Both SubItems calls below therefore attach to this new row and never to an earlier
            ' one.
            With sintoma.Items.Add("Acesso com rigidez do corpo")
                ' A one-pair row ends with SubItems.Count of 3: the label at 0, "F" at 1 and "+"
                ' at 2.
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Items.Add appends, so rows appear in the order written here unless the control
            ' applies sorting. The first ten rows, from "Acesso com rigidez do corpo" through
            ' "Tremores", all carry the same F and "+" pair.
            With sintoma.Items.Add("Agitação espasmódica dos membros")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Each With creates its own item. Rows with identical subitems, like this one and its
            ' neighbours, stay separate entries that only their label text tells apart.
            With sintoma.Items.Add("Atonia")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' The same label with the same pair also appears under "Emocional". Each category
            ' block builds its own copy, so editing one leaves the other unchanged.
            With sintoma.Items.Add("Balanço descontrolado da cabeça")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Câimbras")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Same F and "+" pair as the rows around it. The strings are literals repeated per
            ' row, so changing the sign here alters only this row.
            With sintoma.Items.Add("Convulsões")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Epilepsia")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' This row carries F with "+", while "Fraqueza nas costas e nas pernas" further down
            ' carries F with "-". The labels differ, so both rows are listed, each with its own
            ' sign.
            With sintoma.Items.Add("Fraqueza nos joelhos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Opistótonos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Tremores")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Two pairs give five columns: BP and its sign at 1 and 2, then C and its sign at 3
            ' and 4.
            With sintoma.Items.Add("Membros frios")
                .SubItems.Add("BP")
                .SubItems.Add("-")

                ' Each sign applies only to the organ just before it. A reader of index 1 and 2
                ' alone sees only the first organ.
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' Back to one pair after the two-pair row above. BP and "-" fill indexes 1 and 2, so
            ' SubItems.Count drops from 5 to 3.
            With sintoma.Items.Add("Reumatismo")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            ' From here the organ code at index 1 changes from row to row. Across this category,
            ' index 1 holds F, BP, C, R, VB, IG, P or TA, depending on the row.
            With sintoma.Items.Add("Artrose")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Dificuldade para mover os membros")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' This is the only row in "Membros" with VB at index 1. Its sign is "+".
            With sintoma.Items.Add("Parte externa da perna quente")
                .SubItems.Add("VB")
                .SubItems.Add("+")
            End With
            ' This is the only row in this category with IG at index 1, and its sign is "-".
            With sintoma.Items.Add("Sensação de frio nas extremidades")
                .SubItems.Add("IG")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Fraqueza e distrofia dos membros")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' This row carries R with "+", while "Membros frios" above carries BP and C with "-".
            ' The labels are different strings, so both rows appear.
            With sintoma.Items.Add("Corpo e membros frios")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' This is the only P row in "Membros". Its single pair gives three columns.
            With sintoma.Items.Add("Calor nas palmas das mãos e solas dos pés")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' This label and "Calor nas palmas das mãos e tórax" below both carry C with "+". They
            ' are distinct strings, so the ListView shows two rows.
            With sintoma.Items.Add("Calor nas palmas das mãos")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Calor nas palmas das mãos e tórax")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Atrofia muscular dos pés")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            ' This is the only TA row in this block, and its sign is "-".
            With sintoma.Items.Add("Mãos frias e entorpecidas")
                .SubItems.Add("TA")
                .SubItems.Add("-")
            End With
            ' This is the only F row in "Membros" with a minus sign. The ten F rows at the top all
            ' carry "+".
            With sintoma.Items.Add("Fraqueza nas costas e nas pernas")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            ' This is the last of the 25 rows this block adds. Of them, only "Membros frios" has
            ' five columns. Every other row has three.
            With sintoma.Items.Add("Pernas fracas e atrofiadas")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
        End If

        ' Several rows here carry two or three pairs, so the column count varies from row to row
        ' within the same list.
        If ComboBox6.Text = "Emocional" Then
            ' Switching from "Membros" to "Emocional" removes every row first. "Balanço
            ' descontrolado da cabeça" then comes back as a new item built below, not as the
            ' removed one.
            sintoma.Items.Clear()
            ' Two pairs, F and P, both with "+", give five columns.
            With sintoma.Items.Add("Agressividade, irascibilidade")
                ' F and "+" fill indexes 1 and 2 before P is added. By End With, SubItems.Count is
                ' 5.
                .SubItems.Add("F")
                .SubItems.Add("+")

                ' P and its sign follow at 3 and 4. A reader that takes only the first pair files
                ' this row under F alone.
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With


            ' Back to a single F pair with three columns. The list now mixes five- and
            ' three-column rows.
            With sintoma.Items.Add("Emotividade")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' C carries "+" here and "-" on the next row. The same organ code appears with both
            ' signs in this category, and only index 2 tells them apart.
            With sintoma.Items.Add("Agitação ansiosa")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Falta de alegria")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' Two pairs, F then ID, both "+", give five columns with ID at index 3.
            With sintoma.Items.Add("Irritabilidade, irritação mental")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("ID")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Balanço descontrolado da cabeça")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Three pairs give seven columns: F at 1, P at 3 and BP at 5, each followed by its
            ' sign.
            With sintoma.Items.Add("Depressão")
                .SubItems.Add("F")
                .SubItems.Add("-")

                .SubItems.Add("P")
                .SubItems.Add("-")

                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' "Dificuldade para se expressar", "Frustração" and "Medo" form a run of single F rows
            ' with "-". The earlier single-F rows in this block carry "+".
            With sintoma.Items.Add("Dificuldade para se expressar")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Frustração")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Medo")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            ' P appears with "+" here and in "Pessimismo", and with "-" in "Desinteresse" and
            ' "Mágoa". The sign at index 2 is set row by row and never inherited.
            With sintoma.Items.Add("Obsessão pelo futuro")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' The signs differ within one row: P carries "+" and E carries "-".
            With sintoma.Items.Add("Pessimismo")
                .SubItems.Add("P")
                .SubItems.Add("+")

                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            ' Single P pair with "-". The next row repeats it exactly, and the two stay separate
            ' items that only their labels distinguish.
            With sintoma.Items.Add("Desinteresse")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Mágoa")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            ' Three pairs, E, PC and C, give seven columns, the same layout as the row above with
            ' three organs.
            With sintoma.Items.Add("Ansiedade")
                .SubItems.Add("E")
                .SubItems.Add("+")

                .SubItems.Add("PC")
                .SubItems.Add("+")

                .SubItems.Add("C")
                .SubItems.Add("+")
            End With


            ' Two pairs with opposite signs: E with "+" at 1 and 2, then C with "-" at 3 and 4.
            With sintoma.Items.Add("Inquietação")
                .SubItems.Add("E")
                .SubItems.Add("+")

                .SubItems.Add("C")
                .SubItems.Add("-")
            End With


            ' Single BP pair with "+". The BP rows that follow switch between "+" and "-" from row
            ' to row, so no sign can be assumed for BP in this block.
            With sintoma.Items.Add("Fixação no passado")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Idéias fixas e sem realizações")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Hiper-reflexão")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            ' Two pairs, BP and ID, both "-", give five columns. This label differs from "Obsessão
            ' pelo futuro" above, so each gets its own row.
            With sintoma.Items.Add("Obsessão")
                .SubItems.Add("BP")
                .SubItems.Add("-")

                .SubItems.Add("ID")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Rigidez mental")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            ' Single BP pair with "-", three columns, between rows whose BP sign is "+".
            With sintoma.Items.Add("Saudade")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' Three pairs with mixed signs: R and C carry "+" and BP carries "-".
            With sintoma.Items.Add("Angústia")
                .SubItems.Add("R")
                .SubItems.Add("+")

                .SubItems.Add("C")
                .SubItems.Add("+")

                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' BP with "-" on this row and the next one. "Mente deprimida" and "Pensamento
            ' excessivo" both stay at three columns.
            With sintoma.Items.Add("Mente deprimida")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Pensamento excessivo")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            ' A run of C rows with "+" starts here and runs through "Riso/choro sem motivo". "Riso
            ' exagerado" is the only row in that run with a second pair.
            With sintoma.Items.Add("Alegria excessiva")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Confusão mental")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Excitação mental")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Histeria")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Insanidade violenta")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Reflexões excessivas")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            ' C and PC, both "+", give five columns with PC at index 3.
            With sintoma.Items.Add("Riso exagerado")
                .SubItems.Add("C")
                .SubItems.Add("+")

                .SubItems.Add("PC")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Riso/choro sem motivo")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            ' "Choros" and "Timidez" carry C with "-", right after the run of C rows with "+".
            With sintoma.Items.Add("Choros")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Timidez")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' ID with "+" as a single pair at index 1. In "Irritabilidade, irritação mental"
            ' above, ID is the second pair at index 3.
            With sintoma.Items.Add("Inquietude")
                .SubItems.Add("ID")
                .SubItems.Add("+")
            End With
            ' A one-letter code fills index 1 the same way as the two-letter codes. Nothing here
            ' checks the code's length or value.
            With sintoma.Items.Add("Comportamento maníaco")
                .SubItems.Add("B")
                .SubItems.Add("+")
            End With
            ' "Autoritarismo" and "Temeridade" carry R with "-". "Apreensão" and the later R rows
            ' in this block carry "+".
            With sintoma.Items.Add("Autoritarismo")
                .SubItems.Add("R")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Temeridade")
                .SubItems.Add("R")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Apreensão")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' VB with "-" for this row and the next. These are the only VB rows in "Emocional".
            With sintoma.Items.Add("Fobia")
                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With
            ' This label starts like "Pensamento excessivo" above but is a longer string, and it
            ' carries VB instead of BP. Both rows stay in the list.
            With sintoma.Items.Add("Pensamento excessivo e não toma decisão")
                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Complexo de inferioridade")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Indecisão")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Intensos lamentos")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' This is the last row of "Emocional". Like most rows here it has three columns.
            With sintoma.Items.Add("Fraqueza de caráter")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
        End If

        ' The labels "Diminuição da atividade sexual", "Infertilidade" and "Diminuição da libido"
        ' also appear under "Urológico ou genital masculino", but each block defines its own
        ' pairs. "Infertilidade" has three pairs here and only one there.
        If ComboBox6.Text = "Ginecológicas" Then
            ' Clearing here drops any rows of the previous category before the gynaecological rows
            ' are added.
            sintoma.Items.Clear()


            ' The first two discharge rows carry F with "+". The third row adds BP as a second
            ' pair.
            With sintoma.Items.Add("Corrimento avermelhado ininterrupto")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Corrimento esverdeado")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' F with "+" at 1 and 2, then BP with "+" at 3 and 4, give five columns.
            With sintoma.Items.Add("Corrimento amarelado com odor fétido")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            ' This label carries BP with "+", while "Corrimento esbranquiçado e abundante" below
            ' carries BP with "-". The labels differ only by the added words, and each row keeps
            ' its own sign.
            With sintoma.Items.Add("Corrimento esbranquiçado")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Corrimento espesso ou espesso com cheiro de couro")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Corrimento esbranquiçado e abundante")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Menstruação abundante")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' R with "+" opens four consecutive R rows, through "Regras irregulares". The block
            ' then returns to BP with "-".
            With sintoma.Items.Add("Corrimento escuros e abundantes")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Leucorréia clara e aquosa")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Leucorréia esbranquiçada")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Regras irregulares")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' BP with "-" on six consecutive rows, from this one through "Prolapso uterino".
            With sintoma.Items.Add("Leucorréia aquosa abundante")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Leucorréia branca e fluida como ranho")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Leucorréia clara liquida e abundante")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Diminuição do fluxo menstrual")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Hemorragia uterina")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Prolapso uterino")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' C with "-", three columns. The same label with the same pair also appears under
            ' "Urológico ou genital masculino" as a separate literal.
            With sintoma.Items.Add("Diminuição da atividade sexual")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' Three pairs give seven columns: C and E with "-", R with "+".
            With sintoma.Items.Add("Infertilidade")
                .SubItems.Add("C")
                .SubItems.Add("-")

                .SubItems.Add("E")
                .SubItems.Add("-")

                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' R with "+". This happens to match the pair of the same label in the male block, but
            ' the two are written separately, and editing one leaves the other alone.
            With sintoma.Items.Add("Diminuição da libido")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' The last two rows of this block both carry R with "+".
            With sintoma.Items.Add("Aborto antes de 3 meses")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Riscos de aborto")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
        End If

        ' Most rows carry a single F pair. The two-pair rows are "Visão embaçada", "Perturbação da
        ' visão" and "Perda de visão embaçados com olhos secos".
        If ComboBox6.Text = "Olhos" Then
            ' Clearing makes the eye category replace the rows of the previous one.
            sintoma.Items.Clear()
            ' The first twelve rows of this block, through "Piscar de olhos", all carry the single
            ' pair F with "+".
            With sintoma.Items.Add("Coceiras nos olhos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Conjuntivite")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' "Olhos lacrimejantes", "Lacrimejamento" and later "Olhos com lacrimejamento" are
            ' three distinct labels with the same F and "+" pair. The list shows all three.
            With sintoma.Items.Add("Olhos lacrimejantes")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Glaucoma")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Lacrimejamento")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Ofuscações da vista")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Olhos avermelhados")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Olhos desviados e revulsos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Olhos e boca entortados")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Olhos secos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Olhos voltados para cima")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Piscar de olhos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Two pairs with opposite signs: F carries "+" and VB carries "-".
            With sintoma.Items.Add("Visão embaçada")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With
            ' After the two-pair row above, this row goes back to three columns with F and "+".
            With sintoma.Items.Add("Visão limitada")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' F with "-". This is the first minus sign in this block.
            With sintoma.Items.Add("Estrabismo")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            ' This is the only BP row in "Olhos". Its sign is "-".
            With sintoma.Items.Add("Cera nos olhos")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' Both pairs carry "-": F at 1 and 2, VB at 3 and 4. "Visão embaçada" uses the same
            ' two codes but gives F a "+".
            With sintoma.Items.Add("Perturbação da visão")
                .SubItems.Add("F")
                .SubItems.Add("-")

                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With

            ' C with "+" for this row and the next. These are the only rows in "Olhos" with C at
            ' index 1.
            With sintoma.Items.Add("Dores oculares lancinantes, associadas a cefaléias e vertigens")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Dor aguda com hiperemia de conjuntiva e cefaléia")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With


            ' This label and the next share their first words but are different strings. Both rows
            ' appear, each with F and "+".
            With sintoma.Items.Add("Olhos vermelhos, doloridos com fotofobia")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Olhos vermelhos, doloridos com fotofobia e com lacrimejamento")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Olhos com lacrimejamento")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' F and R, both "+", give five columns with R at index 3.
            With sintoma.Items.Add("Perda de visão embaçados com olhos secos")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' A single R pair with "+". This is the only row here that leads with R.
            With sintoma.Items.Add("Sensação de pressão nos olhos")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            ' This F row is the last item added for "Olhos". The blank lines after it add nothing.
            With sintoma.Items.Add("Hemeralopia - cegueira noturna")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With


        End If

        ' Labels in this block can repeat. The ListView accepts each Add as a separate item, so a
        ' repeated label shows as two rows.
        If ComboBox6.Text = "Respiratório" Then
            ' Clear the list before the respiratory rows are added.
            sintoma.Items.Clear()
            ' P with "+" runs from here through "Traqueobronquite". Within that run, only "Tosse
            ' asmatiforme" adds a second pair.
            With sintoma.Items.Add("Coriza purulenta")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Dilatação dos brônquios")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Coqueluche")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Infecções brônquicas e pulmonares")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Tosse com chiado")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Pneumonia")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Polipnéia ruidosa")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Respiração desigual")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Rouquidão")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' P and R, both "+", give five columns with R at index 3.
            With sintoma.Items.Add("Tosse asmatiforme")
                .SubItems.Add("P")
                .SubItems.Add("+")

                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Tosse com catarro abundante amarelo grosso")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Tosse com catarro escasso e viscoso")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' This label was already added earlier in this block with the same single pair, so the
            ' list shows it twice.
            With sintoma.Items.Add("Tosse com chiado")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Tosse com escarro hemoptóico")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Tosse com som forte")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Tosse que não alivia")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Traqueíte aguda")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Traqueobronquite")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' From here the sign at index 2 turns to "-" for a run of P rows through "Respiração
            ' difícil". The second "Dispnéia após um esforço" in that run adds a C pair.
            With sintoma.Items.Add("Chiado seco")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Dificuldades respiratórias")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Dispnéia após um esforço")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            ' This label was already added just above with only the P pair. This copy adds a C
            ' pair, so the two rows have five and three columns.
            With sintoma.Items.Add("Dispnéia após um esforço")
                .SubItems.Add("P")
                .SubItems.Add("-")

                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Espirro")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Expectoração esbranquiçada")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Expectoração líquida e abundante")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Falta de ar")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Resfriado")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Respiração difícil")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            ' P with "+" resumes for six sputum and blood rows, from "Escarro escasso e pegajoso"
            ' through "Presença de sangue nos escarros".
            With sintoma.Items.Add("Escarro escasso e pegajoso")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Escarros viscosos difíceis de expectorar")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Expectoração de sangue purulento")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Expectoração escassa e espessa, expectoração purulenta ou de odor fétido")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Hemoptise")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Presença de sangue nos escarros")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' P with "-" for "Bronquite", between rows that carry P with "+". The sign is fixed
            ' per row, not per organ.
            With sintoma.Items.Add("Bronquite")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Catarro abundante")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' C with "-" on this row and the next. These are the only rows in this block that put
            ' C at index 1.
            With sintoma.Items.Add("Respiração curta")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Fôlego curto que piora com o movimento")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' P with "+", three columns. This is the last plain row before the ten-column
            ' treatment row.
            With sintoma.Items.Add("Mucosidades amarelas e espessas")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' This row adds treatment columns after the organ pair. A single-space subitem at
            ' index 3 separates the pair from the points. The points then sit at 4 and 7, each
            ' followed by an action and a role, ten columns in all.
            With sintoma.Items.Add("Enfizema")
                .SubItems.Add("P")
                ' The organ pair still fills indexes 1 and 2, so a reader that looks only at the
                ' pair sees this row like any other.
                .SubItems.Add("-")
                ' The separator is a space, not an empty string, so the column exists and holds
                ' one space character.
                .SubItems.Add(" ")
                ' B13 at index 4 opens the first point triple, with its action at 5 and its role
                ' "Shu do P" at 6.
                .SubItems.Add("B13")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Shu do P")
                ' The second point triple fills indexes 7 to 9. "Sedar" here is the action for P1,
                ' and "Tonificar" above is the action for B13.
                .SubItems.Add("P1")
                .SubItems.Add("Sedar")
                ' The role of P1 lands at index 9. It is the last subitem, which leaves
                ' SubItems.Count at 10.
                .SubItems.Add("Mo do P")
            End With

        End If

        ' Some labels repeat within this block with different organs. The list keeps each as its
        ' own row, and only the organ column tells them apart.
        If ComboBox6.Text = "Gastrintestinal" Then
            ' Clear before the gastrointestinal rows, so no rows from another category remain.
            sintoma.Items.Clear()
            ' Four single-pair rows with F and "+" open this block, before the first two-pair row.
            With sintoma.Items.Add("Dispepsia")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Regurgitação azeda")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' This is the first "Vômitos amarelos" row, carrying F. The later row with the same
            ' label carries E.
            With sintoma.Items.Add("Vômitos amarelos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Vômitos de sangue vermelho")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Two pairs with opposite signs: F carries "+" and BP carries "-".
            With sintoma.Items.Add("Náuseas e vômitos")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' The blank line before End With adds no subitem. This row stays at three columns with
            ' E and "+".
            With sintoma.Items.Add("Apetite excessivo")
                .SubItems.Add("E")
                .SubItems.Add("+")

            End With
            ' IG then E, both "+", give five columns with IG at index 1.
            With sintoma.Items.Add("Fome frequente")
                .SubItems.Add("IG")
                .SubItems.Add("+")

                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Pirose")
                .SubItems.Add("E")
                .SubItems.Add("+")

            End With
            With sintoma.Items.Add("Náuseas")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Regurgitação ácida e sensação de fome")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With

            ' "Vômitos" opens a run of E rows with "+" for the vomiting labels, through "Vômitos
            ' sujos, turvos, ácidos e malcheirosos".
            With sintoma.Items.Add("Vômitos")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            ' The same label was added earlier in this block with F. This row carries E, so the
            ' list shows both.
            With sintoma.Items.Add("Vômitos amarelos")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Vômitos com fluidos espessos")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Vômitos de alimentos indigestos")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Vômitos de líquidos azedos")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Vômitos logo após o comer")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Vômitos sujos, turvos, ácidos e malcheirosos")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            ' E with "-" for "Plenitude epigástrica". E rows in this block use both signs.
            With sintoma.Items.Add("Plenitude epigástrica")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With

            ' E with "-" at 1 and 2, then R with "+" at 3 and 4.
            With sintoma.Items.Add("Regurgitação de líquidos claros")
                .SubItems.Add("E")
                .SubItems.Add("-")

                .SubItems.Add("R")
                .SubItems.Add("+")

            End With
            With sintoma.Items.Add("Vômitos com alimento sem cheiro ou acidez")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Vômitos na gravidez")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With


            ' Three pairs, BP, E and ID, all "-", give seven columns.
            With sintoma.Items.Add("Falta de apetite")
                .SubItems.Add("BP")
                .SubItems.Add("-")

                .SubItems.Add("E")
                .SubItems.Add("-")

                .SubItems.Add("ID")
                .SubItems.Add("-")
            End With
            ' E then BP, both "-". In "Falta de apetite" above, BP comes first, so index 1 differs
            ' between the two rows.
            With sintoma.Items.Add("Indigestão")
                .SubItems.Add("E")
                .SubItems.Add("-")

                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' BP with "-" first, then F with "+", which puts F at index 3.
            With sintoma.Items.Add("Nojo pelo alimento")
                .SubItems.Add("BP")
                .SubItems.Add("-")

                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Enterorragia")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Sensação de bola no estômago")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Ptose gástrica")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' This is the only VB row in this block, with "-".
            With sintoma.Items.Add("Tontura e vômito")
                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With


            ' This is the only TA row in "Gastrintestinal". Its sign is "+".
            With sintoma.Items.Add("Distensão abdominal")
                .SubItems.Add("TA")
                .SubItems.Add("+")
            End With

            ' F with "+" then BP with "-", five columns.
            With sintoma.Items.Add("Fezes primeiro secas, em seguida liquidas")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' A single F pair with "-". The F rows at the top of this block carry "+".
            With sintoma.Items.Add("Evacuação liquida e pastosa com desconforto")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With


            ' Three pairs with mixed signs: IG carries "+", while BP and ID carry "-".
            With sintoma.Items.Add("Borborigmo")
                .SubItems.Add("IG")
                .SubItems.Add("+")

                .SubItems.Add("BP")
                .SubItems.Add("-")

                .SubItems.Add("ID")
                .SubItems.Add("-")
            End With


            ' IG with "+" on a run of bowel rows. Within that run, "Evacuações fétidas" adds an E
            ' pair.
            With sintoma.Items.Add("Constipação com fezes secas")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Diarréia amarela em papa")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Disenteria com pus e sangue")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With

            ' IG with "+" at 1 and 2, then E with "-" at 3 and 4.
            With sintoma.Items.Add("Evacuações fétidas")
                .SubItems.Add("IG")
                .SubItems.Add("+")

                .SubItems.Add("E")
                .SubItems.Add("-")

            End With
            With sintoma.Items.Add("Obstipação com dificuldade de evacuar")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Pus e sangue misturados nas fezes")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            ' E with "+" then IG with "-". The code at index 1 is E, not IG.
            With sintoma.Items.Add("Defecação difícil")
                .SubItems.Add("E")
                .SubItems.Add("+")

                .SubItems.Add("IG")
                .SubItems.Add("-")
            End With
            ' IG and E, both "-", give five columns.
            With sintoma.Items.Add("Diarréia")
                .SubItems.Add("IG")
                .SubItems.Add("-")

                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            ' IG with "-" for this row and the next, each with three columns.
            With sintoma.Items.Add("Diarréia com muco")
                .SubItems.Add("IG")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Aumento do peristaltismo")
                .SubItems.Add("IG")
                .SubItems.Add("-")
            End With
            ' IG with "-" then E with "+". "Constipação com fezes secas" above is a different
            ' label that carries IG with "+" alone.
            With sintoma.Items.Add("Constipação")
                .SubItems.Add("IG")
                .SubItems.Add("-")

                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            ' IG and E, both "+". The next row "Obstipação" has the same two pairs in the opposite
            ' order, so index 1 holds IG here and E there.
            With sintoma.Items.Add("Evacuações secas e duras")
                .SubItems.Add("IG")
                .SubItems.Add("+")

                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Obstipação")
                .SubItems.Add("E")
                .SubItems.Add("+")

                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            ' BP with "-" on ten consecutive rows, through "Vontade repetida de evacuar".
            With sintoma.Items.Add("Evacuações pastosas")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Borborigmo com diarréia")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Diarréia crônica")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Diarréia liquida")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Diarréia pastosa")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Disenteria crônica")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Evacuações liquidas")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Evacuações sangrentas")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Fezes moles e chegando a ser liquidas")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Vontade repetida de evacuar")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' The last row, E with "+", three columns.
            With sintoma.Items.Add("Muco nas fezes")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With

        End If

        ' The first rows carry three pairs, so they fill seven columns while most rows below fill
        ' three.
        If ComboBox6.Text = "Urina" Then
            ' Clear before the urine rows are added.
            sintoma.Items.Clear()


            ' ID, IG and E all carry "+", which gives seven columns.
            With sintoma.Items.Add("Urina vermelha")
                .SubItems.Add("ID")
                .SubItems.Add("+")

                .SubItems.Add("IG")
                .SubItems.Add("+")

                .SubItems.Add("E")
                .SubItems.Add("+")

            End With
            ' E moves to index 1 while IG stays at index 3. In "Urina vermelha" above, E is the
            ' third pair at index 5.
            With sintoma.Items.Add("Urina amarela")
                .SubItems.Add("E")
                .SubItems.Add("+")

                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            ' Three pairs with mixed signs: R carries "+", while ID and BP carry "-".
            With sintoma.Items.Add("Olígúria")
                .SubItems.Add("R")
                .SubItems.Add("+")

                .SubItems.Add("ID")
                .SubItems.Add("-")

                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            ' ID with "-" then R with "+". In "Olígúria" above, R comes first.
            With sintoma.Items.Add("Poliúria")
                .SubItems.Add("ID")
                .SubItems.Add("-")

                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' ID with "-" as a single pair on this row and the next.
            With sintoma.Items.Add("Urina diminuída com coloração acentuada")
                .SubItems.Add("ID")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Polaciúria")
                .SubItems.Add("ID")
                .SubItems.Add("-")
            End With
            ' The one-letter code B with "+" on three consecutive rows.
            With sintoma.Items.Add("Micções difíceis")
                .SubItems.Add("B")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Urina com areia")
                .SubItems.Add("B")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Calculose urinária")
                .SubItems.Add("B")
                .SubItems.Add("+")
            End With


            ' R with "+" on four consecutive rows, through "Urina clara após gotejamento
            ' pós-miccionaL".
            With sintoma.Items.Add("Gotas incessantes escorrendo após micção")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Micção difícil ou incontinência")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Micções repetidas")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Urina clara após gotejamento pós-miccionaL")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' TA with "+". This is the only TA row in "Urina".
            With sintoma.Items.Add("Disúria")
                .SubItems.Add("TA")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Hematúria")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' This row carries C with "-" and "Enurese" below carries R with "+". The labels
            ' differ, so both rows appear.
            With sintoma.Items.Add("Enurese em crianças")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Enurese")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

        End If

        ' Only "Perda do sono ou acorda facilmente" carries more than one pair in this block.
        If ComboBox6.Text = "Sono" Then
            ' Clear before the sleep rows are added.
            sintoma.Items.Clear()


            ' F with "+", three columns.
            With sintoma.Items.Add("Sonambulismo")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Three pairs, F, BP and C, all "+", give seven columns.
            With sintoma.Items.Add("Perda do sono ou acorda facilmente")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("BP")
                .SubItems.Add("+")

                .SubItems.Add("C")
                .SubItems.Add("+")
            End With

            ' C with "+" as a single pair. The same code sits at index 5 in the three-pair row
            ' above.
            With sintoma.Items.Add("Adormecimento inconsciente")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            ' PC with "+". This is the only PC row in "Sono".
            With sintoma.Items.Add("Sonolência excessiva")
                .SubItems.Add("PC")
                .SubItems.Add("+")
            End With
            ' VB with "-", three columns.
            With sintoma.Items.Add("Insônia e tendência ao sonho")
                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With
            ' E with "-" here, while "Mastigar durante o sono" below carries E with "+".
            With sintoma.Items.Add("Sonolência após refeições")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            ' BP with "-" as a single pair. BP appears with "+" in the three-pair row above.
            With sintoma.Items.Add("Salivação grossa durante o sono")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Mastigar durante o sono")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With


        End If

        ' The first three rows carry two pairs each. The rest carry one.
        If ComboBox6.Text = "Boca, garganta e lábios" Then
            ' Clear before the mouth, throat and lip rows are added.
            sintoma.Items.Clear()

            ' F then P, both "+", five columns.
            With sintoma.Items.Add("Hematêmase")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Secura na garganta")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' F then C, both "+". C takes index 3 here, where P took it in the two rows above.
            With sintoma.Items.Add("Boca e garganta secas")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            ' P with "+", the first single-pair row of this block.
            With sintoma.Items.Add("Irritação na garganta")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' This row also carries two pairs, IG then E, both "+", so it has five columns, like
            ' the first three rows.
            With sintoma.Items.Add("Inchaço do pescoço e da garganta")
                .SubItems.Add("IG")
                .SubItems.Add("+")

                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            ' E with "-", three columns.
            With sintoma.Items.Add("Abundância de saliva clara na boca")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            ' BP with "-" on three consecutive rows, through "Sensação de gordura ou de boca
            ' açucarada".
            With sintoma.Items.Add("Boca pastosa")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Lábios amarelos e ressecados")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Sensação de gordura ou de boca açucarada")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' C with "+" for "Aftas" and "Lábios violáceos".
            With sintoma.Items.Add("Aftas")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Lábios violáceos")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            ' R with "+" for this row and the last one of the block.
            With sintoma.Items.Add("Gosto amargo na boca matinal após insônia")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With


            With sintoma.Items.Add("Salivação fina (sono)")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

        End If

        ' One row here lists its two pairs without a blank line between them. The layout is the
        ' same, because only the call order matters.
        If ComboBox6.Text = "Fala" Then
            ' Clear before the speech rows are added.
            sintoma.Items.Clear()


            ' F with "+". "Gritos" further down is a different label and carries C with "+".
            With sintoma.Items.Add("Gritos excessivos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' Two pairs give five columns: F with "+" at 1 and 2, P with "-" at 3 and 4.
            With sintoma.Items.Add("Dificuldade de falar")
                .SubItems.Add("F")
                .SubItems.Add("+")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            ' P with "-" on this row and the next, three columns each.
            With sintoma.Items.Add("Preguiça para falar")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Sem vontade de falar")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With


            ' C with "+" on three rows, then "Resmungos" switches C to "-".
            With sintoma.Items.Add("Delírio verbal")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Gritos")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Gagueira")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Resmungos")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' P with "+" for "Afonia", while the earlier P entries in this block carry "-".
            With sintoma.Items.Add("Afonia")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' E with "-". This is the last row of "Fala".
            With sintoma.Items.Add("Lentidão no falar")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
        End If

        ' Both rows use the treatment layout, with the organ pair, the space at index 3, then B18
        ' and F14 at 4 and 7. The rows are identical apart from the label.
        If ComboBox6.Text = "Hepático" Then
            ' Clear before the two hepatic rows are added.
            sintoma.Items.Clear()


            With sintoma.Items.Add("Cirrose")
                .SubItems.Add("F")
                .SubItems.Add("-")
                ' The single-space subitem sits at index 3, right after F and "-", so the first
                ' point starts at index 4.
                .SubItems.Add(" ")
                .SubItems.Add("B18")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Shu do F")
                ' F14 lands at index 7, with "Sedar" at 8 and "Mo do F" at 9.
                .SubItems.Add("F14")
                .SubItems.Add("Sedar")
                .SubItems.Add("Mo do F")
            End With
            ' This row repeats every subitem of "Cirrose" literally. Changing one row's points
            ' leaves the other unchanged.
            With sintoma.Items.Add("Hepatite")
                .SubItems.Add("F")
                .SubItems.Add("-")
                .SubItems.Add(" ")
                .SubItems.Add("B18")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Shu do F")
                .SubItems.Add("F14")
                .SubItems.Add("Sedar")
                .SubItems.Add("Mo do F")
            End With


        End If

        ' The two thyroid rows list the same points, actions and roles. Only the sign at index 2
        ' differs between them.
        If ComboBox6.Text = "Hormonal" Then
            ' Clear before the hormonal rows are added.
            sintoma.Items.Clear()
            ' This row has ten columns: the organ pair, the space separator, and two point triples
            ' starting at 4 and 7.
            With sintoma.Items.Add("Hipertiroidismo")
                .SubItems.Add("F")
                .SubItems.Add("+")
                ' The separator at index 3 follows F and "+". The next row keeps the separator but
                ' puts "-" at index 2.
                .SubItems.Add(" ")
                .SubItems.Add("B18")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Shu do F")
                ' F14 begins the second triple at index 7, matching the hepatic rows.
                .SubItems.Add("F14")
                .SubItems.Add("Sedar")
                .SubItems.Add("Mo do F")
            End With
            With sintoma.Items.Add("Hipotiroidismo")
                .SubItems.Add("F")
                .SubItems.Add("-")
                .SubItems.Add(" ")
                .SubItems.Add("B18")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Shu do F")
                .SubItems.Add("F14")
                .SubItems.Add("Sedar")
                .SubItems.Add("Mo do F")
            End With
            ' Plain one-pair row, three columns, so it is shorter than the two treatment rows
            ' above.
            With sintoma.Items.Add("Diabetes")
                ' BP with "-" at indexes 1 and 2, and nothing after them.
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
        End If
        ' "Epistaxe" is the only two-pair row in this block.
        If ComboBox6.Text = "Nariz" Then
            ' Clear before the nose rows are added.
            sintoma.Items.Clear()
            With sintoma.Items.Add("Epistaxe")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            ' P with "+", three columns.
            With sintoma.Items.Add("Nariz e boca secos")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With

            ' P with "-" on three consecutive rows, through "Anosmia".
            With sintoma.Items.Add("Nariz tapado")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Rinorréia")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Anosmia")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
        End If

        ' These labels overlap with "Ginecológicas", but the pairs are defined again here. For
        ' example, "Infertilidade" carries only C.
        If ComboBox6.Text = "Urológico ou genital masculino" Then
            ' Clear before the male urological rows are added.
            sintoma.Items.Clear()


            ' F with "+" for this row and the next. The cold variant below carries F with "-".
            With sintoma.Items.Add("Contração do escroto")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Eczema úmido na região escrotal")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With

            ' This label extends "Contração do escroto" but is a separate string, so it becomes
            ' its own row with F and "-".
            With sintoma.Items.Add("Contração do escroto que se agrava com o frio")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Diminuição da atividade sexual")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Infertilidade")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' R with "-". The R rows in this block switch between "-" and "+" from row to row.
            With sintoma.Items.Add("Espermatorréia")
                .SubItems.Add("R")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Diminuição da libido")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' R with "-", the second R row here with a minus sign.
            With sintoma.Items.Add("Problemas da próstata")
                .SubItems.Add("R")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Escassez semem (homem)")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Impotência sexual")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' F with "+" on this row and the next.
            With sintoma.Items.Add("Dor testicular e calor")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Dor nos órgãos genitais")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' R with "+". This is the last row of the block.
            With sintoma.Items.Add("Edema escrotal")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

        End If

        ' The list mixes three-, five- and seven-column rows with one ten-column treatment row at
        ' the end.
        If ComboBox6.Text = "Cardiovascular" Then
            ' Clear before the cardiovascular rows are added.
            sintoma.Items.Clear()


            ' Three pairs, F, R and C, all "+", give seven columns.
            With sintoma.Items.Add("Hipertensão arterial")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("R")
                .SubItems.Add("+")

                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            ' BP with "-". This is the only BP row in "Cardiovascular".
            With sintoma.Items.Add("Palpitações cardíacas com insônia")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' C with "+" as a single pair. The next C rows carry "-".
            With sintoma.Items.Add("Dor no coração (pré-cordial)")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With


            ' Two pairs, C and R, both "-", give five columns.
            With sintoma.Items.Add("Hipotensão arterial")
                .SubItems.Add("C")
                .SubItems.Add("-")

                .SubItems.Add("R")
                .SubItems.Add("-")
            End With
            ' C with "-" for "Insuficiência cardíaca" and "Taquicardia".
            With sintoma.Items.Add("Insuficiência cardíaca")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Taquicardia")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With

            ' F with "-", three columns.
            With sintoma.Items.Add("Cardiopatia")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With


            ' Treatment layout. The second point, VC14, is at index 7 with "Tonificar" at 8 and
            ' the role "Mo" at 9.
            With sintoma.Items.Add("Chagas no coração")
                .SubItems.Add("C")
                .SubItems.Add("-")
                ' The space separator at index 3 keeps the point columns at the same indexes as in
                ' the other treatment rows.
                .SubItems.Add(" ")
                ' B15 at index 4, with "Tonificar" at 5 and "Shu do C" at 6.
                .SubItems.Add("B15")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Shu do C")
                .SubItems.Add("VC14")
                ' Both points in this row take "Tonificar". In "Enfizema" and the hepatic and
                ' hormonal rows, the second point takes "Sedar".
                .SubItems.Add("Tonificar")
                ' The role "Mo" at index 9 is a shorter string than "Mo do P" or "Mo do F" in the
                ' other ten-column rows.
                .SubItems.Add("Mo")
            End With
        End If

        ' The treatment rows here carry a single point triple, so they stop at seven columns
        ' instead of ten.
        If ComboBox6.Text = "Pele, músculos, nervos e ossos" Then
            ' Clear before the skin, muscle, nerve and bone rows are added.
            sintoma.Items.Clear()


            ' F with "+" on three consecutive rows, through "Espasmos".
            With sintoma.Items.Add("Comichões na pele sem localização exata")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Doenças eruptivas infantis")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Espasmos")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' F with "-", followed by one point triple, so this row has seven columns instead of
            ' three.
            With sintoma.Items.Add("Tendões fracos")
                .SubItems.Add("F")
                .SubItems.Add("-")
                ' The separator again holds index 3, so VB34 lands at index 4.
                .SubItems.Add(" ")
                .SubItems.Add("VB34")
                .SubItems.Add("Tonificar")
                ' The role string fills index 6 and is the last subitem. No second triple follows.
                .SubItems.Add("Influência e Ho da VB")
            End With
            ' The organ pair is at 1 and 2, the space at 3, and VB34 with its action and role at 4
            ' to 6, seven columns.
            With sintoma.Items.Add("Tendinite")
                .SubItems.Add("F")
                .SubItems.Add("+")
                .SubItems.Add(" ")
                .SubItems.Add("VB34")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Influência e Ho da VB")
            End With

            ' P with "+", three columns.
            With sintoma.Items.Add("Pele gretada")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With

            ' Two pairs with opposite signs: P carries "-" and IG carries "+".
            With sintoma.Items.Add("Acne")
                .SubItems.Add("P")
                .SubItems.Add("-")

                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With

            ' BP with "+" for "Prurido na pele" and "Pus", before the run of BP rows with "-".
            With sintoma.Items.Add("Prurido na pele")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Pus")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            ' BP with "-" on nine consecutive rows, through "Pele hedematosa".
            With sintoma.Items.Add("Atrofia muscular")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Eczema")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Equimose")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Erupções serosas cutâneas")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Hematoma muscular")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Hematomas subcutâneos")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Hemorragia subcutânea")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Parestesias dos músculos e da pele")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Pele hedematosa")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            ' C with "+" for this row and "Comichões".
            With sintoma.Items.Add("Cheiro de queimado na pele")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Comichões")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With

            ' R with "+" on two plain rows, before the two R treatment rows.
            With sintoma.Items.Add("Atrofia da pele")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Consistência óssea diminuída")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            ' One point triple after the separator: B11 at 4, "Tonificar" at 5 and "Influência" at
            ' 6, seven columns.
            With sintoma.Items.Add("Osteoporose")
                .SubItems.Add("R")
                .SubItems.Add("+")
                .SubItems.Add(" ")
                .SubItems.Add("B11")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Influência")
            End With

            ' The same treatment columns as "Osteoporose" above, so the two rows differ only in
            ' their label.
            With sintoma.Items.Add("Ossos moles")
                .SubItems.Add("R")
                .SubItems.Add("+")
                .SubItems.Add(" ")
                .SubItems.Add("B11")
                .SubItems.Add("Tonificar")
                .SubItems.Add("Influência")
            End With

            ' VB with "-", three columns.
            With sintoma.Items.Add("Todas as afecções ligadas aos ossos")
                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With

            ' F with "+". The block ends with "Pústulas", which carries C with "+".
            With sintoma.Items.Add("Urticárias")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Pústulas")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
        End If

        ' The first and the "Amnésia" rows carry two pairs. All other rows carry one.
        If ComboBox6.Text = "Neurológico" Then
            ' Clear before the neurological rows are added.
            sintoma.Items.Clear()


            ' Two pairs, BP and C, both "-", give five columns.
            With sintoma.Items.Add("Perda de memória")
                .SubItems.Add("BP")
                .SubItems.Add("-")

                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' BP with "-" only. The blank line adds nothing, so this row has three columns where
            ' "Perda de memória" has five.
            With sintoma.Items.Add("Perda de memória (branco)")
                .SubItems.Add("BP")
                .SubItems.Add("-")

            End With

            ' F with "+" on six consecutive rows, from "Apoplexia" through "Síncope brutal".
            With sintoma.Items.Add("Apoplexia")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Cair bruscamente de costas")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Hemiplegia")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Perda de consciência")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Perda de sentido brutal")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Síncope brutal")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With


            ' F with "-" at 1 and 2, then C with "-" at 3 and 4.
            With sintoma.Items.Add("Amnésia")
                .SubItems.Add("F")
                .SubItems.Add("-")

                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' F with "-", three columns.
            With sintoma.Items.Add("Falta de coordenação")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            ' C with "+" as a single pair.
            With sintoma.Items.Add("Alucinação")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            ' R with "+". This is the only R row in "Neurológico".
            With sintoma.Items.Add("Distúrbio mental")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            ' PC with "+" here and PC with "-" on the next row.
            With sintoma.Items.Add("Convulsão infantil")
                .SubItems.Add("PC")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Retardamento")
                .SubItems.Add("PC")
                .SubItems.Add("-")
            End With
            ' BP with "-". This is the last row of the block.
            With sintoma.Items.Add("Astenia mental")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
        End If

        ' The two-pair rows are "Paralisia facial" and "Espasmos faciais". The rest carry one
        ' pair.
        If ComboBox6.Text = "Face" Then
            ' Clear before the face rows are added.
            sintoma.Items.Clear()


            ' Two pairs with opposite signs: F carries "+" and E carries "-".
            With sintoma.Items.Add("Paralisia facial")
                .SubItems.Add("F")
                .SubItems.Add("+")

                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            ' F with "+", three columns.
            With sintoma.Items.Add("Rubor")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' P with "+" here and P with "-" on the next row.
            With sintoma.Items.Add("Hiperemia malar vespertina")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Rosto pálido e opaco sem ânimo")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            ' IG then E, both "+", five columns.
            With sintoma.Items.Add("Espasmos faciais")
                .SubItems.Add("IG")
                .SubItems.Add("+")

                .SubItems.Add("E")
                .SubItems.Add("+")
            End With

            ' BP with "-" for this row and the next.
            With sintoma.Items.Add("Rosto amarelo baço como fumaça")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Rosto amarelo e inchado")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            ' E with "-". This is the only E pair at index 1 in "Face".
            With sintoma.Items.Add("Rosto amarelo sem brilho")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            ' BP with "+". This is the last row, and it reverses the BP sign used on the two rows
            ' above.
            With sintoma.Items.Add("Rosto amarelo brilhante, vivo, cor de uma laranja")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
        End If

        ' The largest block. Its rows range from three to seven columns, plus one treatment row at
        ' the end.
        If ComboBox6.Text = "Outros" Then
            'SINTOMAS NÃO-ESPECIFICOS

            sintoma.Items.Clear()

            ' F with "+" on two rows, then F with "-" on the next two.
            With sintoma.Items.Add("Tiques")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Unhas secas e quebradiças")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Opressão no peito com suspiros longos")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Unhas manchadas")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With

            ' IG with "+", three columns.
            With sintoma.Items.Add("Parestesias")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            ' E with "+" on three rows, through "Sensação de calor pelo corpo". "Bocejos" then
            ' switches E to "-".
            With sintoma.Items.Add("Desejo de bebida fresca")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Sede")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Sensação de calor pelo corpo")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With


            With sintoma.Items.Add("Bocejos")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            ' F with "-" on three consecutive rows, through "Unhas moles".
            With sintoma.Items.Add("Apatia")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Falta de imaginação")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Unhas moles")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With

            ' P with "+" on seven consecutive rows, through "Superexcitação".
            With sintoma.Items.Add("Calafrios")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Calor no tórax e língua vermelha")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Calor vespertino")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Distensão torácica")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With


            With sintoma.Items.Add("Emagrecimento")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Levantar a cabeça quando está sentado")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Superexcitação")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With

            ' P then C, both "-", five columns.
            With sintoma.Items.Add("Astenia")
                .SubItems.Add("P")
                .SubItems.Add("-")

                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' P then BP, both "-", five columns.
            With sintoma.Items.Add("Ausência de sede")
                .SubItems.Add("P")
                .SubItems.Add("-")

                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            ' P with "-" as a single pair.
            With sintoma.Items.Add("Aversão ao frio")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With

            ' C with "+", three columns.
            With sintoma.Items.Add("Aversão ao calor")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With

            ' P then PC, both "-". "Levantar a cabeça quando está sentado" above carries P with
            ' "+" alone.
            With sintoma.Items.Add("Baixar a cabeça quando está sentado")
                .SubItems.Add("P")
                .SubItems.Add("-")

                .SubItems.Add("PC")
                .SubItems.Add("-")
            End With

            ' P with "-", three columns.
            With sintoma.Items.Add("Claustrofobia")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With

            ' Three pairs with mixed signs: P and C carry "-", and R carries "+", which gives
            ' seven columns.
            With sintoma.Items.Add("Fadiga")
                .SubItems.Add("P")
                .SubItems.Add("-")

                .SubItems.Add("C")
                .SubItems.Add("-")

                .SubItems.Add("R")
                .SubItems.Add("+")
            End With


            ' P with "-" on three consecutive rows, through "Sensação de frio nas costas".
            With sintoma.Items.Add("Opressão no peito e nos flancos")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Perda do instinto e dos reflexos de defesa")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Sensação de frio nas costas")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With

            ' E then C, both "-", five columns.
            With sintoma.Items.Add("Indisposição")
                .SubItems.Add("E")
                .SubItems.Add("-")

                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Sensação de cansaço")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With


            ' BP with "+". This is the only row in "Outros" where BP carries a plus sign.
            With sintoma.Items.Add("Eructação")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With

            ' BP with "-" then R with "+", five columns.
            With sintoma.Items.Add("Ascite")
                .SubItems.Add("BP")
                .SubItems.Add("-")

                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            ' BP with "-" on a run of single-pair rows, through "Fadigas exageradas".
            With sintoma.Items.Add("Ausência de desejo")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Baixa resistência")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Cabeça pesada")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With


            With sintoma.Items.Add("Cansaço geral")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Corpo pesado")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Dilatação abdominal")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Sensação de peso anal")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Exala suspiros")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Fadigas exageradas")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            ' Three pairs with mixed signs: BP and PC carry "-", and C carries "+".
            With sintoma.Items.Add("Falta de concentração")
                .SubItems.Add("BP")
                .SubItems.Add("-")

                .SubItems.Add("PC")
                .SubItems.Add("-")

                .SubItems.Add("C")
                .SubItems.Add("+")
            End With


            ' BP with "-" resumes after the three-pair row and runs through "Sensação de cabeça
            ' inchada".
            With sintoma.Items.Add("Febre tifóide")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Hemorróidas")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Indolência")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Ingestão de muito gelo")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Lentidão")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Prolapso anal")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Sensação de cabeça inchada")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            ' C with "+" on a run of rows that goes through "Edema gasoso".
            With sintoma.Items.Add("Hipertemia")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Sede e agitação")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Imprecações")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Injuriar")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Não reconhecer seus entes próximos")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Quebrar objetos")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            ' "Excitação mental" with the same C pair also appears under "Emocional". Each block
            ' builds its own row.
            With sintoma.Items.Add("Excitação mental")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Edema gasoso")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With


            ' PC with "+" for this row and "Opressão no peito".
            With sintoma.Items.Add("Calor e vermelhidão facial")
                .SubItems.Add("PC")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Opressão no peito")
                .SubItems.Add("PC")
                .SubItems.Add("+")
            End With

            ' VB with "+" on two rows, then "Adinamia" switches VB to "-".
            With sintoma.Items.Add("Icterícia")
                .SubItems.Add("VB")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Suspiros frequentes")
                .SubItems.Add("VB")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Adinamia")
                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With

            ' R with "-". Most other R rows in this block carry "+".
            With sintoma.Items.Add("Neoplasias")
                .SubItems.Add("R")
                .SubItems.Add("-")
            End With


            ' VB with "-", three columns.
            With sintoma.Items.Add("Timidez e se assusta facilmente")
                .SubItems.Add("VB")
                .SubItems.Add("-")
            End With
            ' C with "-" for "Solilóquios" and "Arritmia".
            With sintoma.Items.Add("Solilóquios")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Arritmia")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With

            ' PC with "-", three columns.
            With sintoma.Items.Add("Vexação")
                .SubItems.Add("PC")
                .SubItems.Add("-")
            End With
            ' R with "+" on a run of single-pair rows, through "Nefrite crônica".
            With sintoma.Items.Add("Envelhecimento precoce")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Movimentos lentos e falta de expressão facial")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Atraso  no desenvolvimento da criança")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Ausência de propósitos")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Fobias")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Gemidos")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            ' "Edema generalizado" and "Edema gasoso" above are different labels with different
            ' codes, R here and C there.
            With sintoma.Items.Add("Edema generalizado")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With sintoma.Items.Add("Edema mole que deixa cacifo")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Cálculos renais")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With


            With sintoma.Items.Add("Nefrite crônica")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With

            ' C with "-", three columns.
            With sintoma.Items.Add("Consciência perturbada")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' PC with "-". This is the only PC row in "Outros" with a minus sign, apart from the
            ' second pairs of multi-pair rows.
            With sintoma.Items.Add("Afecções venosas e arteriais")
                .SubItems.Add("PC")
                .SubItems.Add("-")
            End With
            ' Two pairs, R then F, both "+". The order of the pairs decides which organ lands at
            ' index 1.
            With sintoma.Items.Add("Tontura e vertigem")
                .SubItems.Add("R")
                .SubItems.Add("+")

                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            ' C with "-" on this row and the next.
            With sintoma.Items.Add("Aperto no peito")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            With sintoma.Items.Add("Desmaio")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' R with "+" then C with "-", five columns.
            With sintoma.Items.Add("Esquecimento")
                .SubItems.Add("R")
                .SubItems.Add("+")

                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' C with "-", three columns.
            With sintoma.Items.Add("Murmúrios")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With
            ' C then PC, both "-", five columns.
            With sintoma.Items.Add("Palpitações")
                .SubItems.Add("C")
                .SubItems.Add("-")

                .SubItems.Add("PC")
                .SubItems.Add("-")
            End With
            ' R with "+". The blank line before End With adds no subitem.
            With sintoma.Items.Add("Pânico")
                .SubItems.Add("R")
                .SubItems.Add("+")

            End With
            ' One point triple after the separator gives seven columns. The point is at index 4,
            ' as in the other treatment rows.
            With sintoma.Items.Add("Fibromialgia")
                .SubItems.Add("BP")
                .SubItems.Add("-")
                ' The separator at index 3 keeps VB34 at index 4, the same as in the skin block's
                ' treatment rows.
                .SubItems.Add(" ")
                .SubItems.Add("VB34")
                .SubItems.Add("Tonificar")
                ' The role is the last subitem, at index 6, so this row has seven columns.
                .SubItems.Add("Influência e Ho da VB")

            End With
        End If

        'Sinais Clínicos
        'Transpiração 
        If ComboBox6.Text = "Transpiração" Then
            ' The first two rows list their pairs on consecutive lines with no blank between them.
            ' The columns are the same as in the spaced rows above.
            sintoma.Items.Clear()

            ' Three pairs, E, BP and P, all "-", give seven columns.
            With sintoma.Items.Add("Suor nos pés e mãos")
                .SubItems.Add("E")
                .SubItems.Add("-")
                .SubItems.Add("BP")
                .SubItems.Add("-")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With

            ' Two pairs, E and BP, both "-", give five columns.
            With sintoma.Items.Add("Suor nos pés")
                .SubItems.Add("E")
                .SubItems.Add("-")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With

            ' P with "-" on this row and the next, three columns each.
            With sintoma.Items.Add("Suor nas mãos")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Suor aos pequenos esforços")
                .SubItems.Add("P")
                .SubItems.Add("-")
            End With

            ' C with "-" here and C with "+" on the next row, so only index 2 separates the two
            ' sweating labels by sign.
            With sintoma.Items.Add("Hipertranspiração noturna")
                .SubItems.Add("C")
                .SubItems.Add("-")
            End With

            With sintoma.Items.Add("Transpiração durante o sono")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Transpiração nas palmas das mãos, planta dos pés e toráx")
                .SubItems.Add("+")
                .SubItems.Add("+")
            End With

            With sintoma.Items.Add("Sudorese com óleo na fronte")
                .SubItems.Add("-")
                .SubItems.Add("-")
            End With
        End If
    End Sub

End Class
End Namespace
