Imports System.IO.File
Imports System.IO.FileInfo
Imports System.Data.OleDb
Namespace anamneseNew

Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    ''' <summary>
    ''' Scores the intake interview. It zeroes every tally, then adds points from the radio grids,
    ''' combo boxes, the dorpaciente and sintomaspaciente lists and the checkboxes. It then writes
    ''' each tally as a row of "+ " or "- " marks and sets the general yin/yang diagnosis. Safe to
    ''' run again because every counter and mark string is reset at the start.
    ''' </summary>
    Private Sub muitacoisa()

        ' The counters live on the form and are only ever incremented below. Zeroing them here
        ' keeps a re-run from adding to the previous score. The mais tallies count excess and the
        ' menos tallies count deficiency.
        yyang = 0
        ' yyin and yyang are the overall Yin and Yang counters. They are compared at the very end
        ' to choose the general diagnosis, so a value left over from an earlier call would tilt
        ' that comparison even when no answer on the form had changed.
        yyin = 0
        cmais = 0
        cmenos = 0
        ' conta is the next free slot in pon, so it must restart at zero together with the
        ' clearing loop below.
        conta = 0
        ca = 0
        idmais = 0
        ' The two overall displays are emptied before any scoring starts. If a later step throws,
        ' for example on a list row with too few columns, they stay blank instead of showing the
        ' previous call's result.
        Myin.Text = ""
        Myang.Text = ""
        idmenos = 0
        ida = 0
        tamais = 0
        tamenos = 0
        taa = 0
        pcmais = 0
        pcmenos = 0
        pca = 0
        emais = 0
        emenos = 0
        ea = 0
        bpmais = 0
        bpmenos = 0
        bpa = 0
        pmais = 0
        pmenos = 0
        pa = 0
        igmais = 0
        igmenos = 0
        iga = 0
        rmais = 0
        rmenos = 0
        ra = 0
        bmais = 0
        bmenos = 0
        ba = 0
        fmais = 0
        fmenos = 0
        fa = 0
        vbmais = 0
        vbmenos = 0
        vba = 0

        ' The mark strings are built with +=, so they must start empty. Otherwise a second run
        ' would append to the first run's marks.
        pppma = ""
        pppme = ""
        pcma = ""
        pcme = ""
        cma = ""
        cme = ""
        bpma = ""
        bpme = ""
        fma = ""
        fme = ""
        rma = ""
        rme = ""
        igma = ""
        igme = ""
        tama = ""
        tame = ""
        idma = ""
        idme = ""
        ema = ""
        eme = ""
        vbma = ""
        vbme = ""
        bma = ""
        bme = ""


        ' Focus is moved to TabPage17 before the controls are read. The reads below use each
        ' control's Checked and Text properties directly and do not depend on which tab is
        ' visible. The Boolean that Focus returns is ignored.
        TabPage17.Focus()

        ' Each checked button adds one point. The three radio blocks are scored independently, so
        ' one organ can gain a point from each block.
        If RadioButton86.Checked = True Then pmais += 1
        If RadioButton87.Checked = True Then pmenos += 1
        If RadioButton88.Checked = True Then pcmais += 1
        If RadioButton89.Checked = True Then pcmenos += 1
        If RadioButton90.Checked = True Then cmais += 1
        If RadioButton91.Checked = True Then cmenos += 1
        If RadioButton92.Checked = True Then bpmais += 1
        If RadioButton93.Checked = True Then bpmenos += 1
        If RadioButton94.Checked = True Then fmais += 1
        If RadioButton95.Checked = True Then fmenos += 1
        If RadioButton96.Checked = True Then rmais += 1
        If RadioButton97.Checked = True Then rmenos += 1
        If RadioButton98.Checked = True Then igmais += 1
        If RadioButton99.Checked = True Then igmenos += 1
        If RadioButton100.Checked = True Then tamais += 1
        If RadioButton101.Checked = True Then tamenos += 1
        If RadioButton102.Checked = True Then idmais += 1
        If RadioButton103.Checked = True Then idmenos += 1
        If RadioButton104.Checked = True Then emais += 1
        If RadioButton105.Checked = True Then emenos += 1
        If RadioButton106.Checked = True Then vbmais += 1
        If RadioButton107.Checked = True Then vbmenos += 1
        If RadioButton108.Checked = True Then bmais += 1
        If RadioButton109.Checked = True Then bmenos += 1

        ' In this block the button numbers do not follow organ order. RadioButton63, not
        ' RadioButton62, adds to pmenos, and the F, R, IG, TA, ID, E, VB and B pairs run from 76
        ' and 77 down to 78 and 79. Check each mapping by name before moving or renumbering a
        ' button.
        If RadioButton61.Checked = True Then pmais += 1
        If RadioButton63.Checked = True Then pmenos += 1
        If RadioButton62.Checked = True Then pcmais += 1
        If RadioButton64.Checked = True Then pcmenos += 1
        If RadioButton65.Checked = True Then cmais += 1
        If RadioButton66.Checked = True Then cmenos += 1
        If RadioButton68.Checked = True Then bpmais += 1
        If RadioButton69.Checked = True Then bpmenos += 1
        If RadioButton76.Checked = True Then fmais += 1
        If RadioButton77.Checked = True Then fmenos += 1
        If RadioButton74.Checked = True Then rmais += 1
        If RadioButton75.Checked = True Then rmenos += 1
        If RadioButton72.Checked = True Then igmais += 1
        If RadioButton73.Checked = True Then igmenos += 1
        If RadioButton70.Checked = True Then tamais += 1
        If RadioButton71.Checked = True Then tamenos += 1
        If RadioButton84.Checked = True Then idmais += 1
        If RadioButton85.Checked = True Then idmenos += 1
        If RadioButton82.Checked = True Then emais += 1
        If RadioButton83.Checked = True Then emenos += 1
        If RadioButton80.Checked = True Then vbmais += 1
        If RadioButton81.Checked = True Then vbmenos += 1
        If RadioButton78.Checked = True Then bmais += 1
        If RadioButton79.Checked = True Then bmenos += 1

        ' The third block covers P, PC and C with buttons 128 to 133. The numbering then jumps to
        ' 152 for BP and runs in sequence up to 169 for B, with mais on the even button and menos
        ' on the odd one.
        If RadioButton128.Checked = True Then pmais += 1
        If RadioButton129.Checked = True Then pmenos += 1
        If RadioButton130.Checked = True Then pcmais += 1
        If RadioButton131.Checked = True Then pcmenos += 1
        If RadioButton132.Checked = True Then cmais += 1
        If RadioButton133.Checked = True Then cmenos += 1
        If RadioButton152.Checked = True Then bpmais += 1
        If RadioButton153.Checked = True Then bpmenos += 1
        If RadioButton154.Checked = True Then fmais += 1
        If RadioButton155.Checked = True Then fmenos += 1
        If RadioButton156.Checked = True Then rmais += 1
        If RadioButton157.Checked = True Then rmenos += 1
        If RadioButton158.Checked = True Then igmais += 1
        If RadioButton159.Checked = True Then igmenos += 1
        If RadioButton160.Checked = True Then tamais += 1
        If RadioButton161.Checked = True Then tamenos += 1
        If RadioButton162.Checked = True Then idmais += 1
        If RadioButton163.Checked = True Then idmenos += 1
        If RadioButton164.Checked = True Then emais += 1
        If RadioButton165.Checked = True Then emenos += 1
        If RadioButton166.Checked = True Then vbmais += 1
        If RadioButton167.Checked = True Then vbmenos += 1
        If RadioButton168.Checked = True Then bmais += 1
        If RadioButton169.Checked = True Then bmenos += 1

        ' Combo answers are compared as whole strings. An item's text must match these literals
        ' exactly, including accents and spacing, or it scores nothing.
        If ComboBox8.Text = "Yin +" Then yyin += 1
        If ComboBox8.Text = "Yang +" Then yyang += 1
        ' A "Yin -" answer is scored as Yang and a "Yang -" answer as Yin. These fields therefore
        ' push the balance to the side opposite the word they show. ComboBox8's "+" answers count
        ' for the side they name.
        If humo.Text = "Yin -" Then yyang += 1
        If humo.Text = "Yang -" Then yyin += 1

        ' A worked case for the three inverted fields: with humo = "Yin -", funca = "Yang -" and
        ' lesa = "Yin -", these six lines add 2 to yyang and 1 to yyin.
        If funca.Text = "Yin -" Then yyang += 1
        If funca.Text = "Yang -" Then yyin += 1
        If lesa.Text = "Yin -" Then yyang += 1
        If lesa.Text = "Yang -" Then yyin += 1



        ' Frio counts toward Yin and Calor toward Yang.
        If ComboBox12.Text = "Frio" Then yyin += 1
        If ComboBox12.Text = "Calor" Then yyang += 1
        ' Trim removes surrounding blanks before the comparison. The text inside must still match
        ' exactly.
        If Trim(emoco.Text) = "Raiva" Then fmais += 1
        If Trim(emoco.Text) = "Alegria" Then cmais += 1
        ' In a single-line If, every statement after Then joined by ":" is conditional. This
        ' answer therefore adds to both bpmais and cmenos, and the same holds for every
        ' multi-statement line below.
        If Trim(emoco.Text) = "Preocupação" Then bpmais += 1 : cmenos += 1
        ' Tristeza adds one deficiency point to both cmenos and pmenos.
        If Trim(emoco.Text) = "Tristeza" Then cmenos += 1 : pmenos += 1
        ' Medo pairs a lung deficiency point with a kidney excess point, adding to pmenos and
        ' rmais.
        If Trim(emoco.Text) = "Medo" Then pmenos += 1 : rmais += 1
        ' Complexion colour: Esverdeado and Avermelhado add excess points to fmais and cmais.
        ' Amarelado, Pálido and Enegrecido add deficiency points to bpmenos, cmenos and rmenos.
        If Trim(ComboBox3.Text) = "Esverdeado" Then fmais += 1
        If Trim(ComboBox3.Text) = "Amarelado" Then bpmenos += 1
        If Trim(ComboBox3.Text) = "Avermelhado" Then cmais += 1
        If Trim(ComboBox3.Text) = "Pálido" Then cmenos += 1
        If Trim(ComboBox3.Text) = "Enegrecido" Then rmenos += 1

        ' ComboBox2 and ComboBox21 share some answer words but score them differently. "Amargo"
        ' here adds to both fmais and vbmais, while in ComboBox21 it adds only to cmais. Keep the
        ' two tables apart when editing either one.
        If Trim(ComboBox2.Text) = "Amargo" Then fmais += 1 : vbmais += 1
        ' "Doce" here adds deficiency points to bpmenos and emenos. In ComboBox21, by contrast,
        ' "Doce" adds to bpmais.
        If Trim(ComboBox2.Text) = "Doce" Then bpmenos += 1 : emenos += 1
        If Trim(ComboBox2.Text) = "Ácido e pútrido" Then emenos += 1
        If Trim(ComboBox2.Text) = "Ausência de paladar" Then bpmenos += 1
        If Trim(ComboBox2.Text) = "Picante" Then pmais += 1

        ' "Picante" adds to pmais in ComboBox2 but to pmenos here. The bare "Ácido" matches only
        ' here; ComboBox2 expects the longer "Ácido e pútrido".
        If Trim(ComboBox21.Text) = "Amargo" Then cmais += 1
        If Trim(ComboBox21.Text) = "Doce" Then bpmais += 1
        If Trim(ComboBox21.Text) = "Ácido" Then fmais += 1
        If Trim(ComboBox21.Text) = "Salgado" Then rmenos += 1
        If Trim(ComboBox21.Text) = "Picante" Then pmenos += 1

        ' comodorm holds one value, so at most one of these sleep answers scores per run.
        If Trim(comodorm.Text) = "Insônia" Then emais += 1 : rmais += 1 : cmais += 1
        ' Because the whole trimmed string is compared, "Insônia" does not match the longer
        ' "Insônia com palpitações" answer. Each phrase scores only its own line, so this answer
        ' adds to cmenos and bpmenos and nothing from the line above.
        If Trim(comodorm.Text) = "Insônia com palpitações" Then cmenos += 1 : bpmenos += 1
        ' The mucus or food-stagnation insomnia answer scores deficiency points for VB and E
        ' instead of the excess points the plain "Insônia" answer gives.
        If Trim(comodorm.Text) = "Insônia por acumulo de mucosidade ou estagnação de alimentos" Then vbmenos += 1 : emenos += 1

        ' This plain hypersomnia answer moves the overall balance toward Yin. The two longer
        ' hypersomnia answers below feed organ tallies instead.
        If Trim(comodorm.Text) = "Hipersônia ou sonolência" Then yyin += 1
        ' This long literal must match the list item character for character to score.
        If Trim(comodorm.Text) = "Sonolência ou hipersônia com fadiga que dorme-se ao fechar os olhos e desperta-se ao ser chamado" Then cmenos += 1 : rmenos += 1
        ' Acute febrile "comatose sleep" adds excess points to both cmais and pcmais. It is one of
        ' the few answers outside the radio grids and lists that touch the PC tallies.
        If Trim(comodorm.Text) = "Hipersônia em doença aguda febril 'sono comatoso'" Then cmais += 1 : pcmais += 1

        ' The four descriptive throat answers each add to both pmais and emais. The
        ' ulcer-with-spots variant on the next line also adds a deficiency point to bpmenos.
        If Trim(ComboBox7.Text) = "Garganta avermelhada, inchada e dolorida" Then pmais += 1 : emais += 1
        If Trim(ComboBox7.Text) = "Garganta com úlcera e manchas avermelhadas ou brancas" Then pmais += 1 : emais += 1 : bpmenos += 1
        If Trim(ComboBox7.Text) = "Garganta com cor avermelhada, fresca e recente" Then pmais += 1 : emais += 1
        If Trim(ComboBox7.Text) = "Garganta de cor vermelha clara sem edema mas que não melhora rapidamente" Then pmais += 1 : emais += 1

        ' ComboBox7 holds one value, so only one throat answer scores, even where several lines
        ' add the same point.
        If Trim(ComboBox7.Text) = "Dor de garganta" Then igmais += 1
        ' These shorter throat answers add one point each. "Dor de garganta" is the only throat
        ' answer that scores IG, and "Garganta avermelhada" here differs from the longer
        ' reddened-throat answer above, which adds to emais as well.
        If Trim(ComboBox7.Text) = "Garganta avermelhada" Then pmais += 1
        If Trim(ComboBox7.Text) = "Garganta com úlcera" Then emais += 1
        If Trim(ComboBox7.Text) = "Amigdalite" Then pmais += 1
        If Trim(ComboBox7.Text) = "Manchas amarelas ou brancas" Then emais += 1
        If Trim(ComboBox7.Text) = "Laringite" Then emais += 1
        If Trim(ComboBox7.Text) = "Faringite" Then emais += 1


        ' Some dream answers move the overall balance and others move a single organ tally. Only
        ' one dream answer can match per run.
        If Trim(comosaosonhos.Text) = "Sonho no qual se atravessa uma pavorosa extensão de água e sonhos e que se cai" Then yyin += 1
        If Trim(comosaosonhos.Text) = "Sonho com incêndio e sonhos em que se levanta vôo" Then yyang += 1
        If Trim(comosaosonhos.Text) = "Sonho que mata um ao outro" Then yyin += 1
        If Trim(comosaosonhos.Text) = "Sonhar que se faz uma dádiva" Then
        End If
        If Trim(comosaosonhos.Text) = "Sonho com choro ou choroso" Then pmais += 1
        ' The judgement, suicide and combat dreams all add to vbmenos.
        If Trim(comosaosonhos.Text) = "Sonho com julgamentos (acusações)" Then vbmenos += 1
        If Trim(comosaosonhos.Text) = "Sonho com suicídio" Then vbmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos com água ou que está nadando ou de afogamento" Then rmais += 1
        ' The cigarette, volcano, frightening and excessive dream answers each add one point to
        ' cmenos. "Sonhos(excessivos)" has no space before the bracket and must match that
        ' exactly.
        If Trim(comosaosonhos.Text) = "Sonho com cigarros" Then cmenos += 1
        If Trim(comosaosonhos.Text) = "Sonho com erupção de vulcões" Then cmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos assustadores que o despertam" Then cmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos(excessivos)" Then cmenos += 1
        ' The house-building, hunger, mountain-abyss and swamp dreams all add to bpmenos. The
        ' lack-of-food and "que se constrói casas" answers further down are separate literals with
        ' the same effect.
        If Trim(comosaosonhos.Text) = "Sonho com construção de casa" Then bpmenos += 1
        If Trim(comosaosonhos.Text) = "Sonho que está faminto" Then bpmenos += 1
        If Trim(comosaosonhos.Text) = "Sonho com abismos nas montanhas" Then bpmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos com pântanos" Then bpmenos += 1
        If Trim(comosaosonhos.Text) = "Sonho de raiva" Then fmais += 1
        If Trim(comosaosonhos.Text) = "Sonho que está cantando e sentindo muito peso" Then bpmais += 1
        If Trim(comosaosonhos.Text) = "Sonho com campo aberto" Then igmenos += 1
        ' The dried-plant and fresh-plant odour answers differ by one word and are separate
        ' literals. Both add to fmenos.
        If Trim(comosaosonhos.Text) = "Sonhos de odor de cogumelo e plantas secas" Then fmenos += 1
        If Trim(comosaosonhos.Text) = "Na primavera sonha-se que está escondendo debaixo de uma árvore sem ousar se levantar" Then fmenos += 1
        If Trim(comosaosonhos.Text) = "Sonho de luto" Then pmais += 1
        If Trim(comosaosonhos.Text) = "Sonho com assassinato" Then pmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos com coisas brancas e ferimentos sangrentos" Then pmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos de multidão aglomerada" Then
        End If
        If Trim(comosaosonhos.Text) = "Sonhos de combates" Then vbmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos de navegação e de afogamento" Then rmais += 1
        If Trim(comosaosonhos.Text) = "Sonhos de insuficiência de alimento" Then bpmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos de que se constrói casas" Then bpmenos += 1
        If Trim(comosaosonhos.Text) = "Sonho agitado" Then fmais += 1
        If Trim(comosaosonhos.Text) = "Sonho com suor e temor ao vento" Then fmais += 1
        If Trim(comosaosonhos.Text) = "Sonho com florestas e montanhas" Then fmenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos com odor de cogumelo e plantas frescas" Then fmenos += 1
        If Trim(comosaosonhos.Text) = "Sonho com angustia" Then pmais += 1
        If Trim(comosaosonhos.Text) = "Sonho que está tendo uma longa refeição" Then emenos += 1
        If Trim(comosaosonhos.Text) = "Sonhos com risos" Then cmais += 1
        ' This is the only dream answer that touches an ID tally, adding to idmenos.
        If Trim(comosaosonhos.Text) = "Sonho com uma grande cidade" Then idmenos += 1

        ' One appetite answer can add points to up to four tallies at once, as with the
        ' greasy-food aversion below.
        If Trim(ComboBox16.Text) = "Aversão à comida pelas grávidas" Then emenos += 1
        If Trim(ComboBox16.Text) = "Aversão às comidas gordurosas e oleosas" Then fmais += 1 : vbmais += 1 : emais += 1 : bpmais += 1
        ' The voracious-hunger answer and the two empty-stomach answers add to emais. The
        ' heavy-eating-with-diarrhoea answer adds to bpmenos instead.
        If Trim(ComboBox16.Text) = "Apetite voraz ou sensação de fome que se manifesta logo após comer" Then emais += 1
        If Trim(ComboBox16.Text) = "Sensação de vazio no estômago mas sem apetite" Then emais += 1
        If Trim(ComboBox16.Text) = "Sensação de vazio no estômago mas com pouco apetite" Then emais += 1
        If Trim(ComboBox16.Text) = "Muita fome e muita ingestão de alimentos, mas acompanhada de diarréia e de indigestão" Then bpmenos += 1
        If Trim(ComboBox16.Text) = "Costume de comer arroz cru, terra e outras coisas estranhas" Then
        End If
        ' Both prolonged-illness appetite answers add one deficiency point each to bpmenos and
        ' emenos.
        If Trim(ComboBox16.Text) = "No decorrer da doença ocorrer à diminuição da quantidade do alimento" Then bpmenos += 1 : emenos += 1
        If Trim(ComboBox16.Text) = "Numa doença prolongada, o cliente que já não come, de repente passa a comer exageradamente" Then bpmenos += 1 : emenos += 1

        ' Thirst answers either move the overall balance or add to a single organ tally.
        If Trim(ComboBox20.Text) = "Muita sede com desejo de beber água fria" Then yyang += 1
        If Trim(ComboBox20.Text) = "Sede, mas sem muito desejo de tomar água" Then yyang += 1
        If Trim(ComboBox20.Text) = "Sede com desejo de molhar a boca, mas sem desejo de engolir a água" Then yyin += 1
        If Trim(ComboBox20.Text) = "Muita sede com desejos de tomar muita água e acompanhada de abundância de urina" Then bpmenos += 1
        ' The trimmed hearing answer is compared in full, so "Zumbido", "Zumbido com início
        ' gradual" and the other tinnitus answers are all distinct. Only the bare "Zumbido"
        ' spreads points over four tallies.
        If Trim(quesenteouvidos.Text) = "Acúfenos" Then fmais += 1
        If Trim(quesenteouvidos.Text) = "Tinidos" Then fmais += 1
        If Trim(quesenteouvidos.Text) = "Surdez crônica" Then rmais += 1 : cmenos += 1
        ' This hearing answer touches three organ tallies and also adds a Yin point.
        If Trim(quesenteouvidos.Text) = "Surdez" Then vbmenos += 1 : idmenos += 1 : tamenos += 1 : yyin += 1

        If Trim(quesenteouvidos.Text) = "Ouve mas não entende" Then idmenos += 1
        If Trim(quesenteouvidos.Text) = "Zumbido de aparecimento brutal" Then rmenos += 1
        If Trim(quesenteouvidos.Text) = "Diminuição da audição" Then rmais += 1
        If Trim(quesenteouvidos.Text) = "Zumbido que diminui com pressão sobre a orelha" Then rmais += 1
        ' This literal has two spaces between its first two words. The list item must contain the
        ' same double space to add the vbmais point.
        If Trim(quesenteouvidos.Text) = "Secreção  purulenta do ouvido" Then vbmais += 1
        ' Adds one excess point to rmais and one deficiency point to each of idmenos, tamenos and
        ' vbmenos.
        If Trim(quesenteouvidos.Text) = "Zumbido" Then rmais += 1 : idmenos += 1 : tamenos += 1 : vbmenos += 1
        If Trim(quesenteouvidos.Text) = "Zumbido com início gradual" Then rmais += 1
        If Trim(quesenteouvidos.Text) = "Ruído baixo e agudo como água corrente" Then rmais += 1

        'Acrescentamos tambem mais um macete, os pontos sugeridos pelo problema.........
        Dim j As Integer

        Dim Sl As Integer


        ' tot and taka collect the overall Yin and Yang marks at the end of the routine.
        Dim tot As String
        ' result serves only as the counter of the mark-building loops further down. Each For loop
        ' sets it to 0 again when it starts.
        Dim result As Double
        Dim taka As String

        Dim y As Integer

        ' Clears the suggested-point slots that the checkbox block fills from index conta. The
        ' loop writes index 100, so pon must have at least 101 elements.
        For y = 0 To 100
            ' After this routine, pon holds the suggested points at indices 0 to conta - 1, and
            ' every slot from conta to 100 is an empty string.
            pon(y) = ""
        Next



        ' Each dorpaciente row is read at sub-items 0 to 8, so every row must have at least nine
        ' columns or SubItems throws. Columns 1, 3, 5 and 7 hold an organ code, and the column
        ' after each holds its "+" or "-" sign.
        Dim sss(10) As String
        ' With no rows the loop body never runs and the list adds nothing. A row that repeats the
        ' same organ and sign in two column pairs scores twice. For example, F and "+" in columns
        ' 1–2 and again in 3–4 add 2 to fmais.
        For Sl = 0 To dorpaciente.Items.Count - 1
            sss(0) = dorpaciente.Items(Sl).SubItems(0).Text
            sss(1) = dorpaciente.Items(Sl).SubItems(1).Text
            sss(2) = dorpaciente.Items(Sl).SubItems(2).Text
            sss(3) = dorpaciente.Items(Sl).SubItems(3).Text
            sss(4) = dorpaciente.Items(Sl).SubItems(4).Text
            sss(5) = dorpaciente.Items(Sl).SubItems(5).Text
            sss(6) = dorpaciente.Items(Sl).SubItems(6).Text
            sss(7) = dorpaciente.Items(Sl).SubItems(7).Text
            sss(8) = dorpaciente.Items(Sl).SubItems(8).Text
            ' An organ code with a sign other than "+" or "-", or an unknown code, adds nothing.
            If sss(1) = "ID" And sss(2) = "+" Then idmais += 1
            If sss(1) = "ID" And sss(2) = "-" Then idmenos += 1
            If sss(1) = "VB" And sss(2) = "+" Then vbmais += 1
            If sss(1) = "VB" And sss(2) = "-" Then vbmenos += 1
            If sss(1) = "B" And sss(2) = "+" Then bmais += 1
            If sss(1) = "B" And sss(2) = "-" Then bmenos += 1
            If sss(1) = "C" And sss(2) = "+" Then cmais += 1
            If sss(1) = "C" And sss(2) = "-" Then cmenos += 1
            If sss(1) = "F" And sss(2) = "+" Then fmais += 1
            If sss(1) = "F" And sss(2) = "-" Then fmenos += 1
            If sss(1) = "R" And sss(2) = "+" Then rmais += 1
            If sss(1) = "R" And sss(2) = "-" Then rmenos += 1
            If sss(1) = "IG" And sss(2) = "+" Then igmais += 1
            If sss(1) = "IG" And sss(2) = "-" Then igmenos += 1
            If sss(1) = "E" And sss(2) = "+" Then emais += 1
            If sss(1) = "E" And sss(2) = "-" Then emenos += 1
            If sss(1) = "TA" And sss(2) = "+" Then tamais += 1
            If sss(1) = "TA" And sss(2) = "-" Then tamenos += 1
            If sss(1) = "P" And sss(2) = "+" Then pmais += 1
            If sss(1) = "P" And sss(2) = "-" Then pmenos += 1
            If sss(1) = "BP" And sss(2) = "+" Then bpmais += 1
            If sss(1) = "BP" And sss(2) = "-" Then bpmenos += 1
            If sss(1) = "PC" And sss(2) = "+" Then pcmais += 1
            If sss(1) = "PC" And sss(2) = "-" Then pcmenos += 1

            ' The same twelve-code table is applied to the second column pair, with the code in
            ' column 3 and the sign in column 4.
            If sss(3) = "ID" And sss(4) = "+" Then idmais += 1
            If sss(3) = "ID" And sss(4) = "-" Then idmenos += 1
            If sss(3) = "VB" And sss(4) = "+" Then vbmais += 1
            If sss(3) = "VB" And sss(4) = "-" Then vbmenos += 1
            If sss(3) = "B" And sss(4) = "+" Then bmais += 1
            If sss(3) = "B" And sss(4) = "-" Then bmenos += 1
            If sss(3) = "C" And sss(4) = "+" Then cmais += 1
            If sss(3) = "C" And sss(4) = "-" Then cmenos += 1
            If sss(3) = "F" And sss(4) = "+" Then fmais += 1
            If sss(3) = "F" And sss(4) = "-" Then fmenos += 1
            If sss(3) = "R" And sss(4) = "+" Then rmais += 1
            If sss(3) = "R" And sss(4) = "-" Then rmenos += 1
            If sss(3) = "IG" And sss(4) = "+" Then igmais += 1
            If sss(3) = "IG" And sss(4) = "-" Then igmenos += 1
            If sss(3) = "E" And sss(4) = "+" Then emais += 1
            If sss(3) = "E" And sss(4) = "-" Then emenos += 1
            If sss(3) = "TA" And sss(4) = "+" Then tamais += 1
            If sss(3) = "TA" And sss(4) = "-" Then tamenos += 1
            If sss(3) = "P" And sss(4) = "+" Then pmais += 1
            If sss(3) = "P" And sss(4) = "-" Then pmenos += 1
            If sss(3) = "BP" And sss(4) = "+" Then bpmais += 1
            If sss(3) = "BP" And sss(4) = "-" Then bpmenos += 1
            If sss(3) = "PC" And sss(4) = "+" Then pcmais += 1
            If sss(3) = "PC" And sss(4) = "-" Then pcmenos += 1

            ' Third column pair: code in column 5, sign in column 6.
            If sss(5) = "ID" And sss(6) = "+" Then idmais += 1
            If sss(5) = "ID" And sss(6) = "-" Then idmenos += 1
            If sss(5) = "VB" And sss(6) = "+" Then vbmais += 1
            If sss(5) = "VB" And sss(6) = "-" Then vbmenos += 1
            If sss(5) = "B" And sss(6) = "+" Then bmais += 1
            If sss(5) = "B" And sss(6) = "-" Then bmenos += 1
            If sss(5) = "C" And sss(6) = "+" Then cmais += 1
            If sss(5) = "C" And sss(6) = "-" Then cmenos += 1
            If sss(5) = "F" And sss(6) = "+" Then fmais += 1
            If sss(5) = "F" And sss(6) = "-" Then fmenos += 1
            If sss(5) = "R" And sss(6) = "+" Then rmais += 1
            If sss(5) = "R" And sss(6) = "-" Then rmenos += 1
            If sss(5) = "IG" And sss(6) = "+" Then igmais += 1
            If sss(5) = "IG" And sss(6) = "-" Then igmenos += 1
            If sss(5) = "E" And sss(6) = "+" Then emais += 1
            If sss(5) = "E" And sss(6) = "-" Then emenos += 1
            If sss(5) = "TA" And sss(6) = "+" Then tamais += 1
            If sss(5) = "TA" And sss(6) = "-" Then tamenos += 1
            If sss(5) = "P" And sss(6) = "+" Then pmais += 1
            If sss(5) = "P" And sss(6) = "-" Then pmenos += 1
            If sss(5) = "BP" And sss(6) = "+" Then bpmais += 1
            If sss(5) = "BP" And sss(6) = "-" Then bpmenos += 1
            If sss(5) = "PC" And sss(6) = "+" Then pcmais += 1
            If sss(5) = "PC" And sss(6) = "-" Then pcmenos += 1

            ' Fourth column pair: code in column 7, sign in column 8. A single row can therefore
            ' add up to four points.
            If sss(7) = "ID" And sss(8) = "+" Then idmais += 1
            If sss(7) = "ID" And sss(8) = "-" Then idmenos += 1
            If sss(7) = "VB" And sss(8) = "+" Then vbmais += 1
            If sss(7) = "VB" And sss(8) = "-" Then vbmenos += 1
            If sss(7) = "B" And sss(8) = "+" Then bmais += 1
            If sss(7) = "B" And sss(8) = "-" Then bmenos += 1
            If sss(7) = "C" And sss(8) = "+" Then cmais += 1
            If sss(7) = "C" And sss(8) = "-" Then cmenos += 1
            If sss(7) = "F" And sss(8) = "+" Then fmais += 1
            If sss(7) = "F" And sss(8) = "-" Then fmenos += 1
            If sss(7) = "R" And sss(8) = "+" Then rmais += 1
            If sss(7) = "R" And sss(8) = "-" Then rmenos += 1
            If sss(7) = "IG" And sss(8) = "+" Then igmais += 1
            If sss(7) = "IG" And sss(8) = "-" Then igmenos += 1
            If sss(7) = "E" And sss(8) = "+" Then emais += 1
            If sss(7) = "E" And sss(8) = "-" Then emenos += 1
            If sss(7) = "TA" And sss(8) = "+" Then tamais += 1
            If sss(7) = "TA" And sss(8) = "-" Then tamenos += 1
            If sss(7) = "P" And sss(8) = "+" Then pmais += 1
            If sss(7) = "P" And sss(8) = "-" Then pmenos += 1
            If sss(7) = "BP" And sss(8) = "+" Then bpmais += 1
            If sss(7) = "BP" And sss(8) = "-" Then bpmenos += 1
            If sss(7) = "PC" And sss(8) = "+" Then pcmais += 1
            If sss(7) = "PC" And sss(8) = "-" Then pcmenos += 1

        Next

        ' Each ticked sign adds a fixed point. Several boxes add to two tallies at once, and some
        ' move the overall balance instead of an organ.
        If CheckBox67.Checked = True Then rmais += 1
        If CheckBox66.Checked = True Then rmenos += 1
        If CheckBox65.Checked = True Then fmais += 1
        If CheckBox70.Checked = True Then fmenos += 1
        If CheckBox69.Checked = True Then emais += 1
        If CheckBox68.Checked = True Then emenos += 1
        If CheckBox73.Checked = True Then emenos += 1
        If CheckBox72.Checked = True Then emenos += 1
        If CheckBox71.Checked = True Then emais += 1
        ' In this IG group, CheckBox76 and CheckBox74 add to igmais, and CheckBox75, CheckBox79
        ' and CheckBox78 add to igmenos.
        If CheckBox76.Checked = True Then igmais += 1
        If CheckBox75.Checked = True Then igmenos += 1
        If CheckBox74.Checked = True Then igmais += 1
        If CheckBox79.Checked = True Then igmenos += 1
        If CheckBox78.Checked = True Then igmenos += 1
        If CheckBox77.Checked = True Then pmais += 1
        If CheckBox84.Checked = True Then pmenos += 1
        If CheckBox83.Checked = True Then cmais += 1
        If CheckBox82.Checked = True Then cmenos += 1
        If CheckBox81.Checked = True Then pmais += 1
        If CheckBox86.Checked = True Then rmais += 1
        If CheckBox85.Checked = True Then rmenos += 1
        If CheckBox1.Checked = True Then fmais += 1
        If CheckBox2.Checked = True Then cmais += 1
        If CheckBox6.Checked = True Then fmais += 1
        If CheckBox5.Checked = True Then rmais += 1
        ' CheckBox10, CheckBox9 and CheckBox7 each add to both fmais and rmais, while CheckBox8
        ' adds to both deficiency tallies. Ticking all four gives fmais 3, rmais 3, fmenos 1 and
        ' rmenos 1.
        If CheckBox10.Checked = True Then fmais += 1 : rmais += 1
        If CheckBox9.Checked = True Then fmais += 1 : rmais += 1
        If CheckBox8.Checked = True Then rmenos += 1 : fmenos += 1
        If CheckBox7.Checked = True Then fmais += 1 : rmais += 1
        If CheckBox14.Checked = True Then bpmenos += 1
        If CheckBox13.Checked = True Then emais += 1
        If CheckBox257.Checked = True Then cmais += 1
        If CheckBox12.Checked = True Then bpmais += 1
        If CheckBox11.Checked = True Then bpmais += 1
        If CheckBox18.Checked = True Then bpmais += 1 : emais += 1
        If CheckBox17.Checked = True Then cmais += 1
        If CheckBox16.Checked = True Then rmais += 1
        If CheckBox15.Checked = True Then emais += 1
        If CheckBox19.Checked = True Then fmais += 1

        If CheckBox252.Checked = True Then bpmenos += 1
        If CheckBox117.Checked = True Then rmenos += 1
        ' CheckBox116 feeds the overall balance, while its neighbours feed kidney and liver
        ' tallies.
        If CheckBox116.Checked = True Then yyang += 1
        If CheckBox115.Checked = True Then rmais += 1
        If CheckBox114.Checked = True Then fmais += 1
        If CheckBox121.Checked = True Then
        End If
        If CheckBox120.Checked = True Then fmais += 1
        If CheckBox119.Checked = True Then
        End If
        If CheckBox118.Checked = True Then rmais += 1

        If CheckBox134.Checked = True Then rmenos += 1
        If CheckBox138.Checked = True Then rmenos += 1
        If CheckBox139.Checked = True Then fmais += 1
        If CheckBox153.Checked = True Then fmais += 1
        If CheckBox145.Checked = True Then
        End If
        If CheckBox144.Checked = True Then
        End If
        If CheckBox143.Checked = True Then
        End If
        If CheckBox142.Checked = True Then bpmenos += 1
        If CheckBox141.Checked = True Then fmais += 1
        ' CheckBox140 adds to yyang and CheckBox154 to yyin. Ticking both leaves the overall
        ' balance unchanged.
        If CheckBox140.Checked = True Then yyang += 1
        If CheckBox154.Checked = True Then yyin += 1
        If CheckBox155.Checked = True Then fmais += 1
        If CheckBox156.Checked = True Then rmais += 1
        If CheckBox157.Checked = True Then fmais += 1 : vbmais += 1

        If CheckBox177.Checked = True Then pmenos += 1
        ' CheckBox248, CheckBox176 and CheckBox175 each add to both emais and pmais. Ticking all
        ' three raises each tally by 3.
        If CheckBox248.Checked = True Then emais += 1 : pmais += 1
        If CheckBox176.Checked = True Then emais += 1 : pmais += 1
        If CheckBox175.Checked = True Then emais += 1 : pmais += 1
        ' These three lines together add exactly one point to pmais when either box or both are
        ' ticked, and none when both are clear.
        If CheckBox80.Checked = True And CheckBox250.Checked = True Then pmais += 1
        If CheckBox80.Checked = True And CheckBox250.Checked = False Then pmais += 1
        If CheckBox80.Checked = False And CheckBox250.Checked = True Then pmais += 1


        ' trism scores only on the exact text "Sim".
        If trism.Text = "Sim" Then fmais += 1 : emais += 1
        If CheckBox184.Checked = True Then bpmenos += 1
        If CheckBox183.Checked = True Then
        End If
        If CheckBox182.Checked = True Then
        End If
        If CheckBox181.Checked = True Then
        End If
        ' CheckBox180 adds to emais and bpmenos, while CheckBox179 adds to bpmais and emais. Both
        ' raise emais, but they push the BP tallies in opposite directions.
        If CheckBox180.Checked = True Then emais += 1 : bpmenos += 1
        If CheckBox179.Checked = True Then bpmais += 1 : emais += 1
        If CheckBox178.Checked = True Then fmais += 1

        ' This group feeds mostly E. With CheckBox191, 188, 246, 186, 185 and 112 all ticked,
        ' emais rises by 6, and CheckBox190 and 189 add 2 to rmais.
        If CheckBox191.Checked = True Then emais += 1
        If CheckBox190.Checked = True Then rmais += 1
        If CheckBox189.Checked = True Then rmais += 1
        If CheckBox188.Checked = True Then emais += 1
        If CheckBox246.Checked = True Then emais += 1
        If CheckBox187.Checked = True Then
        End If
        If CheckBox186.Checked = True Then emais += 1
        If CheckBox185.Checked = True Then emais += 1
        If CheckBox112.Checked = True Then emais += 1

        If CheckBox247.Checked = True Then emais += 1

        ' CheckBox198 adds deficiency points to both cmenos and tamenos.
        If CheckBox198.Checked = True Then cmenos += 1 : tamenos += 1
        ' Boxes 197 to 192 mostly feed the overall balance. CheckBox195 instead adds to bpmenos,
        ' and CheckBox194 adds to cmais and pmais.
        If CheckBox197.Checked = True Then yyang += 1
        If CheckBox196.Checked = True Then yyin += 1
        If CheckBox195.Checked = True Then bpmenos += 1
        If CheckBox194.Checked = True Then cmais += 1 : pmais += 1
        If CheckBox193.Checked = True Then yyang += 1
        If CheckBox104.Checked = True Then yyang += 1
        If CheckBox203.Checked = True Then yyin += 1
        If CheckBox202.Checked = True Then yyang += 1
        If CheckBox201.Checked = True Then yyang += 1
        If CheckBox200.Checked = True Then yyin += 1
        If CheckBox199.Checked = True Then
        End If
        If CheckBox192.Checked = True Then yyin += 1

        If CheckBox103.Checked = True Then
        End If
        If CheckBox87.Checked = True Then cmenos += 1
        If CheckBox88.Checked = True Then
        End If
        If CheckBox90.Checked = True Then pmenos += 1
        ' This group leans heavily on pmenos. CheckBox100, 96, 148 and 146 each pair a lung
        ' deficiency point with a kidney excess point, while CheckBox89 pairs it with a kidney
        ' deficiency point.
        If CheckBox89.Checked = True Then rmenos += 1 : pmenos += 1
        If CheckBox91.Checked = True Then pmenos += 1
        If CheckBox99.Checked = True Then yyang += 1
        If CheckBox100.Checked = True Then pmenos += 1 : rmais += 1
        If CheckBox105.Checked = True Then cmais += 1
        If CheckBox102.Checked = True Then cmenos += 1
        If CheckBox101.Checked = True Then cmenos += 1 : rmais += 1
        If CheckBox96.Checked = True Then pmenos += 1 : rmais += 1
        If CheckBox148.Checked = True Then pmenos += 1 : rmais += 1
        If CheckBox147.Checked = True Then yyang += 1
        If CheckBox93.Checked = True Then pmenos += 1
        If CheckBox94.Checked = True Then pmais += 1
        If CheckBox98.Checked = True Then pmenos += 1
        If CheckBox97.Checked = True Then pmais += 1
        If CheckBox146.Checked = True Then rmais += 1 : pmenos += 1
        If CheckBox92.Checked = True Then pmenos += 1
        If CheckBox205.Checked = True Then pmais += 1
        If CheckBox206.Checked = True Then pmais += 1
        If CheckBox95.Checked = True Then pmenos += 1
        If CheckBox151.Checked = True Then pmenos += 1
        If CheckBox150.Checked = True Then pmais += 1
        If CheckBox149.Checked = True Then pmenos += 1

        If CheckBox208.Checked = True Then pmais += 1
        If CheckBox207.Checked = True Then pmenos += 1
        If CheckBox209.Checked = True Then igmenos += 1
        ' CheckBox111 adds deficiency points to bpmenos and rmenos. CheckBox109 and CheckBox212
        ' below likewise add to two deficiency tallies each.
        If CheckBox111.Checked = True Then bpmenos += 1 : rmenos += 1
        If CheckBox110.Checked = True Then rmenos += 1
        If CheckBox109.Checked = True Then bpmenos += 1 : emenos += 1
        If CheckBox108.Checked = True Then igmenos += 1
        If CheckBox107.Checked = True Then igmais += 1
        If CheckBox214.Checked = True Then
        End If
        If CheckBox213.Checked = True Then igmais += 1
        If CheckBox212.Checked = True Then bpmenos += 1 : igmenos += 1
        If CheckBox106.Checked = True Then
        End If
        If CheckBox210.Checked = True Then
        End If
        ' CheckBox129 and CheckBox124 both add to bpmenos and rmais. CheckBox126 adds to rmais and
        ' bmais.
        If CheckBox129.Checked = True Then bpmenos += 1 : rmais += 1
        If CheckBox128.Checked = True Then yyin += 1
        If CheckBox126.Checked = True Then rmais += 1 : bmais += 1
        If CheckBox113.Checked = True Then yyang += 1
        If CheckBox125.Checked = True Then yyang += 1
        If CheckBox124.Checked = True Then rmais += 1 : bpmenos += 1
        If CheckBox123.Checked = True Then bmais += 1
        If CheckBox122.Checked = True Then rmenos += 1

        If CheckBox215.Checked = True Then rmais += 1
        ' Each ticked box appends its suggested points to pon at index conta and moves conta past
        ' them, in tick order. Nothing removes repeats: ticking CheckBox137 and CheckBox136 gives
        ' VC4, BP6, VC4, BP6 at indices 0 to 3. With every box ticked this block writes 33
        ' entries, indices 0 to 32, all inside the 0 to 100 range cleared above.
        If CheckBox137.Checked = True Then yyin += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox136.Checked = True Then yyin += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox249.Checked = True Then fmenos += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        ' CheckBox130 and CheckBox132 suggest VC6 instead of VC4 as their first point. Their
        ' second point is still BP6.
        If CheckBox130.Checked = True Then fmais += 1 : pon(conta) = "VC6" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox132.Checked = True Then yyin += 1 : pon(conta) = "VC6" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox133.Checked = True Then fmenos += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox218.Checked = True Then fmenos += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        ' rmenos is bumped between the two writes, but conta still advances twice, so this box
        ' also adds exactly two entries.
        If CheckBox135.Checked = True Then yyin += 1 : pon(conta) = "VC4" : rmenos += 1 : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox221.Checked = True Then
        End If
        ' CheckBox220 adds to yyang and not to yyin, unlike CheckBox137, 136, 135 and 225. Its
        ' suggested points are the same VC4 and BP6 pair.
        If CheckBox220.Checked = True Then yyang += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox219.Checked = True Then fmenos += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox223.Checked = True Then fmenos += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox224.Checked = True Then fmenos += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox225.Checked = True Then yyin += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        If CheckBox211.Checked = True Then rmais += 1 : pon(conta) = "VC4" : conta += 1 : pon(conta) = "BP6" : conta += 1
        ' From here on each box adds only VC4, so conta advances by one.
        If CheckBox227.Checked = True Then bpmenos += 1 : pon(conta) = "VC4" : conta += 1
        If CheckBox226.Checked = True Then bpmenos += 1 : pon(conta) = "VC4" : conta += 1
        If CheckBox228.Checked = True Then bpmais += 1 : pon(conta) = "VC4" : conta += 1
        If CheckBox222.Checked = True Then fmais += 1 : pon(conta) = "VC4" : conta += 1
        If CheckBox131.Checked = True Then rmais += 1 : pon(conta) = "VC4" : conta += 1

        ' CheckBox232 and CheckBox229 add to emais, and CheckBox231 and CheckBox230 add to emenos.
        ' Ticking all four adds 2 to each.
        If CheckBox232.Checked = True Then emais += 1
        If CheckBox231.Checked = True Then emenos += 1
        If CheckBox230.Checked = True Then emenos += 1
        If CheckBox229.Checked = True Then emais += 1
        If CheckBox216.Checked = True Then yyin += 1

        If CheckBox235.Checked = True Then emenos += 1
        ' CheckBox234 adds one excess point each to fmais, vbmais and emais.
        If CheckBox234.Checked = True Then fmais += 1 : vbmais += 1 : emais += 1
        If CheckBox233.Checked = True Then emais += 1
        If CheckBox217.Checked = True Then fmais += 1

        ' CheckBox241 adds to both emais and igmais. CheckBox239 and CheckBox238 each add to
        ' yyang.
        If CheckBox241.Checked = True Then emais += 1 : igmais += 1
        If CheckBox240.Checked = True Then emenos += 1
        If CheckBox239.Checked = True Then yyang += 1
        If CheckBox238.Checked = True Then yyang += 1

        If CheckBox237.Checked = True Then igmais += 1
        If CheckBox236.Checked = True Then pmais += 1

        ' CheckBox245 adds to fmais and rmais, and CheckBox242 adds deficiency points to cmenos
        ' and bpmenos.
        If CheckBox245.Checked = True Then fmais += 1 : rmais += 1
        If CheckBox242.Checked = True Then cmenos += 1 : bpmenos += 1
        If CheckBox243.Checked = True Then fmais += 1
        If CheckBox244.Checked = True Then yyin += 1
        If CheckBox204.Checked = True Then rmais += 1
        If CheckBox251.Checked = True Then fmais += 1

        ' The last block mixes organs freely. As a check, ticking CheckBox29 and CheckBox27 gives
        ' bmais 2, igmais 1 and idmais 1.
        If CheckBox4.Checked = True Then bpmenos += 1
        If CheckBox3.Checked = True Then bpmais += 1
        If CheckBox21.Checked = True Then cmais += 1
        If CheckBox20.Checked = True Then cmenos += 1
        If CheckBox32.Checked = True Then emenos += 1
        If CheckBox62.Checked = True Then cmais += 1
        If CheckBox33.Checked = True Then pmais += 1
        If CheckBox35.Checked = True Then pmais += 1
        If CheckBox34.Checked = True Then pmenos += 1
        If CheckBox25.Checked = True Then emais += 1
        If CheckBox24.Checked = True Then emenos += 1
        If CheckBox31.Checked = True Then bpmenos += 1
        If CheckBox23.Checked = True Then rmais += 1
        If CheckBox22.Checked = True Then bmenos += 1
        If CheckBox29.Checked = True Then bmais += 1 : igmais += 1 : idmais += 1
        If CheckBox28.Checked = True Then rmais += 1
        If CheckBox27.Checked = True Then bmais += 1
        If CheckBox26.Checked = True Then fmais += 1 : vbmais += 1
        If CheckBox30.Checked = True Then fmenos += 1
        If CheckBox53.Checked = True Then emais += 1
        If CheckBox52.Checked = True Then igmais += 1
        If CheckBox51.Checked = True Then emais += 1 : bpmais += 1
        If CheckBox50.Checked = True Then yyang += 1
        If CheckBox40.Checked = True Then emais += 1
        If CheckBox41.Checked = True Then emais += 1
        If CheckBox37.Checked = True Then bpmenos += 1
        If CheckBox36.Checked = True Then pmais += 1
        If CheckBox49.Checked = True Then bpmenos += 1
        If CheckBox48.Checked = True Then bpmenos += 1
        If CheckBox39.Checked = True Then rmais += 1
        If CheckBox47.Checked = True Then bpmais += 1 : emais += 1
        If CheckBox46.Checked = True Then fmais += 1 : vbmais += 1
        If CheckBox61.Checked = True Then emais += 1 : rmais += 1
        If CheckBox60.Checked = True Then emais += 1
        If CheckBox59.Checked = True Then emais += 1
        If CheckBox58.Checked = True Then fmais += 1
        If CheckBox44.Checked = True Then bpmenos += 1
        If CheckBox45.Checked = True Then bpmenos += 1
        If CheckBox42.Checked = True Then fmais += 1
        If CheckBox38.Checked = True Then fmais += 1
        ' CheckBox57 adds to both bpmenos and rmenos, CheckBox56 to emais and cmais, and
        ' CheckBox64 to bpmais and rmais.
        If CheckBox57.Checked = True Then bpmenos += 1 : rmenos += 1
        If CheckBox56.Checked = True Then emais += 1 : cmais += 1
        If CheckBox43.Checked = True Then cmais += 1
        If CheckBox55.Checked = True Then cmais += 1
        If CheckBox54.Checked = True Then cmais += 1
        If CheckBox64.Checked = True Then bpmais += 1 : rmais += 1
        If CheckBox63.Checked = True Then cmais += 1


        ' Only slots 10 to 15 of g are used. They hold the three code-and-sign pairs of the
        ' current row and are overwritten on every pass.
        Dim g(20) As String

        ' Each sintomaspaciente row is read at sub-items 1 to 4, 6 and 7, so rows need at least
        ' eight columns. Column 5 is never scored. The pairs scored are (1,2), (3,4) and (6,7).
        For j = 0 To sintomaspaciente.Items.Count - 1
            g(10) = sintomaspaciente.Items(j).SubItems(1).Text
            g(11) = sintomaspaciente.Items(j).SubItems(2).Text
            g(12) = sintomaspaciente.Items(j).SubItems(3).Text
            g(13) = sintomaspaciente.Items(j).SubItems(4).Text
            g(14) = sintomaspaciente.Items(j).SubItems(6).Text
            g(15) = sintomaspaciente.Items(j).SubItems(7).Text
            ' Only the first pair can move the overall balance: "+" "+" counts as Yang and "-" "-"
            ' as Yin. The other pairs only feed organ tallies.
            If g(10) = "+" And g(11) = "+" Then yyang += 1
            If g(10) = "-" And g(11) = "-" Then yyin += 1
            ' Column 1 does double duty: it holds either a sign for the overall-balance checks
            ' above or an organ code for these checks. A row with "+" in both columns 1 and 2 adds
            ' to yyang but to no organ.
            If g(10) = "F" And g(11) = "+" Then fmais += 1
            If g(10) = "F" And g(11) = "-" Then fmenos += 1
            ' Second pair, from sub-items 3 and 4. It feeds organ tallies only.
            If g(12) = "F" And g(13) = "+" Then fmais += 1
            If g(12) = "F" And g(13) = "-" Then fmenos += 1
            ' The third pair comes from sub-items 6 and 7, skipping sub-item 5.
            If g(14) = "F" And g(15) = "+" Then fmais += 1
            If g(14) = "F" And g(15) = "-" Then fmenos += 1
            If g(10) = "VB" And g(11) = "+" Then vbmais += 1
            If g(10) = "VB" And g(11) = "-" Then vbmenos += 1
            If g(12) = "VB" And g(13) = "+" Then vbmais += 1
            If g(12) = "VB" And g(13) = "-" Then vbmenos += 1
            If g(14) = "VB" And g(15) = "+" Then vbmais += 1
            If g(14) = "VB" And g(15) = "-" Then vbmenos += 1
            If g(10) = "C" And g(11) = "+" Then cmais += 1
            If g(10) = "C" And g(11) = "-" Then cmenos += 1
            If g(12) = "C" And g(13) = "+" Then cmais += 1
            If g(12) = "C" And g(13) = "-" Then cmenos += 1
            If g(14) = "C" And g(15) = "+" Then cmais += 1
            If g(14) = "C" And g(15) = "-" Then cmenos += 1
            If g(10) = "ID" And g(11) = "+" Then idmais += 1
            If g(10) = "ID" And g(11) = "-" Then idmenos += 1
            If g(12) = "ID" And g(13) = "+" Then idmais += 1
            If g(12) = "ID" And g(13) = "-" Then idmenos += 1
            If g(14) = "ID" And g(15) = "+" Then idmais += 1
            If g(14) = "ID" And g(15) = "-" Then idmenos += 1
            If g(10) = "PC" And g(11) = "+" Then pcmais += 1
            If g(10) = "PC" And g(11) = "-" Then pcmenos += 1
            If g(12) = "PC" And g(13) = "+" Then pcmais += 1
            If g(12) = "PC" And g(13) = "-" Then pcmenos += 1
            If g(14) = "PC" And g(15) = "+" Then pcmais += 1
            If g(14) = "PC" And g(15) = "-" Then pcmenos += 1
            If g(10) = "TA" And g(11) = "+" Then tamais += 1
            If g(10) = "TA" And g(11) = "-" Then tamenos += 1
            If g(12) = "TA" And g(13) = "+" Then tamais += 1
            If g(12) = "TA" And g(13) = "-" Then tamenos += 1
            If g(14) = "TA" And g(15) = "+" Then tamais += 1
            If g(14) = "TA" And g(15) = "-" Then tamenos += 1
            If g(10) = "E" And g(11) = "+" Then emais += 1
            If g(10) = "E" And g(11) = "-" Then emenos += 1
            If g(12) = "E" And g(13) = "+" Then emais += 1
            If g(12) = "E" And g(13) = "-" Then emenos += 1
            If g(14) = "E" And g(15) = "+" Then emais += 1
            If g(14) = "E" And g(15) = "-" Then emenos += 1
            If g(10) = "BP" And g(11) = "+" Then bpmais += 1
            If g(10) = "BP" And g(11) = "-" Then bpmenos += 1
            If g(12) = "BP" And g(13) = "+" Then bpmais += 1
            If g(12) = "BP" And g(13) = "-" Then bpmenos += 1
            If g(14) = "BP" And g(15) = "+" Then bpmais += 1
            If g(14) = "BP" And g(15) = "-" Then bpmenos += 1
            If g(10) = "P" And g(11) = "+" Then pmais += 1
            If g(10) = "P" And g(11) = "-" Then pmenos += 1
            If g(12) = "P" And g(13) = "+" Then pmais += 1
            If g(12) = "P" And g(13) = "-" Then pmenos += 1
            If g(14) = "P" And g(15) = "+" Then pmais += 1
            If g(14) = "P" And g(15) = "-" Then pmenos += 1
            If g(10) = "IG" And g(11) = "+" Then igmais += 1
            If g(10) = "IG" And g(11) = "-" Then igmenos += 1
            If g(12) = "IG" And g(13) = "+" Then igmais += 1
            If g(12) = "IG" And g(13) = "-" Then igmenos += 1
            If g(14) = "IG" And g(15) = "+" Then igmais += 1
            If g(14) = "IG" And g(15) = "-" Then igmenos += 1
            If g(10) = "R" And g(11) = "+" Then rmais += 1
            If g(10) = "R" And g(11) = "-" Then rmenos += 1
            If g(12) = "R" And g(13) = "+" Then rmais += 1
            If g(12) = "R" And g(13) = "-" Then rmenos += 1
            If g(14) = "R" And g(15) = "+" Then rmais += 1
            If g(14) = "R" And g(15) = "-" Then rmenos += 1
            If g(10) = "B" And g(11) = "+" Then bmais += 1
            If g(10) = "B" And g(11) = "-" Then bmenos += 1
            If g(12) = "B" And g(13) = "+" Then bmais += 1
            If g(12) = "B" And g(13) = "-" Then bmenos += 1
            If g(14) = "B" And g(15) = "+" Then bmais += 1
            If g(14) = "B" And g(15) = "-" Then bmenos += 1
        Next

        Myin.Text = ""
        Myang.Text = ""

        ' The PC and lung mark strings are reset again here. The fill loops only append, so these
        ' four must be empty before the loops run.
        pppma = ""
        pppme = ""
        pcma = ""
        pcme = ""
        ' By the fills below, MaskedTextBox12 shows the lung deficiency marks and MaskedTextBox11
        ' the lung excess marks. MaskedTextBox23 and MaskedTextBox24 show PC excess and
        ' deficiency.
        MaskedTextBox12.Text = ""
        MaskedTextBox11.Text = ""
        MaskedTextBox23.Text = ""
        MaskedTextBox24.Text = ""

        ' Display mapping used by the fills below. C uses 3 and 4, BP 5 and 6, F 15 and 16, R 19
        ' and 20, and IG 9 and 10. ID uses 2 for excess and 1 for deficiency, E uses 7 and 8, VB
        ' 13 and 14, TA 21 and 22, and B 17 and 18.
        MaskedTextBox3.Text = ""
        MaskedTextBox4.Text = ""
        MaskedTextBox5.Text = ""
        MaskedTextBox6.Text = ""
        MaskedTextBox15.Text = ""
        MaskedTextBox16.Text = ""
        MaskedTextBox19.Text = ""
        MaskedTextBox20.Text = ""
        MaskedTextBox9.Text = ""
        MaskedTextBox10.Text = ""
        MaskedTextBox2.Text = ""
        MaskedTextBox1.Text = ""
        MaskedTextBox7.Text = ""
        MaskedTextBox8.Text = ""
        MaskedTextBox13.Text = ""
        MaskedTextBox14.Text = ""
        MaskedTextBox17.Text = ""
        MaskedTextBox16.Text = ""
        MaskedTextBox21.Text = ""
        MaskedTextBox22.Text = ""
        ' idid starts as "" and the others as " ". Neither matches "yang" or "yin", so an organ
        ' left unanswered adds nothing below.
        idid = ""
        vbvb = " "
        bb = " "
        cc = " "
        ff = " "
        rr = " "
        igig = " "
        ee = " "
        tata = " "
        pp = " "
        bpbp = " "
        pcpc = " "

        ' For each organ two radio choices are combined. Only the first-option pair gives "yang";
        ' the other three combinations give "yin". If either group has nothing checked, the marker
        ' keeps its blank start value and the organ gets no point.
        If RadioButton1.Checked = True And RadioButton4.Checked = True Then idid = "yang"
        If RadioButton1.Checked = True And RadioButton6.Checked = True Then idid = "yin"
        If RadioButton2.Checked = True And RadioButton6.Checked = True Then idid = "yin"
        If RadioButton2.Checked = True And RadioButton4.Checked = True Then idid = "yin"
        ' VB follows the same rule as ID: RadioButton8 with RadioButton14 gives "yang", and any
        ' other pairing of the two groups gives "yin".
        If RadioButton8.Checked = True And RadioButton14.Checked = True Then vbvb = "yang"
        If RadioButton9.Checked = True And RadioButton13.Checked = True Then vbvb = "yin"
        If RadioButton9.Checked = True And RadioButton14.Checked = True Then vbvb = "yin"
        If RadioButton8.Checked = True And RadioButton13.Checked = True Then vbvb = "yin"
        If RadioButton10.Checked = True And RadioButton7.Checked = True Then bb = "yang"
        If RadioButton10.Checked = True And RadioButton3.Checked = True Then bb = "yin"
        If RadioButton11.Checked = True And RadioButton3.Checked = True Then bb = "yin"
        If RadioButton11.Checked = True And RadioButton7.Checked = True Then bb = "yin"
        If RadioButton23.Checked = True And RadioButton29.Checked = True Then cc = "yang"
        If RadioButton23.Checked = True And RadioButton28.Checked = True Then cc = "yin"
        If RadioButton24.Checked = True And RadioButton28.Checked = True Then cc = "yin"
        If RadioButton24.Checked = True And RadioButton29.Checked = True Then cc = "yin"
        ' For example, RadioButton21 with RadioButton26 sets ff to "yang" and adds one to fmais.
        ' RadioButton22 with RadioButton26 sets "yin" and adds one to fmenos.
        If RadioButton21.Checked = True And RadioButton26.Checked = True Then ff = "yang"
        If RadioButton21.Checked = True And RadioButton25.Checked = True Then ff = "yin"
        If RadioButton22.Checked = True And RadioButton25.Checked = True Then ff = "yin"
        If RadioButton22.Checked = True And RadioButton26.Checked = True Then ff = "yin"
        If RadioButton19.Checked = True And RadioButton17.Checked = True Then rr = "yang"
        If RadioButton19.Checked = True And RadioButton16.Checked = True Then rr = "yin"
        If RadioButton20.Checked = True And RadioButton16.Checked = True Then rr = "yin"
        If RadioButton20.Checked = True And RadioButton17.Checked = True Then rr = "yin"
        ' From IG onward the "yang" case is written second in each group of four. Line order
        ' matters only if more than one condition holds at once; then the last matching line sets
        ' the marker.
        If RadioButton38.Checked = True And RadioButton43.Checked = True Then igig = "yin"
        If RadioButton38.Checked = True And RadioButton44.Checked = True Then igig = "yang"
        If RadioButton39.Checked = True And RadioButton43.Checked = True Then igig = "yin"
        If RadioButton39.Checked = True And RadioButton44.Checked = True Then igig = "yin"
        If RadioButton36.Checked = True And RadioButton40.Checked = True Then ee = "yin"
        If RadioButton36.Checked = True And RadioButton41.Checked = True Then ee = "yang"
        If RadioButton37.Checked = True And RadioButton40.Checked = True Then ee = "yin"
        If RadioButton37.Checked = True And RadioButton41.Checked = True Then ee = "yin"
        If RadioButton34.Checked = True And RadioButton31.Checked = True Then tata = "yin"
        If RadioButton34.Checked = True And RadioButton32.Checked = True Then tata = "yang"
        If RadioButton35.Checked = True And RadioButton31.Checked = True Then tata = "yin"
        If RadioButton35.Checked = True And RadioButton32.Checked = True Then tata = "yin"
        If RadioButton53.Checked = True And RadioButton58.Checked = True Then pp = "yin"
        If RadioButton53.Checked = True And RadioButton59.Checked = True Then pp = "yang"
        If RadioButton54.Checked = True And RadioButton58.Checked = True Then pp = "yin"
        If RadioButton54.Checked = True And RadioButton59.Checked = True Then pp = "yin"
        If RadioButton51.Checked = True And RadioButton55.Checked = True Then bpbp = "yin"
        If RadioButton51.Checked = True And RadioButton56.Checked = True Then bpbp = "yang"
        If RadioButton52.Checked = True And RadioButton55.Checked = True Then bpbp = "yin"
        If RadioButton52.Checked = True And RadioButton56.Checked = True Then bpbp = "yin"
        If RadioButton49.Checked = True And RadioButton46.Checked = True Then pcpc = "yin"
        If RadioButton49.Checked = True And RadioButton47.Checked = True Then pcpc = "yang"
        If RadioButton50.Checked = True And RadioButton46.Checked = True Then pcpc = "yin"
        If RadioButton50.Checked = True And RadioButton47.Checked = True Then pcpc = "yin"

        ' Each organ gains at most one point from the paired radio grid, since its marker holds a
        ' single value.
        If idid = "yang" Then idmais += 1
        If idid = "yin" Then idmenos += 1
        If vbvb = "yang" Then vbmais += 1
        If vbvb = "yin" Then vbmenos += 1
        If bb = "yang" Then bmais += 1
        If bb = "yin" Then bmenos += 1
        If cc = "yang" Then cmais += 1
        If cc = "yin" Then cmenos += 1
        If ff = "yang" Then fmais += 1
        If ff = "yin" Then fmenos += 1
        If rr = "yang" Then rmais += 1
        If rr = "yin" Then rmenos += 1
        If igig = "yang" Then igmais += 1
        If igig = "yin" Then igmenos += 1
        If ee = "yang" Then emais += 1
        If ee = "yin" Then emenos += 1
        If tata = "yang" Then tamais += 1
        If tata = "yin" Then tamenos += 1
        If pp = "yang" Then pmais += 1
        If pp = "yin" Then pmenos += 1
        If bpbp = "yang" Then bpmais += 1
        If bpbp = "yin" Then bpmenos += 1
        If pcpc = "yang" Then pcmais += 1
        If pcpc = "yin" Then pcmenos += 1

        Myin.Text = ""
        Myang.Text = ""

        ' oyin and oyang are filled at the end only when their tally is above zero. Clearing them
        ' here keeps an all-zero result from showing an earlier run's marks.
        oyin.Text = ""
        oyang.Text = ""

        pppma = ""
        pppme = ""
        pcma = ""
        pcme = ""

        ' The o-prefixed labels mirror the masked boxes and are cleared for the same reason.
        ofmais.Text = ""
        ofmenos.Text = ""
        oigmais.Text = ""
        oigmenos.Text = ""
        ovbmais.Text = ""
        ovbmenos.Text = ""
        ormais.Text = ""
        ormenos.Text = ""
        obmais.Text = ""
        obmenos.Text = ""
        opmais.Text = ""
        opmenos.Text = ""
        oemais.Text = ""
        oemenos.Text = ""
        obpmais.Text = ""
        obpmenos.Text = ""
        ocmais.Text = ""
        ocmenos.Text = ""
        opcmais.Text = ""
        opcmenos.Text = ""
        otamais.Text = ""
        otamenos.Text = ""
        oidmais.Text = ""
        oidmenos.Text = ""

        ' Every display is cleared before the fills below because each fill runs only when its
        ' tally is above zero. Without the clear, a tally that dropped to zero would keep showing
        ' old marks.
        MaskedTextBox12.Text = ""
        MaskedTextBox11.Text = ""
        MaskedTextBox23.Text = ""
        MaskedTextBox24.Text = ""

        MaskedTextBox3.Text = ""
        MaskedTextBox4.Text = ""
        MaskedTextBox5.Text = ""
        MaskedTextBox6.Text = ""
        MaskedTextBox15.Text = ""
        MaskedTextBox16.Text = ""
        MaskedTextBox19.Text = ""
        MaskedTextBox20.Text = ""
        MaskedTextBox9.Text = ""
        MaskedTextBox10.Text = ""
        MaskedTextBox2.Text = ""
        MaskedTextBox1.Text = ""
        MaskedTextBox7.Text = ""
        MaskedTextBox8.Text = ""
        MaskedTextBox13.Text = ""
        MaskedTextBox14.Text = ""
        MaskedTextBox17.Text = ""
        MaskedTextBox16.Text = ""
        MaskedTextBox21.Text = ""
        MaskedTextBox22.Text = ""

        result = 0

        ' The loop runs pmenos times and appends "- " each pass. For pmenos = 3 the text is "- - -
        ' ", including a trailing space. Every organ below follows the same pattern, with "+ " for
        ' the mais tally.
        If pmenos > 0 Then
            For result = 0 To pmenos - 1
                pppme += "- "
            Next
            MaskedTextBox12.Text = pppme
            opmenos.Text = pppme
        End If
        ' pppma was emptied just above, so the text has exactly pmais pairs. For pmais = 2, both
        ' MaskedTextBox11 and opmais show "+ + ".
        If pmais > 0 Then
            For result = 0 To pmais - 1
                pppma += "+ "
            Next
            MaskedTextBox11.Text = pppma
            opmais.Text = pppma

        End If
        ' pcma and pcme were reset just before the masked boxes were cleared. Each PC fill
        ' therefore builds only this run's marks into MaskedTextBox23 or 24 and its o-prefixed
        ' label.
        If pcmais > 0 Then
            For result = 0 To pcmais - 1
                pcma += "+ "
            Next
            MaskedTextBox23.Text = pcma

            opcmais.Text = pcma

        End If
        If pcmenos > 0 Then
            For result = 0 To pcmenos - 1
                pcme += "- "
            Next
            MaskedTextBox24.Text = pcme

            opcmenos.Text = pcme

        End If
        ' cma and cme were emptied at the start of the routine and are not touched in between. For
        ' cmais = 1 and cmenos = 3, MaskedTextBox3 shows "+ " and MaskedTextBox4 shows "- - - ".
        If cmais > 0 Then
            For result = 0 To cmais - 1
                cma += "+ "
            Next
            MaskedTextBox3.Text = cma

            ocmais.Text = cma
        End If
        If cmenos > 0 Then
            For result = 0 To cmenos - 1
                cme += "- "
            Next
            MaskedTextBox4.Text = cme
            ocmenos.Text = cme
        End If
        ' bpma and bpme were emptied only at the start of the routine. They are safe to append to
        ' here because nothing between writes them.
        If bpmais > 0 Then
            For result = 0 To bpmais - 1
                bpma += "+ "
            Next
            MaskedTextBox5.Text = bpma
            obpmais.Text = bpma


        End If
        If bpmenos > 0 Then
            For result = 0 To bpmenos - 1
                bpme += "- "
            Next
            MaskedTextBox6.Text = bpme
            obpmenos.Text = bpme

        End If
        ' For fmais = 4, fma becomes "+ + + + ", eight characters with the trailing space, and is
        ' written to both MaskedTextBox15 and ofmais.
        If fmais > 0 Then
            For result = 0 To fmais - 1
                fma += "+ "
            Next
            MaskedTextBox15.Text = fma

            ofmais.Text = fma

        End If
        If fmenos > 0 Then
            For result = 0 To fmenos - 1
                fme += "- "
            Next
            MaskedTextBox16.Text = fme
            ofmenos.Text = fme

        End If
        ' Kidney marks go to MaskedTextBox19 and ormais for excess, and to MaskedTextBox20 and
        ' ormenos for deficiency.
        If rmais > 0 Then
            For result = 0 To rmais - 1
                rma += "+ "
            Next
            MaskedTextBox19.Text = rma

            ormais.Text = rma

        End If
        If rmenos > 0 Then
            For result = 0 To rmenos - 1
                rme += "- "
            Next
            MaskedTextBox20.Text = rme
            ormenos.Text = rme

        End If
        ' IG marks go to MaskedTextBox9 and 10. A zero tally skips its block, so the cleared
        ' display stays empty.
        If igmais > 0 Then
            For result = 0 To igmais - 1
                igma += "+ "
            Next
            MaskedTextBox9.Text = igma

            oigmais.Text = igma
        End If
        If igmenos > 0 Then
            For result = 0 To igmenos - 1
                igme += "- "
            Next
            MaskedTextBox10.Text = igme
            oigmenos.Text = igme

        End If
        ' TA uses the highest-numbered boxes, MaskedTextBox21 and 22.
        If tamais > 0 Then
            For result = 0 To tamais - 1
                tama += "+ "
            Next
            MaskedTextBox21.Text = tama

            otamais.Text = tama

        End If
        If tamenos > 0 Then
            For result = 0 To tamenos - 1
                tame += "- "
            Next
            MaskedTextBox22.Text = tame
            otamenos.Text = tame

        End If
        ' ID is the one organ whose excess box, MaskedTextBox2, has the higher number than its
        ' deficiency box, MaskedTextBox1.
        If idmais > 0 Then
            For result = 0 To idmais - 1
                idma += "+ "
            Next
            MaskedTextBox2.Text = idma

            oidmais.Text = idma
        End If
        If idmenos > 0 Then
            For result = 0 To idmenos - 1
                idme += "- "
            Next
            MaskedTextBox1.Text = idme

            oidmenos.Text = idme

        End If
        ' E marks go to MaskedTextBox7 and 8 and to oemais and oemenos.
        If emais > 0 Then
            For result = 0 To emais - 1
                ema += "+ "
            Next
            MaskedTextBox7.Text = ema

            oemais.Text = ema
        End If
        If emenos > 0 Then
            For result = 0 To emenos - 1
                eme += "- "
            Next
            MaskedTextBox8.Text = eme

            oemenos.Text = eme
        End If
        ' VB marks go to MaskedTextBox13 and 14 and to ovbmais and ovbmenos.
        If vbmais > 0 Then
            For result = 0 To vbmais - 1
                vbma += "+ "
            Next
            MaskedTextBox13.Text = vbma

            ovbmais.Text = vbma

        End If
        If vbmenos > 0 Then
            For result = 0 To vbmenos - 1
                vbme += "- "
            Next
            MaskedTextBox14.Text = vbme
            ovbmenos.Text = vbme

        End If
        ' B excess marks go to MaskedTextBox17 and obmais. The deficiency side is handled
        ' separately below.
        If bmais > 0 Then
            For result = 0 To bmais - 1
                bma += "+ "
            Next
            MaskedTextBox17.Text = bma
            obmais.Text = bma

        End If
        ' MaskedTextBox18 is cleared only here, so this must stay ahead of the fill. Otherwise a
        ' bmenos of zero would leave the previous run's marks in it.
        obmenos.Text = ""
        MaskedTextBox18.Text = ""
        If bmenos > 0 Then
            For result = 0 To bmenos - 1
                bme += "- "
            Next
            MaskedTextBox18.Text = bme

            obmenos.Text = bme
        End If

        '***************************************************


        tot = ""
        taka = ""
        ' The overall Yin tally is drawn with "- " and the Yang tally with "+ ". For yyin = 2 and
        ' yyang = 1, Myin shows "- - " and Myang shows "+ ".
        If yyin > 0 Then
            For result = 0 To yyin - 1
                tot += "- "
            Next
            Myin.Text = tot
            oyin.Text = tot

        End If
        ' The Yang marks are built the same way as the Yin marks above. A yyang of zero leaves
        ' Myang and oyang empty from the earlier clears.
        If yyang > 0 Then
            For result = 0 To yyang - 1
                taka += "+ "
            Next
            Myang.Text = taka

            oyang.Text = taka
        End If

        ' Both fields are cleared here and not set again in this routine.
        objeyinyang.Text = ""
        DIAGYINYANG.Text = ""
        ' The comparisons are strict. When yyang equals yyin neither branch runs, so mostrayin,
        ' mostrayang, diagnostico3 and objetivo3 keep whatever an earlier run or other code left
        ' in them.
        If yyang > yyin Then
            ' For yyang = 3 and yyin = 1 this branch runs. mostrayin and diagnostico3 become
            ' "Excesso de Yang geral", and mostrayang and objetivo3 become "Sedar o Yang geral".
            mostrayin = "Excesso de Yang geral"
            mostrayang = "Sedar o Yang geral"
            diagnostico3 = mostrayin
            objetivo3 = mostrayang
        End If
        ' For yyin = 4 and yyang = 2 this branch runs, and objetivo3 becomes "Sedar o Yin geral".
        If yyang < yyin Then
            mostrayin = "Excesso de Yin geral"
            mostrayang = "Sedar o Yin geral"
            diagnostico3 = mostrayin
            objetivo3 = mostrayang

        End If

    End Sub


End Class
End Namespace
