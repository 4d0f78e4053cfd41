Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the sintoma list with the rows of the category whose label is in ComboBox6.Text. Each
    ''' row is the symptom text followed by sub-items appended in call order. These are organ-code
    ''' and sign pairs ("+" excess, "-" deficiency), plus, on some rows, point, technique and role
    ''' triplets. Neither sender nor e is read, so the result depends only on ComboBox6.Text.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each category has its own If rather than ElseIf. Text holds one value, so at most one
        ' branch runs. A label that matches no branch leaves the earlier rows in place, because
        ' Clear is called only inside a matching branch.
        If ComboBox6.Text = "Local dos sintomas" Then
            ' Every branch clears before adding. Without this, rows from the previously chosen
            ' category would stay above the new ones.
            sintoma.Items.Clear()
            ' Inside the With block, .Items refers to sintoma.Items. item is declared inside each
            ' branch, so every branch can use the same name.
            With sintoma
                ' Items.Add returns the row it creates, and that row is assigned to item. Each
                ' SubItems.Add then extends only the most recently added row, so each row's
                ' SubItems calls must stay directly after its own Items.Add.
                Dim item As ListViewItem
                ' Rows in this category hold no organ pair. Their columns are two point triplets
                ' instead: SubItems(0) is the text, (1) "PC6", (2) "Tonificar", (3) "Confluência",
                ' (4) "BP4", (5) "Tonificar", (6) "Confluência". Code that reads organ codes from
                ' fixed columns gets point names and techniques for these rows.
                item = .Items.Add("No torax, coração e estômago")
                ' The first triplet fills indexes 1–3 in the order point, technique, role. The
                ' second repeats that order at 4–6, so a reader walks these rows in strides of
                ' three from index 1.
                item.SubItems.Add("PC6")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Confluência")
                item.SubItems.Add("BP4")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Confluência")

                ' This row has the same layout as the row above, with a different pair of points.
                ' In all four rows of this category both triplets use "Tonificar" and
                ' "Confluência", and only the point names at indexes 1 and 4 change from row to
                ' row.
                item = .Items.Add("Pulmão e garganta")
                item.SubItems.Add("P7")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Confluência")
                item.SubItems.Add("R6")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Confluência")

                ' Items.Add appends, so while sintoma does not sort, rows keep their call order.
                ' This row becomes Items(2), after the two rows above at 0 and 1.
                item = .Items.Add("No ângulo interno do olho, nuca, ombro, pescoço e orelha")
                item.SubItems.Add("ID3")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Confluência")
                item.SubItems.Add("B62")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Confluência")

                ' This is the fourth and last row of this category. Each of the four rows has a
                ' SubItems.Count of 7: the text plus two triplets of three.
                item = .Items.Add("No ângulo externo do olho, face, ombro, pescoço e região mastóidea")
                item.SubItems.Add("VB41")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Confluência")
                item.SubItems.Add("TA5")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Confluência")

            End With
        End If
        ' Text is compared with the whole label, so a label that differs from every literal here
        ' in spacing, wording or accents reaches no branch. These literals are the only category
        ' names this method recognises.
        If ComboBox6.Text = "Membros" Then
            ' Items.Clear drops every row together with its sub-items. A longer row from the
            ' previous category, such as one with triplets up to index 9, leaves nothing behind in
            ' this list.
            sintoma.Items.Clear()
            With sintoma
                ' item is declared inside this With block, so its scope ends at End With. The item
                ' of every other branch is a separate variable, even though it has the same name.
                Dim item As ListViewItem
                ' A single-organ row ends at index 2: text at 0, organ code at 1, sign at 2.
                item = .Items.Add("Acesso com rigidez do corpo")
                ' This is the first of ten rows, running to "Tremores", that all carry only F "+".
                ' Only the text tells them apart, so grouping the rows by organ and sign puts all
                ' ten together.
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Agitação espasmódica dos membros")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Atonia")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Balanço descontrolado da cabeça")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Câimbras")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Convulsões")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Epilepsia")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Fraqueza nos joelhos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Opistótonos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Tremores")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' A second organ pair follows the first: BP "-" at indexes 1–2, C "-" at 3–4.
                ' Pairs appear in the order of the Add calls, and each sign belongs to the code
                ' directly before it.
                item = .Items.Add("Membros frios")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' The row has one pair again and ends at index 2. Counting the text as
                ' SubItems(0), its Count is 3, against 5 for "Membros frios" above.
                item = .Items.Add("Reumatismo")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' This starts the rows that use R. All five R rows in this category carry "+":
                ' "Artrose", "Dificuldade para mover os membros", "Corpo e membros frios",
                ' "Atrofia muscular dos pés" and "Pernas fracas e atrofiadas".
                item = .Items.Add("Artrose")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Dificuldade para mover os membros")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' This is the only VB row in this list. It has a single pair and ends at index 2.
                item = .Items.Add("Parte externa da perna quente")
                item.SubItems.Add("VB")
                item.SubItems.Add("+")

                ' IG carries "-" here. Under "Gastrintestinal" and "Outros", several IG rows carry
                ' "+", so a code does not fix its sign across categories.
                item = .Items.Add("Sensação de frio nas extremidades")
                item.SubItems.Add("IG")
                item.SubItems.Add("-")

                ' BP "-" alone, the same pair as "Reumatismo" above.
                item = .Items.Add("Fraqueza e distrofia dos membros")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Corpo e membros frios")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' Three rows with close wording follow: palms and soles, palms only, and palms and
                ' chest. The first carries P "+" and the other two carry C "+", so the organ code
                ' comes from each exact label and not from a shared phrase.
                item = .Items.Add("Calor nas palmas das mãos e solas dos pés")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Calor nas palmas das mãos")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Calor nas palmas das mãos e tórax")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Atrofia muscular dos pés")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' This is the only TA row in this category, with a "-" sign.
                item = .Items.Add("Mãos frias e entorpecidas")
                item.SubItems.Add("TA")
                item.SubItems.Add("-")

                ' This is the only F row here with "-". The ten F rows at the top of this branch
                ' all carry "+".
                item = .Items.Add("Fraqueza nas costas e nas pernas")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                item = .Items.Add("Pernas fracas e atrofiadas")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
            End With

        End If
        ' Rows in this category consist only of pairs, so each row's SubItems.Count is 3, 5 or 7,
        ' depending on whether it has one, two or three organ pairs.
        If ComboBox6.Text = "Emocional" Then
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' Rows in this category have one to three organ pairs and no point triplets. This
                ' first row fills indexes 1–4 with F "+" and P "+".
                item = .Items.Add("Agressividade, irascibilidade")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' This row keeps the F "+" of the row above at indexes 1–2 but drops its P pair,
                ' so its Count is 3 instead of 5.
                item = .Items.Add("Emotividade")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' This row and the next both use C, with opposite signs. Anything that compares
                ' rows by code alone treats them as the same organ finding.
                item = .Items.Add("Agitação ansiosa")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Falta de alegria")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' F "+" appears again at indexes 1–2, now joined by ID "+" instead of the P "+" in
                ' the first row. The first pair matches while the second differs.
                item = .Items.Add("Irritabilidade, irritação mental")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("ID")
                item.SubItems.Add("+")

                ' The same text also appears under "Membros", there too with F "+". Symptom text
                ' is not unique across categories, so a row's meaning depends on which category
                ' was loaded.
                item = .Items.Add("Balanço descontrolado da cabeça")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' Three pairs fill indexes 1–6: F, P and BP, all "-".
                item = .Items.Add("Depressão")
                item.SubItems.Add("F")
                item.SubItems.Add("-")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' Three rows in a row carry only F "-", the sign opposite to the F "+" rows above.
                ' Index 1 holds the same code, and only index 2 separates the groups.
                item = .Items.Add("Dificuldade para se expressar")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                item = .Items.Add("Frustração")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                item = .Items.Add("Medo")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                ' "Obsessão pelo futuro" carries P "+", while "Obsessão" further down carries BP
                ' "-" and ID "-". The longer label does not inherit the organ data of the shorter
                ' one.
                item = .Items.Add("Obsessão pelo futuro")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' The two pairs have different signs: P "+" at 1–2 and E "-" at 3–4.
                item = .Items.Add("Pessimismo")
                item.SubItems.Add("P")
                item.SubItems.Add("+")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                ' Two P "-" rows follow the P "+" rows above. Only the sign at index 2 differs
                ' between the groups.
                item = .Items.Add("Desinteresse")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Mágoa")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' Three "+" pairs: E at 1–2, PC at 3–4, C at 5–6.
                item = .Items.Add("Ansiedade")
                item.SubItems.Add("E")
                item.SubItems.Add("+")
                item.SubItems.Add("PC")
                item.SubItems.Add("+")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' The two pairs carry opposite signs: E "+" and C "-". The sign applies only to
                ' the organ code before it, never to the whole row.
                item = .Items.Add("Inquietação")
                item.SubItems.Add("E")
                item.SubItems.Add("+")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' Three rows in a row carry BP "+". "Obsessão" after them switches BP to "-" and
                ' adds ID "-".
                item = .Items.Add("Fixação no passado")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                item = .Items.Add("Idéias fixas e sem realizações")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                item = .Items.Add("Hiper-reflexão")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                ' BP and ID are both "-", filling indexes 1–4, so the Count is 5.
                item = .Items.Add("Obsessão")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("ID")
                item.SubItems.Add("-")

                item = .Items.Add("Rigidez mental")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                ' "Saudade", "Mente deprimida" and "Pensamento excessivo" all carry the single
                ' pair BP "-".
                item = .Items.Add("Saudade")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' Mixed three-pair row: R "+", C "+", then BP "-" at indexes 5–6.
                item = .Items.Add("Angústia")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
                item.SubItems.Add("C")
                item.SubItems.Add("+")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Mente deprimida")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Pensamento excessivo")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' From here through "Riso/choro sem motivo", eight rows start with C "+" at
                ' indexes 1–2. "Riso exagerado" is the only one of them with a second pair.
                item = .Items.Add("Alegria excessiva")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Confusão mental")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Excitação mental")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Histeria")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Insanidade violenta")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Reflexões excessivas")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' The PC "+" pair after C "+" gives this row a Count of 5, against 3 for the C
                ' rows around it.
                item = .Items.Add("Riso exagerado")
                item.SubItems.Add("C")
                item.SubItems.Add("+")
                item.SubItems.Add("PC")
                item.SubItems.Add("+")

                item = .Items.Add("Riso/choro sem motivo")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' "Choros" and "Timidez" switch C to "-". Compared with the eight C "+" rows
                ' above, the sign at index 2 is the only difference in their organ data.
                item = .Items.Add("Choros")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Timidez")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' This is the only row in this category whose first pair is ID. Elsewhere here, ID
                ' appears only as a second pair.
                item = .Items.Add("Inquietude")
                item.SubItems.Add("ID")
                item.SubItems.Add("+")

                ' The code here is the single letter "B". Codes must be matched as whole strings,
                ' because "B" is the first letter of "BP" and the last of "VB"; a prefix or
                ' contains test would mix these rows up.
                item = .Items.Add("Comportamento maníaco")
                item.SubItems.Add("B")
                item.SubItems.Add("+")

                ' Two R "-" rows come first, then "Apreensão" with R "+". R carries both signs
                ' within this one category.
                item = .Items.Add("Autoritarismo")
                item.SubItems.Add("R")
                item.SubItems.Add("-")

                item = .Items.Add("Temeridade")
                item.SubItems.Add("R")
                item.SubItems.Add("-")

                item = .Items.Add("Apreensão")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' Both VB rows in this category carry "-". "Fobia" here differs by one letter from
                ' "Fobias" under "Outros", which carries R "+".
                item = .Items.Add("Fobia")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                item = .Items.Add("Pensamento excessivo e não toma decisão")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                ' "Complexo de inferioridade", "Indecisão" and, after the P row, "Fraqueza de
                ' caráter" all carry the single pair R "+".
                item = .Items.Add("Complexo de inferioridade")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Indecisão")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' P "+" with one pair, the same as "Obsessão pelo futuro" above.
                item = .Items.Add("Intensos lamentos")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' This is the last row of this category. Every If after this one tests a label
                ' that differs from Text, so once this branch has run nothing else changes
                ' sintoma.
                item = .Items.Add("Fraqueza de caráter")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
            End With

        End If
        ' Gynecological rows are pairs only, with no point triplets.
        If ComboBox6.Text = "Ginecológicas" Then
            ' Clearing here replaces the shown list with the 22 rows added below.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                item = .Items.Add("Corrimento avermelhado ininterrupto")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Corrimento esverdeado")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' This is one of only two rows in this category with more than one pair; the other
                ' is "Infertilidade". Both pairs here carry "+", so the Count is 5.
                item = .Items.Add("Corrimento amarelado com odor fétido")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                ' BP "+" here, while "Corrimento esbranquiçado e abundante" two rows below carries
                ' BP "-". The labels differ only by the added words, but the sign flips.
                item = .Items.Add("Corrimento esbranquiçado")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                item = .Items.Add("Corrimento espesso ou espesso com cheiro de couro")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                item = .Items.Add("Corrimento esbranquiçado e abundante")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Menstruação abundante")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' Four rows, through "Regras irregulares", carry only R "+".
                item = .Items.Add("Corrimento escuros e abundantes")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Leucorréia clara e aquosa")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Leucorréia esbranquiçada")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Regras irregulares")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' Six rows, through "Prolapso uterino", carry only BP "-".
                item = .Items.Add("Leucorréia aquosa abundante")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Leucorréia branca e fluida como ranho")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Leucorréia clara liquida e abundante")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Diminuição do fluxo menstrual")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Hemorragia uterina")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Prolapso uterino")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' This row has the same text and the same C "-" pair as the row under "Urológico
                ' ou genital masculino", unlike "Infertilidade" below.
                item = .Items.Add("Diminuição da atividade sexual")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' Here "Infertilidade" carries C "-", E "-" and R "+". The row with the same text
                ' under "Urológico ou genital masculino" carries only C "-", so the same label
                ' gives different organ signs depending on the category.
                item = .Items.Add("Infertilidade")
                item.SubItems.Add("C")
                item.SubItems.Add("-")
                item.SubItems.Add("E")
                item.SubItems.Add("-")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' R "+", the same as the row with this text in the male category.
                item = .Items.Add("Diminuição da libido")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' This row and the last one carry the same R "+" pair as the libido row above, so
                ' the list ends with three R "+" rows.
                item = .Items.Add("Aborto antes de 3 meses")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Riscos de aborto")
                item.SubItems.Add("R")
                item.SubItems.Add("+")


            End With

        End If
        ' This category has 25 rows, and F is the first code in most of them.
        If ComboBox6.Text = "Olhos" Then
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' The first twelve rows, through "Piscar de olhos", all carry only F "+".
                item = .Items.Add("Coceiras nos olhos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Conjuntivite")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' "Olhos lacrimejantes", "Lacrimejamento" and "Olhos com lacrimejamento" further
                ' down are separate labels that carry the same F "+" pair.
                item = .Items.Add("Olhos lacrimejantes")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Glaucoma")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Lacrimejamento")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Ofuscações da vista")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Olhos avermelhados")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Olhos desviados e revulsos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Olhos e boca entortados")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Olhos secos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Olhos voltados para cima")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Piscar de olhos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' F "+" is joined here by VB "-". "Perturbação da visão" below pairs the same two
                ' codes but gives F the opposite sign.
                item = .Items.Add("Visão embaçada")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                item = .Items.Add("Visão limitada")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' This is the first row whose F pair carries "-", after fourteen rows that start
                ' with F "+".
                item = .Items.Add("Estrabismo")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                ' This is the only BP row in this category.
                item = .Items.Add("Cera nos olhos")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Perturbação da visão")
                item.SubItems.Add("F")
                item.SubItems.Add("-")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                ' Two C "+" rows sit among the F rows. Rows are not grouped by organ, so readers
                ' cannot assume that rows with one code are next to each other.
                item = .Items.Add("Dores oculares lancinantes, associadas a cefaléias e vertigens")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Dor aguda com hiperemia de conjuntiva e cefaléia")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' This row and the next differ only by the words "e com lacrimejamento", and both
                ' carry the same F "+" pair.
                item = .Items.Add("Olhos vermelhos, doloridos com fotofobia")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Olhos vermelhos, doloridos com fotofobia e com lacrimejamento")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Olhos com lacrimejamento")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' F "+" and R "+", so the Count is 5.
                item = .Items.Add("Perda de visão embaçados com olhos secos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' R "+" alone. R appears only in this row and the row above within this category.
                item = .Items.Add("Sensação de pressão nos olhos")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Hemeralopia - cegueira noturna")
                item.SubItems.Add("F")
                item.SubItems.Add("+")


            End With

        End If
        ' Respiratory rows are pairs only, except the last one, "Enfizema", which adds a spacer
        ' and point triplets.
        If ComboBox6.Text = "Respiratório" Then
            ' Most rows here start with P. Only "Respiração curta" and "Fôlego curto que piora com
            ' o movimento" start with C.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' The first nine rows, through "Rouquidão", carry only P "+".
                item = .Items.Add("Coriza purulenta")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Dilatação dos brônquios")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Coqueluche")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Infecções brônquicas e pulmonares")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Tosse com chiado")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Pneumonia")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Polipnéia ruidosa")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Respiração desigual")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Rouquidão")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' P "+" followed by R "+". This is the only R pair in this category.
                item = .Items.Add("Tosse asmatiforme")
                item.SubItems.Add("P")
                item.SubItems.Add("+")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Tosse com catarro abundante amarelo grosso")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Tosse com catarro escasso e viscoso")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' This text also appears earlier in this category. Row text is not unique even
                ' within one list, so rows here are told apart by position, not by label.
                item = .Items.Add("Tosse com chiado")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Tosse com escarro hemoptóico")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Tosse com som forte")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Tosse que não alivia")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Traqueíte aguda")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Traqueobronquite")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' From here the P sign turns to "-" for every row through "Respiração difícil".
                ' The C pair on the second "Dispnéia após um esforço" row is also "-".
                item = .Items.Add("Chiado seco")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Dificuldades respiratórias")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Dispnéia após um esforço")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' Same text as the row above. This one adds a C "-" pair at indexes 3–4.
                item = .Items.Add("Dispnéia após um esforço")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Espirro")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                ' No blank line separates this row from "Espirro", but reassigning item still
                ' starts a new row. The two SubItems calls after this line extend this row, not
                ' "Espirro".
                item = .Items.Add("Expectoração esbranquiçada")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Expectoração líquida e abundante")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Falta de ar")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Resfriado")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Respiração difícil")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' P returns to "+" for six rows, through "Presença de sangue nos escarros".
                item = .Items.Add("Escarro escasso e pegajoso")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Escarros viscosos difíceis de expectorar")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Expectoração de sangue purulento")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Expectoração escassa e espessa, expectoração purulenta ou de odor fétido")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Hemoptise")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Presença de sangue nos escarros")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' "Bronquite" carries P "-" and "Catarro abundante" right after it carries P "+".
                ' Neighbouring rows can have opposite signs.
                item = .Items.Add("Bronquite")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Catarro abundante")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' C "-" with no P pair. "Fôlego curto que piora com o movimento" below carries the
                ' same single pair.
                item = .Items.Add("Respiração curta")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Fôlego curto que piora com o movimento")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' This is the last plain pair row before the mixed-layout row. It ends at index 2,
                ' so its Count is 3, against 10 for the row below.
                item = .Items.Add("Mucosidades amarelas e espessas")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' This row mixes both layouts: the P "-" pair at indexes 1 and 2, a one-space
                ' spacer at 3, then two point triplets at 4–6 ("B13", "Tonificar", "Shu do P") and
                ' 7–9 ("P1", "Sedar", "Mo do P"). Dropping the spacer shifts every later value one
                ' column left, so B13 would land at index 3 beside the sign.
                item = .Items.Add("Enfizema")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                ' The spacer keeps the first point name at index 4. Sub-items beyond the number of
                ' columns on sintoma are still stored on the row but are not shown in Details
                ' view, so rows up to index 9 need that many columns to be visible.
                item.SubItems.Add(" ")
                item.SubItems.Add("B13")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Shu do P")
                ' The second triplet uses "Sedar" where the first uses "Tonificar", so a reader
                ' must take the technique from each triplet's own index, 5 or 8.
                item.SubItems.Add("P1")
                item.SubItems.Add("Sedar")
                item.SubItems.Add("Mo do P")
            End With

        End If
        ' Gastrointestinal rows are pairs only, with one to three organs per row.
        If ComboBox6.Text = "Gastrintestinal" Then
            ' Clearing here replaces the list with this category's rows. Several labels in this
            ' category appear more than once or share words with other rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' The first five rows start with F "+". "Náuseas e vômitos" adds BP "-" at indexes
                ' 3–4.
                item = .Items.Add("Dispepsia")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Regurgitação azeda")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' This label is added twice to this list: here with F "+" and again further down
                ' with E "+". Looking a row up by its text finds two rows with different organ
                ' data, so only position tells them apart.
                item = .Items.Add("Vômitos amarelos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Vômitos de sangue vermelho")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Náuseas e vômitos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Apetite excessivo")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' IG "+" comes before E "+" here, and both pairs are "+".
                item = .Items.Add("Fome frequente")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Pirose")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' "Náuseas" carries E "+", while "Náuseas e vômitos" above carries F "+" and BP
                ' "-". The labels share a word but no organ pair.
                item = .Items.Add("Náuseas")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Regurgitação ácida e sensação de fome")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' Seven rows, from "Vômitos" through "Vômitos sujos, turvos, ácidos e
                ' malcheirosos", carry only E "+".
                item = .Items.Add("Vômitos")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Vômitos amarelos")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Vômitos com fluidos espessos")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Vômitos de alimentos indigestos")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Vômitos de líquidos azedos")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Vômitos logo após o comer")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Vômitos sujos, turvos, ácidos e malcheirosos")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' E turns to "-" here. This row and the three after it all carry E "-", and
                ' "Regurgitação de líquidos claros" adds R "+".
                item = .Items.Add("Plenitude epigástrica")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                item = .Items.Add("Regurgitação de líquidos claros")
                item.SubItems.Add("E")
                item.SubItems.Add("-")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Vômitos com alimento sem cheiro ou acidez")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                item = .Items.Add("Vômitos na gravidez")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                ' Three "-" pairs, BP, E and ID, fill indexes 1–6, so the Count is 7.
                item = .Items.Add("Falta de apetite")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("E")
                item.SubItems.Add("-")
                item.SubItems.Add("ID")
                item.SubItems.Add("-")

                ' E "-" then BP "-": the first two codes of the row above, in the opposite order.
                item = .Items.Add("Indigestão")
                item.SubItems.Add("E")
                item.SubItems.Add("-")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' BP "-" is followed by F "+", so the signs differ between the two organs of this
                ' row.
                item = .Items.Add("Nojo pelo alimento")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Enterorragia")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Sensação de bola no estômago")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Ptose gástrica")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' VB here and TA on "Distensão abdominal" each appear in only one row of this
                ' category.
                item = .Items.Add("Tontura e vômito")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                item = .Items.Add("Distensão abdominal")
                item.SubItems.Add("TA")
                item.SubItems.Add("+")

                ' F "+" then BP "-", the same pairs in the same order as "Náuseas e vômitos" near
                ' the top.
                item = .Items.Add("Fezes primeiro secas, em seguida liquidas")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Evacuação liquida e pastosa com desconforto")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                ' Three pairs fill indexes 1–6: IG "+" at the front, then BP "-" and ID "-".
                item = .Items.Add("Borborigmo")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("ID")
                item.SubItems.Add("-")

                ' Six rows from here through "Pus e sangue misturados nas fezes" start with IG
                ' "+". Only "Evacuações fétidas" adds a second pair.
                item = .Items.Add("Constipação com fezes secas")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                item = .Items.Add("Diarréia amarela em papa")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                item = .Items.Add("Disenteria com pus e sangue")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                item = .Items.Add("Evacuações fétidas")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                item = .Items.Add("Obstipação com dificuldade de evacuar")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                item = .Items.Add("Pus e sangue misturados nas fezes")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                ' E "+" then IG "-". Under "Constipação" below the same two codes appear with the
                ' signs swapped and IG first.
                item = .Items.Add("Defecação difícil")
                item.SubItems.Add("E")
                item.SubItems.Add("+")
                item.SubItems.Add("IG")
                item.SubItems.Add("-")

                ' "Diarréia" carries IG "-" and E "-". "Diarréia com muco" right after it keeps
                ' only the IG "-" pair.
                item = .Items.Add("Diarréia")
                item.SubItems.Add("IG")
                item.SubItems.Add("-")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                item = .Items.Add("Diarréia com muco")
                item.SubItems.Add("IG")
                item.SubItems.Add("-")

                item = .Items.Add("Aumento do peristaltismo")
                item.SubItems.Add("IG")
                item.SubItems.Add("-")

                ' Mixed signs across organs: IG "-" and E "+".
                item = .Items.Add("Constipação")
                item.SubItems.Add("IG")
                item.SubItems.Add("-")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' This row and "Obstipação" below carry the same two "+" pairs, IG and E, but list
                ' them in opposite order. A reader that needs one organ's sign must search the
                ' codes, not read a fixed index.
                item = .Items.Add("Evacuações secas e duras")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Obstipação")
                item.SubItems.Add("E")
                item.SubItems.Add("+")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                ' Ten rows from here through "Vontade repetida de evacuar" carry only BP "-".
                item = .Items.Add("Evacuações pastosas")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Borborigmo com diarréia")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Diarréia crônica")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Diarréia liquida")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Diarréia pastosa")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Disenteria crônica")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Evacuações liquidas")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Evacuações sangrentas")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Fezes moles e chegando a ser liquidas")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Vontade repetida de evacuar")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' The last row of this category, with E "+". Its label shares the word "muco" with
                ' "Diarréia com muco" above, which carries IG "-".
                item = .Items.Add("Muco nas fezes")
                item.SubItems.Add("E")
                item.SubItems.Add("+")
            End With

        End If
        ' Urine rows are pairs only. The first row fills indexes 1–6 with ID, IG and E, all "+".
        If ComboBox6.Text = "Urina" Then
            ' Clearing here replaces the list with this category's 17 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                item = .Items.Add("Urina vermelha")
                item.SubItems.Add("ID")
                item.SubItems.Add("+")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' E "+" and IG "+": the same codes and signs as the last two pairs of "Urina
                ' vermelha", in reverse order and without ID.
                item = .Items.Add("Urina amarela")
                item.SubItems.Add("E")
                item.SubItems.Add("+")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                ' R is "+" while ID and BP are "-". Each sign follows the organ code it applies
                ' to.
                item = .Items.Add("Olígúria")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
                item.SubItems.Add("ID")
                item.SubItems.Add("-")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' ID "-" then R "+": two of the codes of "Olígúria" above, in swapped order and
                ' without BP.
                item = .Items.Add("Poliúria")
                item.SubItems.Add("ID")
                item.SubItems.Add("-")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' This row and the next carry only ID "-".
                item = .Items.Add("Urina diminuída com coloração acentuada")
                item.SubItems.Add("ID")
                item.SubItems.Add("-")

                item = .Items.Add("Polaciúria")
                item.SubItems.Add("ID")
                item.SubItems.Add("-")

                ' Three rows carry the single-letter code "B", all with "+". These rows match only
                ' when the code is compared as a whole string.
                item = .Items.Add("Micções difíceis")
                item.SubItems.Add("B")
                item.SubItems.Add("+")

                item = .Items.Add("Urina com areia")
                item.SubItems.Add("B")
                item.SubItems.Add("+")

                item = .Items.Add("Calculose urinária")
                item.SubItems.Add("B")
                item.SubItems.Add("+")

                ' Four rows, through "Urina clara após gotejamento pós-miccionaL", carry only R
                ' "+".
                item = .Items.Add("Gotas incessantes escorrendo após micção")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Micção difícil ou incontinência")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Micções repetidas")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Urina clara após gotejamento pós-miccionaL")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' TA "+" appears in this one row of this category.
                item = .Items.Add("Disúria")
                item.SubItems.Add("TA")
                item.SubItems.Add("+")

                item = .Items.Add("Hematúria")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' "Enurese em crianças" carries C "-", while "Enurese" below carries R "+". The
                ' longer label does not share the shorter one's organ.
                item = .Items.Add("Enurese em crianças")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Enurese")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
            End With

        End If
        ' Sleep rows are pairs only. The second row carries three "+" pairs, F, BP and C.
        If ComboBox6.Text = "Sono" Then
            ' Clearing here replaces the list with this category's 8 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                item = .Items.Add("Sonambulismo")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Perda do sono ou acorda facilmente")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' C "+" alone. C also appears as the third pair of the row above.
                item = .Items.Add("Adormecimento inconsciente")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' PC "+" appears in this one row of this category.
                item = .Items.Add("Sonolência excessiva")
                item.SubItems.Add("PC")
                item.SubItems.Add("+")

                item = .Items.Add("Insônia e tendência ao sonho")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                ' E "-" here, while "Mastigar durante o sono" at the end carries E "+".
                item = .Items.Add("Sonolência após refeições")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                ' BP "-" here. "Salivação fina (sono)" under "Boca, garganta e lábios" carries R
                ' "+", so the two saliva rows belong to different organs.
                item = .Items.Add("Salivação grossa durante o sono")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Mastigar durante o sono")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

            End With
        End If
        ' Mouth, throat and lip rows are pairs only, with at most two pairs per row.
        If ComboBox6.Text = "Boca, garganta e lábios" Then
            ' Clearing here replaces the list with this category's 13 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' This row and the next carry the same F "+" and P "+" pairs in the same order.
                ' "Epistaxe" under "Nariz" repeats them too.
                item = .Items.Add("Hematêmase")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Secura na garganta")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' F "+" again first, but the second pair is C "+" rather than P "+".
                item = .Items.Add("Boca e garganta secas")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Irritação na garganta")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' IG "+" then E "+", the same pairs as "Espasmos faciais" under "Face".
                item = .Items.Add("Inchaço do pescoço e da garganta")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' E "-" alone. It is the only row here whose first code is E.
                item = .Items.Add("Abundância de saliva clara na boca")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                ' Three rows, through "Sensação de gordura ou de boca açucarada", carry only BP
                ' "-".
                item = .Items.Add("Boca pastosa")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Lábios amarelos e ressecados")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Sensação de gordura ou de boca açucarada")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' This row and "Lábios violáceos" carry only C "+".
                item = .Items.Add("Aftas")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Lábios violáceos")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' The last two rows carry only R "+".
                item = .Items.Add("Gosto amargo na boca matinal após insônia")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Salivação fina (sono)")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

            End With
        End If
        ' Speech rows are pairs only.
        If ComboBox6.Text = "Fala" Then
            ' Clearing here replaces the list with this category's 10 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                item = .Items.Add("Gritos excessivos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' F "+" and P "-": the only row here with two pairs, and its two signs differ.
                item = .Items.Add("Dificuldade de falar")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' This row and the next carry P "-". "Afonia" further down carries P "+".
                item = .Items.Add("Preguiça para falar")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Sem vontade de falar")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' Three C "+" rows, then "Resmungos" with C "-".
                item = .Items.Add("Delírio verbal")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Gritos")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Gagueira")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Resmungos")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Afonia")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' E "-" appears in this one row of this category.
                item = .Items.Add("Lentidão no falar")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

            End With
        End If
        ' Both rows in this category use the spacer layout: F "-" at 1–2, the spacer at 3, the B18
        ' triplet at 4–6 and the F14 triplet at 7–9.
        If ComboBox6.Text = "Hepático" Then
            ' Clearing here leaves only the two spacer-layout rows below.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' Counting the text as SubItems(0), this row holds ten sub-items, indexes 0 to 9.
                ' That is the widest row any branch of this method builds.
                item = .Items.Add("Cirrose")
                item.SubItems.Add("F")
                item.SubItems.Add("-")
                item.SubItems.Add(" ")
                item.SubItems.Add("B18")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Shu do F")
                item.SubItems.Add("F14")
                item.SubItems.Add("Sedar")
                item.SubItems.Add("Mo do F")

                ' The points, techniques and roles are the same as in "Cirrose" column for column;
                ' only the text differs.
                item = .Items.Add("Hepatite")
                item.SubItems.Add("F")
                item.SubItems.Add("-")
                item.SubItems.Add(" ")
                item.SubItems.Add("B18")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Shu do F")
                item.SubItems.Add("F14")
                item.SubItems.Add("Sedar")
                item.SubItems.Add("Mo do F")

            End With
        End If
        ' The first two rows use the spacer layout with the same B18 and F14 triplets. "Diabetes"
        ' is a plain pair row that ends at index 2.
        If ComboBox6.Text = "Hormonal" Then
            ' Clearing here replaces the list with three rows of two different widths, Count 10
            ' for the first two and 3 for the last.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' The "+" row and the "-" row below carry the same points and techniques. In this
                ' category the triplets do not change with the sign.
                item = .Items.Add("Hipertiroidismo")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add(" ")
                item.SubItems.Add("B18")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Shu do F")
                item.SubItems.Add("F14")
                item.SubItems.Add("Sedar")
                item.SubItems.Add("Mo do F")

                item = .Items.Add("Hipotiroidismo")
                item.SubItems.Add("F")
                item.SubItems.Add("-")
                item.SubItems.Add(" ")
                item.SubItems.Add("B18")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Shu do F")
                item.SubItems.Add("F14")
                item.SubItems.Add("Sedar")
                item.SubItems.Add("Mo do F")

                ' This row ends at index 2, so its Count is 3. Code that reads index 4 on every
                ' row must check SubItems.Count first, because the indexer throws
                ' ArgumentOutOfRangeException when asked for SubItems(4) on this row.
                item = .Items.Add("Diabetes")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

            End With
        End If
        ' Nose rows are pairs only.
        If ComboBox6.Text = "Nariz" Then
            ' Clearing here replaces the list with this category's 5 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' F "+" and P "+", the same pairs as "Hematêmase" and "Secura na garganta" under
                ' "Boca, garganta e lábios".
                item = .Items.Add("Epistaxe")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' P "+" alone. The three rows below keep P but carry "-".
                item = .Items.Add("Nariz e boca secos")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Nariz tapado")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Rinorréia")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Anosmia")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

            End With
        End If
        ' Male urological and genital rows are pairs only. Two labels here, "Diminuição da
        ' atividade sexual" and "Infertilidade", also appear under "Ginecológicas".
        If ComboBox6.Text = "Urológico ou genital masculino" Then
            ' Clearing here replaces the list with this category's 13 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' F "+" here, while "Contração do escroto que se agrava com o frio" two rows below
                ' carries F "-". The longer label flips the sign.
                item = .Items.Add("Contração do escroto")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Eczema úmido na região escrotal")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Contração do escroto que se agrava com o frio")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                item = .Items.Add("Diminuição da atividade sexual")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Infertilidade")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' R "-" here and on "Problemas da próstata". The other R rows in this category
                ' carry "+".
                item = .Items.Add("Espermatorréia")
                item.SubItems.Add("R")
                item.SubItems.Add("-")

                item = .Items.Add("Diminuição da libido")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Problemas da próstata")
                item.SubItems.Add("R")
                item.SubItems.Add("-")

                item = .Items.Add("Escassez semem (homem)")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Impotência sexual")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' This row and the next carry F "+", the same pair as the first two rows of this
                ' category.
                item = .Items.Add("Dor testicular e calor")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Dor nos órgãos genitais")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Edema escrotal")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

            End With
        End If
        ' Cardiovascular rows are pairs only, except the last row, which uses the spacer layout.
        If ComboBox6.Text = "Cardiovascular" Then
            ' Clearing here replaces the list with this category's 8 rows. The last of them is 10
            ' sub-items wide.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' Three "+" pairs: F, R and C at indexes 1–6.
                item = .Items.Add("Hipertensão arterial")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' BP "-" appears in this one row of this category.
                item = .Items.Add("Palpitações cardíacas com insônia")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Dor no coração (pré-cordial)")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' C "-" and R "-". R also appears in "Hipertensão arterial" above, there with "+".
                item = .Items.Add("Hipotensão arterial")
                item.SubItems.Add("C")
                item.SubItems.Add("-")
                item.SubItems.Add("R")
                item.SubItems.Add("-")

                ' This row and "Taquicardia" carry only C "-". "Dor no coração (pré-cordial)"
                ' above carries C "+".
                item = .Items.Add("Insuficiência cardíaca")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Taquicardia")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' F "-" alone. F carries "+" as the first pair of "Hipertensão arterial".
                item = .Items.Add("Cardiopatia")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                ' Spacer layout with C "-" at 1–2. Both points here are "Tonificar", and the
                ' second role is just "Mo", with no organ after it.
                item = .Items.Add("Chagas no coração")
                item.SubItems.Add("C")
                item.SubItems.Add("-")
                item.SubItems.Add(" ")
                item.SubItems.Add("B15")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Shu do C")
                ' VC14 sits at index 7, with "Tonificar" at 8. The Hepático rows put "Sedar"
                ' there, so the technique cannot be inferred from the position of a triplet.
                item.SubItems.Add("VC14")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Mo")

            End With
        End If
        ' Most rows in this category are plain pairs. "Tendões fracos", "Tendinite", "Osteoporose"
        ' and "Ossos moles" also carry a point triplet after the pair and the spacer.
        If ComboBox6.Text = "Pele, músculos, nervos e ossos" Then
            ' Clearing here replaces the list with this category's rows. Their widths differ:
            ' Count 3 or 5 for pair rows and 7 for the four rows with one triplet.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                item = .Items.Add("Comichões na pele sem localização exata")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Doenças eruptivas infantis")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Espasmos")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' This row's Count is 7: a pair, the spacer at index 3 and one triplet at 4–6. As
                ' in the two-triplet rows, the spacer keeps the point name at index 4.
                item = .Items.Add("Tendões fracos")
                item.SubItems.Add("F")
                item.SubItems.Add("-")
                item.SubItems.Add(" ")
                item.SubItems.Add("VB34")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Influência e Ho da VB")

                ' Pair, spacer, then a single VB34 triplet. The row ends at index 6, with no
                ' second point.
                item = .Items.Add("Tendinite")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add(" ")
                item.SubItems.Add("VB34")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Influência e Ho da VB")

                ' P "+" alone, while "Acne" below has P "-" followed by IG "+".
                item = .Items.Add("Pele gretada")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Acne")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                ' This row and "Pus" carry only BP "+".
                item = .Items.Add("Prurido na pele")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                item = .Items.Add("Pus")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                ' Nine rows from here through "Pele hedematosa" carry only BP "-".
                item = .Items.Add("Atrofia muscular")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Eczema")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Equimose")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Erupções serosas cutâneas")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Hematoma muscular")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Hematomas subcutâneos")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Hemorragia subcutânea")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Parestesias dos músculos e da pele")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Pele hedematosa")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' This row and "Comichões" carry only C "+". "Comichões na pele sem localização
                ' exata" at the top carries F "+".
                item = .Items.Add("Cheiro de queimado na pele")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Comichões")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' This row and "Consistência óssea diminuída" carry R "+" with no triplet, unlike
                ' "Osteoporose" and "Ossos moles" after them.
                item = .Items.Add("Atrofia da pele")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Consistência óssea diminuída")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' Only one triplet follows the spacer, so the row stops at index 6. "Ossos moles"
                ' below repeats the same R "+" pair and B11 triplet.
                item = .Items.Add("Osteoporose")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
                item.SubItems.Add(" ")
                item.SubItems.Add("B11")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Influência")

                item = .Items.Add("Ossos moles")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
                item.SubItems.Add(" ")
                item.SubItems.Add("B11")
                item.SubItems.Add("Tonificar")
                item.SubItems.Add("Influência")

                ' VB "-" alone. VB also appears in the triplet role text "Influência e Ho da VB",
                ' but that text sits at index 6, not in a code column.
                item = .Items.Add("Todas as afecções ligadas aos ossos")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                ' The last two rows are plain pairs, F "+" and C "+", each with a Count of 3.
                item = .Items.Add("Urticárias")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Pústulas")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

            End With
        End If
        ' Neurological rows are pairs only. The first row has BP "-" and C "-".
        If ComboBox6.Text = "Neurológico" Then
            ' Clearing here replaces the list with this category's 15 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                item = .Items.Add("Perda de memória")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' BP "-" alone, the first pair of "Perda de memória" above without its C "-".
                item = .Items.Add("Perda de memória (branco)")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' Six rows, through "Síncope brutal", carry only F "+".
                item = .Items.Add("Apoplexia")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Cair bruscamente de costas")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Hemiplegia")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Perda de consciência")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Perda de sentido brutal")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Síncope brutal")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' F "-" and C "-". The second pair matches the C "-" of "Perda de memória", but
                ' the first code differs.
                item = .Items.Add("Amnésia")
                item.SubItems.Add("F")
                item.SubItems.Add("-")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Falta de coordenação")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                ' C "+" appears in this one row of this category, while C carries "-" in the
                ' two-pair rows above.
                item = .Items.Add("Alucinação")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Distúrbio mental")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' PC "+" here and PC "-" on "Retardamento" below. The code is the same and the
                ' sign differs.
                item = .Items.Add("Convulsão infantil")
                item.SubItems.Add("PC")
                item.SubItems.Add("+")

                item = .Items.Add("Retardamento")
                item.SubItems.Add("PC")
                item.SubItems.Add("-")

                ' BP "-" alone. "Astenia" under "Outros" carries P "-" and C "-" instead.
                item = .Items.Add("Astenia mental")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

            End With
        End If
        ' Face rows are pairs only. Signs can differ between the two organs of one row, as in the
        ' first row, F "+" and E "-".
        If ComboBox6.Text = "Face" Then
            ' Clearing here replaces the list with this category's 9 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                item = .Items.Add("Paralisia facial")
                item.SubItems.Add("F")
                item.SubItems.Add("+")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                ' F "+" alone, the first pair of "Paralisia facial" without its E "-".
                item = .Items.Add("Rubor")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' P "+" here and P "-" on the next row. The sign at index 2 is the only difference
                ' in their organ data.
                item = .Items.Add("Hiperemia malar vespertina")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Rosto pálido e opaco sem ânimo")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' IG "+" and E "+", the same pairs as "Inchaço do pescoço e da garganta" under
                ' "Boca, garganta e lábios".
                item = .Items.Add("Espasmos faciais")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' This row and the next carry BP "-". "Rosto amarelo brilhante, vivo, cor de uma
                ' laranja" at the end carries BP "+".
                item = .Items.Add("Rosto amarelo baço como fumaça")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Rosto amarelo e inchado")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' E "-", the only E row here apart from the second pair of the rows above.
                item = .Items.Add("Rosto amarelo sem brilho")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                item = .Items.Add("Rosto amarelo brilhante, vivo, cor de uma laranja")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

            End With
        End If
        ' The largest category. Its rows are pairs only, with one to three organ pairs each.
        If ComboBox6.Text = "Outros" Then
            ' Clearing here replaces the list with this category's rows. Several labels here share
            ' words with rows in other categories but carry other organ data.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                ' This row and the next carry F "+". The two rows after them carry F "-".
                item = .Items.Add("Tiques")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Unhas secas e quebradiças")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                item = .Items.Add("Opressão no peito com suspiros longos")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                item = .Items.Add("Unhas manchadas")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                ' IG "+" here. "Parestesias dos músculos e da pele" under "Pele, músculos, nervos
                ' e ossos" carries BP "-", so the shorter label does not share the longer one's
                ' organ.
                item = .Items.Add("Parestesias")
                item.SubItems.Add("IG")
                item.SubItems.Add("+")

                ' Three rows, through "Sensação de calor pelo corpo", carry only E "+". "Bocejos"
                ' after them carries E "-".
                item = .Items.Add("Desejo de bebida fresca")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                ' "Sede" carries E "+", "Sede e agitação" further down carries C "+", and
                ' "Ausência de sede" carries P "-" and BP "-". Rows that share a word can still
                ' differ in every pair.
                item = .Items.Add("Sede")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Sensação de calor pelo corpo")
                item.SubItems.Add("E")
                item.SubItems.Add("+")

                item = .Items.Add("Bocejos")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                item = .Items.Add("Apatia")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                item = .Items.Add("Falta de imaginação")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                item = .Items.Add("Unhas moles")
                item.SubItems.Add("F")
                item.SubItems.Add("-")

                ' Seven rows from here through "Superexcitação" carry only P "+".
                item = .Items.Add("Calafrios")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Calor no tórax e língua vermelha")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Calor vespertino")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Distensão torácica")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Emagrecimento")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' P "+" here, while "Baixar a cabeça quando está sentado" below carries P "-" and
                ' PC "-".
                item = .Items.Add("Levantar a cabeça quando está sentado")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                item = .Items.Add("Superexcitação")
                item.SubItems.Add("P")
                item.SubItems.Add("+")

                ' P "-" then C "-", so the Count is 5. "Indisposição" further down ends with the
                ' same C "-" pair.
                item = .Items.Add("Astenia")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Ausência de sede")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Aversão ao frio")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' C "+" alone, among the P "-" rows around it.
                item = .Items.Add("Aversão ao calor")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Baixar a cabeça quando está sentado")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                item.SubItems.Add("PC")
                item.SubItems.Add("-")

                item = .Items.Add("Claustrofobia")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' Three pairs with mixed signs: P "-", C "-" and R "+".
                item = .Items.Add("Fadiga")
                item.SubItems.Add("P")
                item.SubItems.Add("-")
                item.SubItems.Add("C")
                item.SubItems.Add("-")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Opressão no peito e nos flancos")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Perda do instinto e dos reflexos de defesa")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Sensação de frio nas costas")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Indisposição")
                item.SubItems.Add("E")
                item.SubItems.Add("-")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Sensação de cansaço")
                item.SubItems.Add("E")
                item.SubItems.Add("-")

                ' BP "+" here. The BP rows after it all carry "-" at index 2.
                item = .Items.Add("Eructação")
                item.SubItems.Add("BP")
                item.SubItems.Add("+")

                ' BP "-" followed by R "+", so the signs differ between the two organs.
                item = .Items.Add("Ascite")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' From here the rows carry BP "-" through "Fadigas exageradas". "Falta de
                ' concentração" then keeps BP "-" as its first pair.
                item = .Items.Add("Ausência de desejo")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Baixa resistência")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Cabeça pesada")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Cansaço geral")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Corpo pesado")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Dilatação abdominal")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Sensação de peso anal")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Exala suspiros")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Fadigas exageradas")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' Three pairs: BP "-", PC "-", then C "+" at indexes 5–6.
                item = .Items.Add("Falta de concentração")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("PC")
                item.SubItems.Add("-")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' More BP "-" rows follow, through "Sensação de cabeça inchada".
                item = .Items.Add("Febre tifóide")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Hemorróidas")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Indolência")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Ingestão de muito gelo")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Lentidão")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Prolapso anal")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                item = .Items.Add("Sensação de cabeça inchada")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' Eight rows from here through "Edema gasoso" carry only C "+".
                item = .Items.Add("Hipertemia")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Sede e agitação")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Imprecações")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Injuriar")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Não reconhecer seus entes próximos")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Quebrar objetos")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' The same text and the same C "+" pair also appear under "Emocional".
                item = .Items.Add("Excitação mental")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Edema gasoso")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                ' This row and the next carry only PC "+".
                item = .Items.Add("Calor e vermelhidão facial")
                item.SubItems.Add("PC")
                item.SubItems.Add("+")

                item = .Items.Add("Opressão no peito")
                item.SubItems.Add("PC")
                item.SubItems.Add("+")

                ' VB "+" here and on the next row. "Adinamia" and "Timidez e se assusta
                ' facilmente" carry VB "-".
                item = .Items.Add("Icterícia")
                item.SubItems.Add("VB")
                item.SubItems.Add("+")

                item = .Items.Add("Suspiros frequentes")
                item.SubItems.Add("VB")
                item.SubItems.Add("+")

                item = .Items.Add("Adinamia")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                ' R "-" here, while the R rows from "Envelhecimento precoce" on carry "+".
                item = .Items.Add("Neoplasias")
                item.SubItems.Add("R")
                item.SubItems.Add("-")

                item = .Items.Add("Timidez e se assusta facilmente")
                item.SubItems.Add("VB")
                item.SubItems.Add("-")

                item = .Items.Add("Solilóquios")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Arritmia")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Vexação")
                item.SubItems.Add("PC")
                item.SubItems.Add("-")

                ' Ten rows from here through "Nefrite crônica" carry only R "+".
                item = .Items.Add("Envelhecimento precoce")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Movimentos lentos e falta de expressão facial")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Atraso  no desenvolvimento da criança")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Ausência de propósitos")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' "Fobias" carries R "+", while "Fobia" under "Emocional" carries VB "-". The
                ' labels differ by one letter.
                item = .Items.Add("Fobias")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Gemidos")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Edema generalizado")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Edema mole que deixa cacifo")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Cálculos renais")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                item = .Items.Add("Nefrite crônica")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

                ' C "-" alone. PC "-" follows on the next row with a different code.
                item = .Items.Add("Consciência perturbada")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Afecções venosas e arteriais")
                item.SubItems.Add("PC")
                item.SubItems.Add("-")

                ' Pairs are not in any fixed organ order: R comes before F here. Readers must take
                ' each sign together with the code directly before it, not look an organ up by
                ' position.
                item = .Items.Add("Tontura e vertigem")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
                item.SubItems.Add("F")
                item.SubItems.Add("+")

                ' This row and "Desmaio" carry only C "-".
                item = .Items.Add("Aperto no peito")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Desmaio")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' R "+" then C "-", so the signs differ between the two organs.
                item = .Items.Add("Esquecimento")
                item.SubItems.Add("R")
                item.SubItems.Add("+")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Murmúrios")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                ' C "-" then PC "-", so the Count is 5.
                item = .Items.Add("Palpitações")
                item.SubItems.Add("C")
                item.SubItems.Add("-")
                item.SubItems.Add("PC")
                item.SubItems.Add("-")

                ' The last row of this category, with R "+".
                item = .Items.Add("Pânico")
                item.SubItems.Add("R")
                item.SubItems.Add("+")

            End With
        End If
        ' Sweating rows start with up to three pairs. The first row fills indexes 1–6 with E, BP
        ' and P, all "-".
        If ComboBox6.Text = "Transpiração" Then
            ' Clearing here replaces the list with this category's 8 rows.
            sintoma.Items.Clear()
            With sintoma
                Dim item As ListViewItem
                item = .Items.Add("Suor nos pés e mãos")
                item.SubItems.Add("E")
                item.SubItems.Add("-")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' E "-" and BP "-": the first two pairs of the row above without the P "-" pair.
                item = .Items.Add("Suor nos pés")
                item.SubItems.Add("E")
                item.SubItems.Add("-")
                item.SubItems.Add("BP")
                item.SubItems.Add("-")

                ' This row and the next carry only P "-", the last pair of the first row.
                item = .Items.Add("Suor nas mãos")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                item = .Items.Add("Suor aos pequenos esforços")
                item.SubItems.Add("P")
                item.SubItems.Add("-")

                ' C "-" here and C "+" on the next row. The code is the same and only the sign
                ' differs.
                item = .Items.Add("Hipertranspiração noturna")
                item.SubItems.Add("C")
                item.SubItems.Add("-")

                item = .Items.Add("Transpiração durante o sono")
                item.SubItems.Add("C")
                item.SubItems.Add("+")

                item = .Items.Add("Transpiração nas palmas das mãos, planta dos pés e toráx")
                item.SubItems.Add("+")
                item.SubItems.Add("+")

                item = .Items.Add("Sudorese com óleo na fronte")
                item.SubItems.Add("-")
                item.SubItems.Add("-")

            End With
        End If

    End Sub

End Class
