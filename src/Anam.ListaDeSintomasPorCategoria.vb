' Fills the ListView `sintoma` with a fixed catalogue of symptom rows, choosing which rows from
' the caption currently shown in ComboBox6. The single handler compares that caption against a run
' of category names. The branch that matches empties the list, then builds each row by adding an
' item and appending its sub-item strings. Most rows carry pairs of a short code and a "+" or "-"
' sign, and a few carry extra point and action columns. No state is kept apart from the ListView's
' contents, so after a matched category the list holds that category's rows and nothing else.
Imports System.Data.OleDb
Imports System.Management
Imports System.Security.Cryptography
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Anam
    Inherits Form

    ''' <summary>
    ''' Works only from ComboBox6.Text; it never reads sender or e, so calling it directly after
    ''' setting that text gives the same result as a selection change. The comparison is an exact
    ''' string equality. A caption that differs from a branch literal in spelling, accents or
    ''' spacing matches no branch, and in that case nothing is cleared or added, so the list keeps
    ''' whatever rows the previous call produced. The categories are separate If blocks rather than
    ''' ElseIf, so every condition is tested on each call, but because all the literals are
    ''' different at most one block runs.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This category uses a different column layout from every other branch. Each row has six
        ' sub-items forming two triples of point code, the word "Tonificar" and the word
        ' "Confluência", with no code/sign pairs. For the first row that gives index 0 =
        ' description, 1 = "PC6", 2 = "Tonificar", 3 = "Confluência", 4 = "BP4", 5 = "Tonificar",
        ' 6 = "Confluência". Any code that reads columns by index sees point codes at index 1
        ' here, where other categories put a short code.
        If ComboBox6.Text = "Local dos sintomas" Then
            ' Clearing first is what makes a category switch replace the rows instead of adding to
            ' them. Choosing "Membros" (25 rows) and then "Nariz" leaves 5 rows, not 30. Every
            ' branch repeats this call as its first step, so a new branch copied from an existing
            ' one must keep it ahead of the first Items.Add.
            sintoma.Items.Clear()
            ' Declared inside the If block, so the variable is scoped to this branch and every
            ' other branch can declare its own `lvi` without a conflict. It always refers to the
            ' most recently added row, and that is the row the following SubItems.Add calls write
            ' to.
            Dim lvi As ListViewItem
            ' Items.Add with a string creates the item with that description as its text, which is
            ' column 0, and returns it. Reassigning `lvi` here is what moves later sub-item writes
            ' onto the new row. Because of this, the order of lines matters: a SubItems.Add moved
            ' above the next Items.Add would attach its value to the previous row instead.
            lvi = Me.sintoma.Items.Add("No torax, coração e estômago")
            lvi.SubItems.Add("PC6")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Confluência")
            lvi.SubItems.Add("BP4")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Confluência")
            ' The second row follows the same two-triple pattern, with "P7" and "R6" in the
            ' point-code positions 1 and 4.
            lvi = Me.sintoma.Items.Add("Pulmão e garganta")
            lvi.SubItems.Add("P7")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Confluência")
            lvi.SubItems.Add("R6")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Confluência")
            lvi = Me.sintoma.Items.Add("No ângulo interno do olho, nuca, ombro, pescoço e orelha")
            lvi.SubItems.Add("ID3")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Confluência")
            lvi.SubItems.Add("B62")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Confluência")
            ' This is the last of the four rows in this category, so after this branch the list
            ' holds exactly four items, each with seven columns counting the description.
            lvi = Me.sintoma.Items.Add("No ângulo externo do olho, face, ombro, pescoço e região mastóidea")
            lvi.SubItems.Add("VB41")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Confluência")
            lvi.SubItems.Add("TA5")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Confluência")
        End If
        ' From here on, the rows use the pair layout: sub-item 1 is a short code and sub-item 2 a
        ' sign string. Rows linked to several codes repeat the pair, so the sub-item count is
        ' always even: two for one pair, four for two, six for three. This branch adds 25 rows.
        If ComboBox6.Text = "Membros" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            ' The first ten rows of this branch all carry the same single pair, "F" with "+". Only
            ' the description tells them apart, so finding a row by its sub-items alone would
            ' match any of them.
            lvi = Me.sintoma.Items.Add("Acesso com rigidez do corpo")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi = Me.sintoma.Items.Add("Agitação espasmódica dos membros")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Atonia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Balanço descontrolado da cabeça")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Câimbras")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Convulsões")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Epilepsia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Fraqueza nos joelhos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Opistótonos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Tremores")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Carries two pairs, giving four sub-items: index 1 = "BP", 2 = "-", 3 = "C", 4 = "-".
            ' It is the only row in this branch with more than one pair. Code that assumes exactly
            ' two sub-items would miss the second pair here.
            lvi = Me.sintoma.Items.Add("Membros frios")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            ' Back to one pair per row. Each pair is written as two separate Add calls, so code
            ' and sign must stay adjacent and in that order, or the alternating layout shifts for
            ' the rest of the row.
            lvi = Me.sintoma.Items.Add("Reumatismo")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Artrose")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Dificuldade para mover os membros")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Parte externa da perna quente")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Sensação de frio nas extremidades")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Fraqueza e distrofia dos membros")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Corpo e membros frios")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            ' The three "Calor nas palmas" rows are separate items with separate texts, and they
            ' do not all carry the same code. Only the first carries "P"; the other two carry "C".
            lvi = Me.sintoma.Items.Add("Calor nas palmas das mãos e solas dos pés")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Calor nas palmas das mãos")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Calor nas palmas das mãos e tórax")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Atrofia muscular dos pés")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Mãos frias e entorpecidas")
            lvi.SubItems.Add("TA")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Fraqueza nas costas e nas pernas")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            ' This is the last row of the branch. The End If that follows closes the block, so
            ' `lvi` goes out of scope there, and the next branch declares a fresh one.
            lvi = Me.sintoma.Items.Add("Pernas fracas e atrofiadas")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

        End If
        ' Some descriptions here also appear in other branches. "Balanço descontrolado da cabeça"
        ' is in the Membros branch too, with the same "F"/"+" pair, and "Excitação mental" is also
        ' in Outros. They never show together, because each branch clears the list before filling
        ' it. This branch adds 46 rows.
        If ComboBox6.Text = "Emocional" Then
            sintoma.Items.Clear()

            Dim lvi As ListViewItem
            ' Two pairs in one row, both with "+". Each sign belongs to the code just before it,
            ' not to the row as a whole.
            lvi = Me.sintoma.Items.Add("Agressividade, irascibilidade")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Emotividade")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Agitação ansiosa")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Falta de alegria")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Irritabilidade, irritação mental")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Balanço descontrolado da cabeça")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Three pairs give six sub-items, indexes 1 to 6: F, -, P, -, BP, -. "Ansiedade" and
            ' "Angústia" below are the other three-pair rows of this branch.
            lvi = Me.sintoma.Items.Add("Depressão")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Dificuldade para se expressar")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Frustração")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Medo")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Obsessão pelo futuro")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' Shows that signs can differ within one row: "P" is paired with "+" and "E" with "-".
            ' A reader has to take each sign from the position right after its own code.
            lvi = Me.sintoma.Items.Add("Pessimismo")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Desinteresse")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Mágoa")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            ' Three pairs, all "+". This is the first appearance of the two-letter code "PC" in
            ' this branch, so the code column is not limited to one or two fixed values per
            ' category.
            lvi = Me.sintoma.Items.Add("Ansiedade")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Inquietação")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Fixação no passado")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Idéias fixas e sem realizações")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Hiper-reflexão")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            ' Two pairs, both with "-". Each pair is still written as code then sign, so index 3
            ' holds the second code.
            lvi = Me.sintoma.Items.Add("Obsessão")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Rigidez mental")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Saudade")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            ' Mixed signs across three pairs: R +, C +, BP -. Position 6 holds the last sign, so
            ' this row has seven columns including the description.
            lvi = Me.sintoma.Items.Add("Angústia")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Mente deprimida")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Pensamento excessivo")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Alegria excessiva")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Confusão mental")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            ' The same text and pair are added again in the Outros branch. Editing one copy does
            ' not change the other, because each row is built independently from the literals in
            ' its own branch.
            lvi = Me.sintoma.Items.Add("Excitação mental")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Histeria")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Insanidade violenta")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Reflexões excessivas")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            ' Two pairs, where "PC" takes up indexes 3 and 4 after the "C" pair.
            lvi = Me.sintoma.Items.Add("Riso exagerado")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Riso/choro sem motivo")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Choros")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Timidez")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Inquietude")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("+")

            ' One pair using the single-letter code "B". The code column holds whatever string is
            ' written here; nothing checks it against a fixed set.
            lvi = Me.sintoma.Items.Add("Comportamento maníaco")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Autoritarismo")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Temeridade")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Apreensão")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Fobia")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Pensamento excessivo e não toma decisão")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Complexo de inferioridade")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Indecisão")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Intensos lamentos")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' This is the last of the 46 rows in this branch.
            lvi = Me.sintoma.Items.Add("Fraqueza de caráter")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
        End If
        ' This branch adds 22 rows, and all but two of them carry a single pair. "Corrimento
        ' amarelado com odor fétido" has two pairs and "Infertilidade" has three.
        If ComboBox6.Text = "Ginecológicas" Then
            sintoma.Items.Clear()

            Dim lvi As ListViewItem
            lvi = Me.sintoma.Items.Add("Corrimento avermelhado ininterrupto")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Corrimento esverdeado")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Two pairs, F + and BP +. This makes it the only row of the branch apart from
            ' "Infertilidade" with four or more sub-items.
            lvi = Me.sintoma.Items.Add("Corrimento amarelado com odor fétido")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Corrimento esbranquiçado")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Corrimento espesso ou espesso com cheiro de couro")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Corrimento esbranquiçado e abundante")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Menstruação abundante")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Corrimento escuros e abundantes")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Leucorréia clara e aquosa")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Leucorréia esbranquiçada")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Regras irregulares")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Leucorréia aquosa abundante")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Leucorréia branca e fluida como ranho")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Leucorréia clara liquida e abundante")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Diminuição do fluxo menstrual")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Hemorragia uterina")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Prolapso uterino")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            ' The same description, with the same "C"/"-" pair, is also added in the "Urológico ou
            ' genital masculino" branch. Either category can show it, depending on the caption.
            lvi = Me.sintoma.Items.Add("Diminuição da atividade sexual")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            ' Three pairs give six sub-items: C -, E -, R +. The row with the same text in the
            ' "Urológico ou genital masculino" branch carries only the C - pair. So how wide this
            ' row is depends on which category was chosen, not on the description.
            lvi = Me.sintoma.Items.Add("Infertilidade")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            ' One pair; the same text and pair appear in the male urological branch as well.
            lvi = Me.sintoma.Items.Add("Diminuição da libido")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Aborto antes de 3 meses")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            ' This is the last of the 22 rows in this branch.
            lvi = Me.sintoma.Items.Add("Riscos de aborto")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

        End If
        ' This branch adds 25 rows. Most of them carry the single pair "F"/"+", so their
        ' descriptions alone tell them apart.
        If ComboBox6.Text = "Olhos" Then
            sintoma.Items.Clear()

            Dim lvi As ListViewItem

            lvi = Me.sintoma.Items.Add("Coceiras nos olhos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Conjuntivite")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos lacrimejantes")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Glaucoma")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Lacrimejamento")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Ofuscações da vista")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos avermelhados")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos desviados e revulsos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos e boca entortados")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos secos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos voltados para cima")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Piscar de olhos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Two pairs with opposite signs: F + and VB -. The sub-item count is four.
            lvi = Me.sintoma.Items.Add("Visão embaçada")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Visão limitada")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Estrabismo")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Cera nos olhos")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            ' Two pairs that share the "-" sign. Compare this with "Visão embaçada" above, which
            ' pairs the same two codes with different signs.
            lvi = Me.sintoma.Items.Add("Perturbação da visão")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Dores oculares lancinantes, associadas a cefaléias e vertigens")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Dor aguda com hiperemia de conjuntiva e cefaléia")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos vermelhos, doloridos com fotofobia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos vermelhos, doloridos com fotofobia e com lacrimejamento")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Olhos com lacrimejamento")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Two pairs, both "+", joining "F" and "R". This is one of only three rows in this
            ' branch with more than one pair.
            lvi = Me.sintoma.Items.Add("Perda de visão embaçados com olhos secos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Sensação de pressão nos olhos")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            ' This is the last of the 25 rows in this branch.
            lvi = Me.sintoma.Items.Add("Hemeralopia - cegueira noturna")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
        End If
        ' This branch adds 40 rows. Items.Add does not check for text that is already in the list.
        ' "Tosse com chiado" is added here twice with the same pair, and "Dispnéia após um
        ' esforço" is added twice with different widths, so the list shows two separate rows for
        ' each of those texts.
        If ComboBox6.Text = "Respiratório" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem

            lvi = Me.sintoma.Items.Add("Coriza purulenta")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Dilatação dos brônquios")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Coqueluche")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Infecções brônquicas e pulmonares")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' This is the first of the two "Tosse com chiado" rows. The second is added further
            ' down with an identical "P"/"+" pair, and both stay in the list as separate items.
            lvi = Me.sintoma.Items.Add("Tosse com chiado")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Pneumonia")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Polipnéia ruidosa")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Respiração desigual")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Rouquidão")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' Two pairs, P + and R +. This is one of only two rows in this branch with more than
            ' one pair.
            lvi = Me.sintoma.Items.Add("Tosse asmatiforme")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Tosse com catarro abundante amarelo grosso")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Tosse com catarro escasso e viscoso")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' This is the second "Tosse com chiado" row. It has the same text and pair as the
            ' earlier one, so selecting either row yields the same strings.
            lvi = Me.sintoma.Items.Add("Tosse com chiado")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Tosse com escarro hemoptóico")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Tosse com som forte")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Tosse que não alivia")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Traqueíte aguda")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Traqueobronquite")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Chiado seco")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Dificuldades respiratórias")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            ' The first "Dispnéia após um esforço" row has only the P - pair, which gives two
            ' sub-items.
            lvi = Me.sintoma.Items.Add("Dispnéia após um esforço")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            ' The second row with the same text adds a C - pair, which gives four sub-items. A
            ' lookup by text finds whichever of the two rows it reaches first.
            lvi = Me.sintoma.Items.Add("Dispnéia após um esforço")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Espirro")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Expectoração esbranquiçada")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Expectoração líquida e abundante")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Falta de ar")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Resfriado")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Respiração difícil")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Escarro escasso e pegajoso")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Escarros viscosos difíceis de expectorar")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Expectoração de sangue purulento")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Expectoração escassa e espessa, expectoração purulenta ou de odor fétido")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Hemoptise")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Presença de sangue nos escarros")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Bronquite")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Catarro abundante")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Respiração curta")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Fôlego curto que piora com o movimento")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Mucosidades amarelas e espessas")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' This is the extended layout. Nine sub-items follow the description. Index 1 is the
            ' code and 2 the sign, as usual. Index 3 holds a single space. Indexes 4 to 6 are the
            ' first point triple (B13, Tonificar, Shu do P), and 7 to 9 are the second (P1, Sedar,
            ' Mo do P).
            lvi = Me.sintoma.Items.Add("Enfizema")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")
            ' The single-space entry fills index 3, so the point triples always start at index 4.
            ' Without it, "B13" would land at index 3, where other rows put a second code, and
            ' every later column would shift left by one.
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("B13")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Shu do P")
            lvi.SubItems.Add("P1")
            lvi.SubItems.Add("Sedar")
            lvi.SubItems.Add("Mo do P")
        End If
        ' This branch adds 56 rows. "Vômitos amarelos" appears twice, once paired with "F" and
        ' once with "E", so the list shows two rows with that text but different codes.
        If ComboBox6.Text = "Gastrintestinal" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem

            lvi = Me.sintoma.Items.Add("Dispepsia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Regurgitação azeda")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' This is the first "Vômitos amarelos" row, with F +. The second row, further down,
            ' carries E + instead.
            lvi = Me.sintoma.Items.Add("Vômitos amarelos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Vômitos de sangue vermelho")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Two pairs with opposite signs: F + and BP -.
            lvi = Me.sintoma.Items.Add("Náuseas e vômitos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Apetite excessivo")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            ' Two pairs, IG + and E +. The order of pairs within a row is simply the order of the
            ' Add calls; nothing sorts them by code.
            lvi = Me.sintoma.Items.Add("Fome frequente")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Pirose")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Náuseas")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Regurgitação ácida e sensação de fome")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Vômitos")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            ' This is the second "Vômitos amarelos" row. It holds E + where the first holds F +,
            ' so the two rows differ only in their sub-items.
            lvi = Me.sintoma.Items.Add("Vômitos amarelos")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Vômitos com fluidos espessos")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Vômitos de alimentos indigestos")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Vômitos de líquidos azedos")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Vômitos logo após o comer")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Vômitos sujos, turvos, ácidos e malcheirosos")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Plenitude epigástrica")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            ' Two pairs, E - and R +. The signs differ within the row.
            lvi = Me.sintoma.Items.Add("Regurgitação de líquidos claros")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Vômitos com alimento sem cheiro ou acidez")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Vômitos na gravidez")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            ' Three pairs, all "-": BP, E, ID. That gives six sub-items.
            lvi = Me.sintoma.Items.Add("Falta de apetite")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Indigestão")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            ' Here "BP" comes before "F", and the signs differ: "-" then "+". Pairs are written in
            ' whatever order the row lists them.
            lvi = Me.sintoma.Items.Add("Nojo pelo alimento")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Enterorragia")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Sensação de bola no estômago")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Ptose gástrica")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Tontura e vômito")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Distensão abdominal")
            lvi.SubItems.Add("TA")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Fezes primeiro secas, em seguida liquidas")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Evacuação liquida e pastosa com desconforto")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            ' Three pairs with mixed signs: IG +, BP -, ID -. This is one of only two three-pair
            ' rows in this branch, along with "Falta de apetite".
            lvi = Me.sintoma.Items.Add("Borborigmo")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Constipação com fezes secas")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Diarréia amarela em papa")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Disenteria com pus e sangue")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Evacuações fétidas")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Obstipação com dificuldade de evacuar")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Pus e sangue misturados nas fezes")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Defecação difícil")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Diarréia")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Diarréia com muco")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Aumento do peristaltismo")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("-")

            ' Two pairs, IG - and E +. Compare "Obstipação" further down, which pairs the same two
            ' codes with "+" for both, in reverse order.
            lvi = Me.sintoma.Items.Add("Constipação")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Evacuações secas e duras")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Obstipação")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Evacuações pastosas")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Borborigmo com diarréia")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Diarréia crônica")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Diarréia liquida")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Diarréia pastosa")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Disenteria crônica")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Evacuações liquidas")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Evacuações sangrentas")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Fezes moles e chegando a ser liquidas")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Vontade repetida de evacuar")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            ' This is the last of the 56 rows in this branch.
            lvi = Me.sintoma.Items.Add("Muco nas fezes")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

        End If
        ' This branch adds 17 rows. The first one already carries three pairs (ID +, IG +, E +),
        ' so rows of different widths are mixed from the start.
        If ComboBox6.Text = "Urina" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            lvi = Me.sintoma.Items.Add("Urina vermelha")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Urina amarela")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            ' Three pairs with mixed signs: R +, ID -, BP -.
            lvi = Me.sintoma.Items.Add("Olígúria")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            ' Two pairs, ID - and R +.
            lvi = Me.sintoma.Items.Add("Poliúria")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Urina diminuída com coloração acentuada")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Polaciúria")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Micções difíceis")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Urina com areia")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Calculose urinária")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Gotas incessantes escorrendo após micção")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Micção difícil ou incontinência")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Micções repetidas")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Urina clara após gotejamento pós-miccionaL")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Disúria")
            lvi.SubItems.Add("TA")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Hematúria")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Enurese em crianças")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            ' This is the last of the 17 rows in this branch. Compare "Enurese em crianças" just
            ' above, which carries "C"/"-"; this row carries "R"/"+".
            lvi = Me.sintoma.Items.Add("Enurese")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
        End If
        ' This branch adds 8 rows.
        If ComboBox6.Text = "Sono" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem

            lvi = Me.sintoma.Items.Add("Sonambulismo")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Three pairs, all "+": F, BP, C. This is the only row of the branch with more than
            ' one pair.
            lvi = Me.sintoma.Items.Add("Perda do sono ou acorda facilmente")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Adormecimento inconsciente")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Sonolência excessiva")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Insônia e tendência ao sonho")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Sonolência após refeições")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Salivação grossa durante o sono")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Mastigar durante o sono")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

        End If
        ' This branch adds 13 rows. The first three each carry two pairs.
        If ComboBox6.Text = "Boca, garganta e lábios" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            lvi = Me.sintoma.Items.Add("Hematêmase")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Secura na garganta")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Boca e garganta secas")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Irritação na garganta")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' Two pairs, IG + and E +.
            lvi = Me.sintoma.Items.Add("Inchaço do pescoço e da garganta")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Abundância de saliva clara na boca")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Boca pastosa")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Lábios amarelos e ressecados")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Sensação de gordura ou de boca açucarada")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Aftas")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Lábios violáceos")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Gosto amargo na boca matinal após insônia")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            ' This is the last of the 13 rows in this branch.
            lvi = Me.sintoma.Items.Add("Salivação fina (sono)")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

        End If
        ' This branch adds 10 rows. "Dificuldade de falar" is the only one with two pairs.
        If ComboBox6.Text = "Fala" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem

            lvi = Me.sintoma.Items.Add("Gritos excessivos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Two pairs with opposite signs: F + and P -.
            lvi = Me.sintoma.Items.Add("Dificuldade de falar")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Preguiça para falar")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Sem vontade de falar")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Delírio verbal")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Gritos")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Gagueira")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Resmungos")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Afonia")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Lentidão no falar")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

        End If
        ' Both rows here use the extended nine-sub-item layout, with a single space at index 3.
        ' Their sub-items are identical, so the two rows differ only in their description text.
        If ComboBox6.Text = "Hepático" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            lvi = Me.sintoma.Items.Add("Cirrose")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            ' This spacer keeps B18 at index 4, matching where the point triples start in the
            ' other extended rows.
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("B18")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Shu do F")
            lvi.SubItems.Add("F14")
            lvi.SubItems.Add("Sedar")
            lvi.SubItems.Add("Mo do F")

            ' This row repeats the Cirrose sub-items exactly, from "F" through "Mo do F".
            lvi = Me.sintoma.Items.Add("Hepatite")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("B18")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Shu do F")
            lvi.SubItems.Add("F14")
            lvi.SubItems.Add("Sedar")
            lvi.SubItems.Add("Mo do F")

        End If
        ' This branch adds 3 rows. The first two are extended rows whose point columns are
        ' identical and differ only in the sign at index 2: "+" for one and "-" for the other. The
        ' third row is a plain single pair.
        If ComboBox6.Text = "Hormonal" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            lvi = Me.sintoma.Items.Add("Hipertiroidismo")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("B18")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Shu do F")
            lvi.SubItems.Add("F14")
            lvi.SubItems.Add("Sedar")
            lvi.SubItems.Add("Mo do F")

            lvi = Me.sintoma.Items.Add("Hipotiroidismo")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("B18")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Shu do F")
            lvi.SubItems.Add("F14")
            lvi.SubItems.Add("Sedar")
            lvi.SubItems.Add("Mo do F")

            ' This row has only two sub-items, so its SubItems collection has three entries
            ' including the description. Reading index 3 or beyond on this row throws
            ' ArgumentOutOfRangeException, so any code that reads point columns has to check
            ' SubItems.Count first.
            lvi = Me.sintoma.Items.Add("Diabetes")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
        End If
        ' This branch adds 5 rows. Only "Epistaxe" has two pairs.
        If ComboBox6.Text = "Nariz" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            ' Two pairs, F + and P +. The same two codes and signs appear on "Hematêmase" in the
            ' mouth and throat branch.
            lvi = Me.sintoma.Items.Add("Epistaxe")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Nariz e boca secos")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Nariz tapado")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Rinorréia")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Anosmia")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

        End If
        ' This branch adds 13 rows. Two of the descriptions repeat rows from the gynaecological
        ' branch.
        If ComboBox6.Text = "Urológico ou genital masculino" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem

            lvi = Me.sintoma.Items.Add("Contração do escroto")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Eczema úmido na região escrotal")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Contração do escroto que se agrava com o frio")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Diminuição da atividade sexual")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            ' Here "Infertilidade" carries only the C - pair. The row with the same text in the
            ' gynaecological branch has three pairs.
            lvi = Me.sintoma.Items.Add("Infertilidade")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Espermatorréia")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Diminuição da libido")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Problemas da próstata")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Escassez semem (homem)")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Impotência sexual")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Dor testicular e calor")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Dor nos órgãos genitais")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' This is the last of the 13 rows in this branch.
            lvi = Me.sintoma.Items.Add("Edema escrotal")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

        End If
        ' This branch adds 8 rows. The last one uses the extended layout.
        If ComboBox6.Text = "Cardiovascular" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            ' Three pairs, all "+": F, R, C.
            lvi = Me.sintoma.Items.Add("Hipertensão arterial")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Palpitações cardíacas com insônia")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Dor no coração (pré-cordial)")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            ' Two pairs, both "-": C and R.
            lvi = Me.sintoma.Items.Add("Hipotensão arterial")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Insuficiência cardíaca")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Taquicardia")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Cardiopatia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            ' Nine sub-items: C, -, a space, then B15/Tonificar/Shu do C and VC14/Tonificar/Mo.
            ' Unlike the Enfizema and Hepático rows, both triples here use "Tonificar".
            lvi = Me.sintoma.Items.Add("Chagas no coração")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")
            ' This spacer again keeps the point columns starting at index 4.
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("B15")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Shu do C")
            lvi.SubItems.Add("VC14")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Mo")
        End If
        ' This branch adds 27 rows. Four of them are extended rows with only one point triple
        ' instead of two.
        If ComboBox6.Text = "Pele, músculos, nervos e ossos" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            lvi = Me.sintoma.Items.Add("Comichões na pele sem localização exata")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Doenças eruptivas infantis")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Espasmos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Six sub-items: F, -, a space, VB34, Tonificar, "Influência e Ho da VB". Extended
            ' rows in this file therefore come in two widths, six or nine sub-items. Code that
            ' reads the second triple at indexes 7 to 9 has to check the count first.
            lvi = Me.sintoma.Items.Add("Tendões fracos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("VB34")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Influência e Ho da VB")

            ' This row has the same single triple as "Tendões fracos" above, but its sign is "+"
            ' instead of "-".
            lvi = Me.sintoma.Items.Add("Tendinite")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("VB34")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Influência e Ho da VB")

            lvi = Me.sintoma.Items.Add("Pele gretada")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' Two pairs with opposite signs: P - and IG +.
            lvi = Me.sintoma.Items.Add("Acne")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Prurido na pele")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Pus")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Atrofia muscular")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Eczema")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Equimose")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Erupções serosas cutâneas")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Hematoma muscular")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Hematomas subcutâneos")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Hemorragia subcutânea")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Parestesias dos músculos e da pele")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Pele hedematosa")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Cheiro de queimado na pele")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Comichões")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Atrofia da pele")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Consistência óssea diminuída")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            ' Six sub-items, with B11, Tonificar and "Influência" after the spacer. The row below
            ' repeats that tail.
            lvi = Me.sintoma.Items.Add("Osteoporose")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("B11")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Influência")

            ' This row has the same sub-items as "Osteoporose"; only the description differs.
            lvi = Me.sintoma.Items.Add("Ossos moles")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add(" ")
            lvi.SubItems.Add("B11")
            lvi.SubItems.Add("Tonificar")
            lvi.SubItems.Add("Influência")

            lvi = Me.sintoma.Items.Add("Todas as afecções ligadas aos ossos")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Urticárias")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' This is the last of the 27 rows in this branch.
            lvi = Me.sintoma.Items.Add("Pústulas")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

        End If
        ' This branch adds 15 rows. Only "Perda de memória" and "Amnésia" carry two pairs.
        If ComboBox6.Text = "Neurológico" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            ' Two pairs, both "-": BP and C. The row just below, "Perda de memória (branco)",
            ' keeps only the BP pair.
            lvi = Me.sintoma.Items.Add("Perda de memória")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Perda de memória (branco)")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Apoplexia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Cair bruscamente de costas")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Hemiplegia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Perda de consciência")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Perda de sentido brutal")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Síncope brutal")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            ' Two pairs, F - and C -.
            lvi = Me.sintoma.Items.Add("Amnésia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Falta de coordenação")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Alucinação")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Distúrbio mental")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Convulsão infantil")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Retardamento")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Astenia mental")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

        End If
        ' This branch adds 9 rows.
        If ComboBox6.Text = "Face" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem

            ' Two pairs with opposite signs: F + and E -.
            lvi = Me.sintoma.Items.Add("Paralisia facial")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Rubor")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Hiperemia malar vespertina")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Rosto pálido e opaco sem ânimo")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            ' Two pairs, both "+": IG and E.
            lvi = Me.sintoma.Items.Add("Espasmos faciais")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Rosto amarelo baço como fumaça")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Rosto amarelo e inchado")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Rosto amarelo sem brilho")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Rosto amarelo brilhante, vivo, cor de uma laranja")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

        End If
        ' This is the longest branch, with 87 rows. Nearly all of them carry one pair. A few carry
        ' two or three, and "Excitação mental" repeats a row from the emotional branch.
        If ComboBox6.Text = "Outros" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            lvi = Me.sintoma.Items.Add("Tiques")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Unhas secas e quebradiças")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Opressão no peito com suspiros longos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Unhas manchadas")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Parestesias")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Desejo de bebida fresca")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Sede")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Sensação de calor pelo corpo")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Bocejos")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Apatia")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Falta de imaginação")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Unhas moles")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Calafrios")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Calor no tórax e língua vermelha")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Calor vespertino")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Distensão torácica")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Emagrecimento")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Levantar a cabeça quando está sentado")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Superexcitação")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")

            ' Two pairs, both "-": P and C.
            lvi = Me.sintoma.Items.Add("Astenia")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            ' Two pairs, P - and BP -.
            lvi = Me.sintoma.Items.Add("Ausência de sede")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Aversão ao frio")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Aversão ao calor")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            ' Two pairs, P - and PC -. The description here is the "Baixar" counterpart of the
            ' "Levantar" row above, which carries P +.
            lvi = Me.sintoma.Items.Add("Baixar a cabeça quando está sentado")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Claustrofobia")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            ' Three pairs with mixed signs: P -, C -, R +. That gives six sub-items.
            lvi = Me.sintoma.Items.Add("Fadiga")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Opressão no peito e nos flancos")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Perda do instinto e dos reflexos de defesa")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Sensação de frio nas costas")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Indisposição")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Sensação de cansaço")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Eructação")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")

            ' Two pairs with opposite signs: BP - and R +.
            lvi = Me.sintoma.Items.Add("Ascite")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Ausência de desejo")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Baixa resistência")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Cabeça pesada")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Cansaço geral")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Corpo pesado")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Dilatação abdominal")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Sensação de peso anal")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Exala suspiros")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Fadigas exageradas")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            ' Three pairs: BP -, PC -, C +. Only the last sign is "+".
            lvi = Me.sintoma.Items.Add("Falta de concentração")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Febre tifóide")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Hemorróidas")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Indolência")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Ingestão de muito gelo")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Lentidão")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Prolapso anal")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Sensação de cabeça inchada")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Hipertemia")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Sede e agitação")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Imprecações")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Injuriar")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Não reconhecer seus entes próximos")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Quebrar objetos")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            ' This row is added with the same text and pair in the emotional branch. Only one of
            ' the two is ever in the list at a time, because each branch clears the list first.
            lvi = Me.sintoma.Items.Add("Excitação mental")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Edema gasoso")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Calor e vermelhidão facial")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Opressão no peito")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Icterícia")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Suspiros frequentes")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Adinamia")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Neoplasias")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Timidez e se assusta facilmente")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Solilóquios")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Arritmia")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Vexação")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Envelhecimento precoce")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Movimentos lentos e falta de expressão facial")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Atraso  no desenvolvimento da criança")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Ausência de propósitos")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Fobias")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Gemidos")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Edema generalizado")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Edema mole que deixa cacifo")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Cálculos renais")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Nefrite crônica")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Consciência perturbada")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Afecções venosas e arteriais")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("-")

            ' Two pairs, both "+". Here "R" comes before "F".
            lvi = Me.sintoma.Items.Add("Tontura e vertigem")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Aperto no peito")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Desmaio")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            ' Two pairs with opposite signs: R + and C -.
            lvi = Me.sintoma.Items.Add("Esquecimento")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Murmúrios")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            ' Two pairs, both "-": C and PC.
            lvi = Me.sintoma.Items.Add("Palpitações")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("-")

            ' This is the last of the 87 rows in this branch.
            lvi = Me.sintoma.Items.Add("Pânico")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
        End If
        ' This branch adds 8 rows. It is the last category tested, so a caption that matches none
        ' of the categories above or this one leaves the list unchanged.
        If ComboBox6.Text = "Transpiração" Then
            sintoma.Items.Clear()
            Dim lvi As ListViewItem
            ' Three pairs, all "-": E, BP, P.
            lvi = Me.sintoma.Items.Add("Suor nos pés e mãos")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            ' Two pairs, E - and BP -. This is the first row above without the P pair.
            lvi = Me.sintoma.Items.Add("Suor nos pés")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Suor nas mãos")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Suor aos pequenos esforços")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Hipertranspiração noturna")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("-")

            lvi = Me.sintoma.Items.Add("Transpiração durante o sono")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Transpiração nas palmas das mãos, planta dos pés e toráx")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("+")

            lvi = Me.sintoma.Items.Add("Sudorese com óleo na fronte")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("-")

        End If

    End Sub

End Class
