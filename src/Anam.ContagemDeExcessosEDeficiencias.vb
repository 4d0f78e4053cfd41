Partial Public Class Anam
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Recomputes every excess and deficiency count from the current state of the form and redraws
    ''' every mark row. Every counter, mark string, conta and the pon list are reset first, so
    ''' nothing carries over from an earlier call. The steps run in this order: reset, tally all
    ''' inputs, clear the outputs, draw the marks, then set the general diagnosis. All tallying must
    ''' finish before the drawing loops run.
    ''' </summary>
    Private Sub muitacoisa()
        ' yyang and yyin are the overall totals kept beside the organ counts. Combo answers, many
        ' check boxes and the first pair of each symptom row raise them. The final comparison of
        ' the two picks the general diagnosis text, so both must start from zero here or an
        ' earlier call's answers would tilt the result.
        yyang = 0
        yyin = 0
        ' Each organ keeps a plus counter ending in mais and a minus counter ending in menos;
        ' cmais and cmenos belong to C. Every later step only adds one at a time and never
        ' subtracts, so these zeros are the base that the drawing loops count from.
        cmais = 0
        cmenos = 0
        ' conta is the next free index in pon. It must start at 0 so the suggested points are
        ' rebuilt from the first slot.
        conta = 0
        ca = 0
        idmais = 0
        ' Myin and Myang are blanked here and again just before drawing. Only the drawing step
        ' puts marks back into them, and only when the matching total is above zero.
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
        ' Mark strings come in plus and minus pairs per organ: pppma and pppme for P, pcma and
        ' pcme for PC, cma and cme for C, bpma and bpme for BP, fma and fme for F, rma and rme for
        ' R, igma and igme for IG, tama and tame for TA, idma and idme for ID, ema and eme for E,
        ' vbma and vbme for VB, bma and bme for B.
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
        ' Three radio sets each add one to a single organ's plus or minus count: this one, the set
        ' starting at RadioButton61 and the set starting at RadioButton128. One count can
        ' therefore rise by up to three from radio answers alone.
        If RadioButton86.Checked = True Then
            ' In this first set the buttons run in plus and minus pairs by number: 86 and 87 feed
            ' P, 88 and 89 feed PC, 90 and 91 feed C, and so on up to 108 and 109 for B. An
            ' unchecked button adds nothing, so an organ with neither button checked keeps
            ' whatever the other inputs give it.
            pmais = pmais + 1
        End If
        If RadioButton87.Checked = True Then
            pmenos = pmenos + 1
        End If
        If RadioButton88.Checked = True Then
            pcmais = pcmais + 1
        End If
        If RadioButton89.Checked = True Then
            pcmenos = pcmenos + 1
        End If
        If RadioButton90.Checked = True Then
            cmais = cmais + 1
        End If
        If RadioButton91.Checked = True Then
            cmenos = cmenos + 1
        End If
        If RadioButton92.Checked = True Then
            bpmais = bpmais + 1
        End If
        If RadioButton93.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If RadioButton94.Checked = True Then
            fmais = fmais + 1
        End If
        If RadioButton95.Checked = True Then
            fmenos = fmenos + 1
        End If
        If RadioButton96.Checked = True Then
            rmais = rmais + 1
        End If
        If RadioButton97.Checked = True Then
            rmenos = rmenos + 1
        End If
        If RadioButton98.Checked = True Then
            igmais = igmais + 1
        End If
        If RadioButton99.Checked = True Then
            igmenos = igmenos + 1
        End If
        If RadioButton100.Checked = True Then
            tamais = tamais + 1
        End If
        If RadioButton101.Checked = True Then
            tamenos = tamenos + 1
        End If
        If RadioButton102.Checked = True Then
            idmais = idmais + 1
        End If
        If RadioButton103.Checked = True Then
            idmenos = idmenos + 1
        End If
        If RadioButton104.Checked = True Then
            emais = emais + 1
        End If
        If RadioButton105.Checked = True Then
            emenos = emenos + 1
        End If
        If RadioButton106.Checked = True Then
            vbmais = vbmais + 1
        End If
        If RadioButton107.Checked = True Then
            vbmenos = vbmenos + 1
        End If
        If RadioButton108.Checked = True Then
            bmais = bmais + 1
        End If
        If RadioButton109.Checked = True Then
            bmenos = bmenos + 1
        End If
        ' The second set does not follow number order: P uses 61 and 63, PC uses 62 and 64, TA
        ' uses 70 and 71, F uses 76 and 77, and ID uses 84 and 85. Match a button to its organ by
        ' the counter it raises, not by its number.
        If RadioButton61.Checked = True Then
            pmais = pmais + 1
        End If
        If RadioButton63.Checked = True Then
            pmenos = pmenos + 1
        End If
        If RadioButton62.Checked = True Then
            pcmais = pcmais + 1
        End If
        If RadioButton64.Checked = True Then
            pcmenos = pcmenos + 1
        End If
        If RadioButton65.Checked = True Then
            cmais = cmais + 1
        End If
        If RadioButton66.Checked = True Then
            cmenos = cmenos + 1
        End If
        If RadioButton68.Checked = True Then
            bpmais = bpmais + 1
        End If
        If RadioButton69.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If RadioButton76.Checked = True Then
            fmais = fmais + 1
        End If
        If RadioButton77.Checked = True Then
            fmenos = fmenos + 1
        End If
        If RadioButton74.Checked = True Then
            rmais = rmais + 1
        End If
        If RadioButton75.Checked = True Then
            rmenos = rmenos + 1
        End If
        If RadioButton72.Checked = True Then
            igmais = igmais + 1
        End If
        If RadioButton73.Checked = True Then
            igmenos = igmenos + 1
        End If
        If RadioButton70.Checked = True Then
            tamais = tamais + 1
        End If
        If RadioButton71.Checked = True Then
            tamenos = tamenos + 1
        End If
        If RadioButton84.Checked = True Then
            idmais = idmais + 1
        End If
        If RadioButton85.Checked = True Then
            idmenos = idmenos + 1
        End If
        If RadioButton82.Checked = True Then
            emais = emais + 1
        End If
        If RadioButton83.Checked = True Then
            emenos = emenos + 1
        End If
        If RadioButton80.Checked = True Then
            vbmais = vbmais + 1
        End If
        If RadioButton81.Checked = True Then
            vbmenos = vbmenos + 1
        End If
        If RadioButton78.Checked = True Then
            bmais = bmais + 1
        End If
        If RadioButton79.Checked = True Then
            bmenos = bmenos + 1
        End If
        ' The third set runs 128 to 133 for P, PC and C, then jumps to 152 to 169 for BP through
        ' B. Example: RadioButton86, RadioButton61 and RadioButton128 all checked give pmais 3
        ' before any other input is read.
        If RadioButton128.Checked = True Then
            pmais = pmais + 1
        End If
        If RadioButton129.Checked = True Then
            pmenos = pmenos + 1
        End If
        If RadioButton130.Checked = True Then
            pcmais = pcmais + 1
        End If
        If RadioButton131.Checked = True Then
            pcmenos = pcmenos + 1
        End If
        If RadioButton132.Checked = True Then
            cmais = cmais + 1
        End If
        If RadioButton133.Checked = True Then
            cmenos = cmenos + 1
        End If
        If RadioButton152.Checked = True Then
            bpmais = bpmais + 1
        End If
        If RadioButton153.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If RadioButton154.Checked = True Then
            fmais = fmais + 1
        End If
        If RadioButton155.Checked = True Then
            fmenos = fmenos + 1
        End If
        If RadioButton156.Checked = True Then
            rmais = rmais + 1
        End If
        If RadioButton157.Checked = True Then
            rmenos = rmenos + 1
        End If
        If RadioButton158.Checked = True Then
            igmais = igmais + 1
        End If
        If RadioButton159.Checked = True Then
            igmenos = igmenos + 1
        End If
        If RadioButton160.Checked = True Then
            tamais = tamais + 1
        End If
        If RadioButton161.Checked = True Then
            tamenos = tamenos + 1
        End If
        If RadioButton162.Checked = True Then
            idmais = idmais + 1
        End If
        If RadioButton163.Checked = True Then
            idmenos = idmenos + 1
        End If
        If RadioButton164.Checked = True Then
            emais = emais + 1
        End If
        If RadioButton165.Checked = True Then
            emenos = emenos + 1
        End If
        If RadioButton166.Checked = True Then
            vbmais = vbmais + 1
        End If
        If RadioButton167.Checked = True Then
            vbmenos = vbmenos + 1
        End If
        If RadioButton168.Checked = True Then
            bmais = bmais + 1
        End If
        If RadioButton169.Checked = True Then
            bmenos = bmenos + 1
        End If
        ' Overall yin and yang are tallied only as positives. "Yin -" adds to yang and "Yang -"
        ' adds to yin, so a deficiency on one side counts as relative excess of the other. These
        ' boxes are compared without Trim, so their text must match with no surrounding spaces.
        If ComboBox8.Text = "Yin +" Then
            ' ComboBox8 can only raise a total, never move the opposite one; "Yin +" and "Yang +"
            ' are its only counted values, and any other text, including an empty box, adds
            ' nothing.
            yyin = yyin + 1
        End If
        If ComboBox8.Text = "Yang +" Then
            yyang = yyang + 1
        End If
        ' Example: humo "Yin -", funca "Yang -" and lesa "Yin -" give yyang 2 and yyin 1 from
        ' these three boxes alone, before ComboBox12 and the later inputs add to either side.
        If humo.Text = "Yin -" Then
            yyang = yyang + 1
        End If
        If humo.Text = "Yang -" Then
            yyin = yyin + 1
        End If
        If funca.Text = "Yin -" Then
            yyang = yyang + 1
        End If
        If funca.Text = "Yang -" Then
            yyin = yyin + 1
        End If
        If lesa.Text = "Yin -" Then
            yyang = yyang + 1
        End If
        If lesa.Text = "Yang -" Then
            yyin = yyin + 1
        End If
        ' ComboBox12 feeds the overall totals directly rather than an organ: "Frio" adds one to
        ' yyin and "Calor" adds one to yyang. Any other value leaves both totals unchanged.
        If ComboBox12.Text = "Frio" Then
            yyin = yyin + 1
        End If
        If ComboBox12.Text = "Calor" Then
            yyang = yyang + 1
        End If
        Rem emocao
        If Trim(emoco.Text) = "Raiva" Then
            ' Combo answers from here on are compared after Trim, so surrounding spaces do not
            ' matter. The wording must stay identical to the list entry, though; a reworded entry
            ' silently stops counting.
            fmais = fmais + 1
        End If
        ' All emotion tests read the same Text, so at most one of these branches runs in a call.
        ' Example: "Tristeza" adds one to cmenos and one to pmenos and nothing else; "Medo" adds
        ' one to pmenos and one to rmais.
        If Trim(emoco.Text) = "Alegria" Then
            cmais = cmais + 1
        End If
        If Trim(emoco.Text) = "Preocupação" Then
            ' One answer can move several counts at once; this one adds BP excess and C
            ' deficiency.
            bpmais = bpmais + 1
            cmenos = cmenos + 1
        End If
        If Trim(emoco.Text) = "Tristeza" Then
            cmenos = cmenos + 1
            pmenos = pmenos + 1
        End If
        If Trim(emoco.Text) = "Medo" Then
            pmenos = pmenos + 1
            rmais = rmais + 1
        End If
        Rem fim
        Rem Cor nua fala
        If Trim(ComboBox3.Text) = "Esverdeado" Then
            ' ComboBox3 maps each answer to exactly one count. Of its five counted answers, only
            ' "Esverdeado" and "Avermelhado" raise a plus counter; "Amarelado", "Pálido" and
            ' "Enegrecido" raise minus counters of BP, C and R.
            fmais = fmais + 1
        End If
        If Trim(ComboBox3.Text) = "Amarelado" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(ComboBox3.Text) = "Avermelhado" Then
            cmais = cmais + 1
        End If
        If Trim(ComboBox3.Text) = "Pálido" Then
            cmenos = cmenos + 1
        End If
        If Trim(ComboBox3.Text) = "Enegrecido" Then
            rmenos = rmenos + 1
        End If
        Rem Fim
        Rem Gosto
        If Trim(ComboBox2.Text) = "Amargo" Then
            ' The same wording can mean different things in different boxes: "Amargo" here adds to
            ' fmais and vbmais, while "Amargo" in ComboBox21 adds to cmais. Edit each box's tests
            ' on their own and do not copy one box's mapping to another.
            fmais = fmais + 1
            vbmais = vbmais + 1
        End If
        If Trim(ComboBox2.Text) = "Doce" Then
            bpmenos = bpmenos + 1
            emenos = emenos + 1
        End If
        If Trim(ComboBox2.Text) = "Ácido e pútrido" Then
            ' "Doce" adds one each to bpmenos and emenos, "Ácido e pútrido" touches only emenos,
            ' and "Ausência de paladar" touches only bpmenos. The plain "Ácido" belongs to
            ' ComboBox21 and does not match here.
            emenos = emenos + 1
        End If
        If Trim(ComboBox2.Text) = "Ausência de paladar" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(ComboBox2.Text) = "Picante" Then
            pmais = pmais + 1
        End If
        Rem Fim
        Rem odor
        If Trim(ComboBox21.Text) = "Amargo" Then
            ' ComboBox21 adds one count per answer. Accented entries such as "Ácido" must keep the
            ' exact same accents and letters as the list entry, because the comparison is a plain
            ' string equality.
            cmais = cmais + 1
        End If
        If Trim(ComboBox21.Text) = "Doce" Then
            bpmais = bpmais + 1
        End If
        If Trim(ComboBox21.Text) = "Ácido" Then
            fmais = fmais + 1
        End If
        If Trim(ComboBox21.Text) = "Salgado" Then
            rmenos = rmenos + 1
        End If
        If Trim(ComboBox21.Text) = "Picante" Then
            ' "Picante" here raises pmenos, whereas the same word in ComboBox2 raises pmais; a
            ' patient with both boxes set to "Picante" gets one mark on each side of P.
            pmenos = pmenos + 1
        End If
        Rem Fim

        Rem inicio 
        If Trim(comodorm.Text) = "Insônia" Then
            ' Equality, not a prefix match, is used, so "Insônia com palpitações" never also
            ' triggers this plain "Insônia" branch. Example: plain "Insônia" adds one each to
            ' emais, rmais and cmais, three counts from a single answer.
            emais = emais + 1
            rmais = rmais + 1
            cmais = cmais + 1
        End If
        If Trim(comodorm.Text) = "Insônia com palpitações" Then
            cmenos = cmenos + 1
            bpmenos = bpmenos + 1
        End If
        If Trim(comodorm.Text) = "Insônia por acumulo de mucosidade ou estagnação de alimentos" Then
            vbmenos = vbmenos + 1
            emenos = emenos + 1
        End If
        If Trim(comodorm.Text) = "Hipersônia ou sonolência" Then
            ' "Hipersônia ou sonolência" is the only sleep answer that moves an overall total
            ' rather than an organ count; the other sleep answers each add to two organ counts.
            yyin = yyin + 1
        End If
        If Trim(comodorm.Text) = "Sonolência ou hipersônia com fadiga que dorme-se ao fechar os olhos e desperta-se ao ser chamado" Then
            cmenos = cmenos + 1
            rmenos = rmenos + 1
        End If
        If Trim(comodorm.Text) = "Hipersônia em doença aguda febril 'sono comatoso'" Then
            cmais = cmais + 1
            pcmais = pcmais + 1
        End If
        Rem end
        Rem garganta
        If Trim(ComboBox7.Text) = "Garganta avermelhada, inchada e dolorida" Then
            ' Four of the longer throat answers add to both pmais and emais; the ulcer answer with
            ' spots also adds to bpmenos, so it moves three counts.
            pmais = pmais + 1
            emais = emais + 1
        End If
        If Trim(ComboBox7.Text) = "Garganta com úlcera e manchas avermelhadas ou brancas" Then
            pmais = pmais + 1
            emais = emais + 1
            bpmenos = bpmenos + 1
        End If
        If Trim(ComboBox7.Text) = "Garganta com cor avermelhada, fresca e recente" Then
            pmais = pmais + 1
            emais = emais + 1
        End If
        If Trim(ComboBox7.Text) = "Garganta de cor vermelha clara sem edema mas que não melhora rapidamente" Then
            pmais = pmais + 1
            emais = emais + 1
        End If
        If Trim(ComboBox7.Text) = "Dor de garganta" Then
            ' "Dor de garganta" is the only throat answer that reaches IG. The short answers that
            ' follow each move a single count, either pmais or emais.
            igmais = igmais + 1
        End If
        If Trim(ComboBox7.Text) = "Garganta avermelhada" Then
            pmais = pmais + 1
        End If
        If Trim(ComboBox7.Text) = "Garganta com úlcera" Then
            emais = emais + 1
        End If
        If Trim(ComboBox7.Text) = "Amigdalite" Then
            pmais = pmais + 1
        End If
        If Trim(ComboBox7.Text) = "Manchas amarelas ou brancas" Then
            emais = emais + 1
        End If
        If Trim(ComboBox7.Text) = "Laringite" Then
            emais = emais + 1
        End If
        If Trim(ComboBox7.Text) = "Faringite" Then
        End If
        Rem end
        Rem sonhos
        If Trim(comosaosonhos.Text) = "Sonho no qual se atravessa uma pavorosa extensão de água e sonhos e que se cai" Then
            ' Three dream answers move the overall totals: the water-crossing dream and the
            ' killing dream add to yyin, and the fire dream adds to yyang. Every other dream
            ' branch adds at most one to a single organ count.
            yyin = yyin + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com incêndio e sonhos em que se levanta vôo" Then
            yyang = yyang + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho que mata um ao outro" Then
            yyin = yyin + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhar que se faz uma dádiva" Then
        End If
        If Trim(comosaosonhos.Text) = "Sonho com choro ou choroso" Then
            pmais = pmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com julgamentos (acusações)" Then
            vbmenos = vbmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com suicídio" Then
            vbmenos = vbmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos com água ou que está nadando ou de afogamento" Then
            ' This water dream and "Sonhos de navegação e de afogamento" both feed rmais. The box
            ' holds one answer at a time, so the two never add together in one call.
            rmais = rmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com cigarros" Then
            ' Four dream answers in a row feed cmenos. Since only one answer is selected, cmenos
            ' rises by exactly one from this box whichever of the four is chosen.
            cmenos = cmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com erupção de vulcões" Then
            cmenos = cmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos assustadores que o despertam" Then
            cmenos = cmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos(excessivos)" Then
            cmenos = cmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com construção de casa" Then
            ' bpmenos is reached from several dream wordings that differ only slightly, such as
            ' "Sonho com construção de casa" and "Sonhos de que se constrói casas"; each needs its
            ' own exact test, and one wording never matches the other.
            bpmenos = bpmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho que está faminto" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com abismos nas montanhas" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos com pântanos" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho de raiva" Then
            fmais = fmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho que está cantando e sentindo muito peso" Then
            bpmais = bpmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com campo aberto" Then
            igmenos = igmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos de odor de cogumelo e plantas secas" Then
            fmenos = fmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Na primavera sonha-se que está escondendo debaixo de uma árvore sem ousar se levantar" Then
            fmenos = fmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho de luto" Then
            pmais = pmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com assassinato" Then
            pmenos = pmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos com coisas brancas e ferimentos sangrentos" Then
            pmenos = pmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos de multidão aglomerada" Then
        End If
        If Trim(comosaosonhos.Text) = "Sonhos de combates" Then
            vbmenos = vbmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos de navegação e de afogamento" Then
            rmais = rmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos de insuficiência de alimento" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos de que se constrói casas" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho agitado" Then
            fmais = fmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com suor e temor ao vento" Then
            fmais = fmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com florestas e montanhas" Then
            fmenos = fmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos com odor de cogumelo e plantas frescas" Then
            fmenos = fmenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com angustia" Then
            pmais = pmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho que está tendo uma longa refeição" Then
            emenos = emenos + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonhos com risos" Then
            cmais = cmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com uma grande cidade" Then
            idmenos = idmenos + 1
        End If
        Rem grande

        Rem apetite1
        If Trim(ComboBox16.Text) = "Aversão à comida pelas grávidas" Then
            ' ComboBox16 answers move from one to four counts. Example: "Aversão às comidas
            ' gordurosas e oleosas" adds one each to fmais, vbmais, emais and bpmais, while the
            ' pregnancy answer adds only to emenos.
            emenos = emenos + 1
        End If
        If Trim(ComboBox16.Text) = "Aversão às comidas gordurosas e oleosas" Then
            fmais = fmais + 1
            vbmais = vbmais + 1
            emais = emais + 1
            bpmais = bpmais + 1
        End If
        If Trim(ComboBox16.Text) = "Apetite voraz ou sensação de fome que se manifesta logo após comer" Then
            emais = emais + 1
        End If
        If Trim(ComboBox16.Text) = "Sensação de vazio no estômago mas sem apetite" Then
            emais = emais + 1
        End If
        If Trim(ComboBox16.Text) = "Sensação de vazio no estômago mas com pouco apetite" Then
            emais = emais + 1
        End If
        If Trim(ComboBox16.Text) = "Muita fome e muita ingestão de alimentos, mas acompanhada de diarréia e de indigestão" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(ComboBox16.Text) = "Costume de comer arroz cru, terra e outras coisas estranhas" Then
        End If
        If Trim(ComboBox16.Text) = "No decorrer da doença ocorrer à diminuição da quantidade do alimento" Then
            ' The two answers about the course of an illness both add one to bpmenos and one to
            ' emenos, so choosing either gives the same result.
            bpmenos = bpmenos + 1
            emenos = emenos + 1
        End If
        If Trim(ComboBox16.Text) = "Numa doença prolongada, o cliente que já não come, de repente passa a comer exageradamente" Then
            bpmenos = bpmenos + 1
            emenos = emenos + 1
        End If
        Rem grande
        Rem sed

        If Trim(ComboBox20.Text) = "Muita sede com desejo de beber água fria" Then
            ' ComboBox20 moves overall totals for all but its last answer: both
            ' thirst-with-drinking answers add to yyang, the mouth-wetting answer adds to yyin,
            ' and the thirst with abundant urine answer adds to bpmenos instead.
            yyang = yyang + 1
        End If
        If Trim(ComboBox20.Text) = "Sede, mas sem muito desejo de tomar água" Then
            yyang = yyang + 1
        End If
        If Trim(ComboBox20.Text) = "Sede com desejo de molhar a boca, mas sem desejo de engolir a água" Then
            yyin = yyin + 1
        End If
        If Trim(ComboBox20.Text) = "Muita sede com desejos de tomar muita água e acompanhada de abundância de urina" Then
            bpmenos = bpmenos + 1
        End If


        Rem grande
        Rem ouvidos
        If Trim(quesenteouvidos.Text) = "Acúfenos" Then
            ' "Acúfenos" and "Tinidos" are separate list entries with the same effect, one added
            ' to fmais.
            fmais = fmais + 1
        End If
        If Trim(quesenteouvidos.Text) = "Tinidos" Then
            fmais = fmais + 1
        End If
        ' "Surdez crônica" and plain "Surdez" are separate answers with different effects; exact
        ' equality keeps them apart. "Surdez crônica" adds only to rmais and cmenos.
        If Trim(quesenteouvidos.Text) = "Surdez crônica" Then
            rmais = rmais + 1
            cmenos = cmenos + 1
        End If
        If Trim(quesenteouvidos.Text) = "Surdez" Then
            vbmenos = vbmenos + 1
            idmenos = idmenos + 1
            tamenos = tamenos + 1
            ' This answer moves four totals at once: three organ deficiencies and overall yin.
            yyin = yyin + 1
        End If
        If Trim(quesenteouvidos.Text) = "Ouve mas não entende" Then
            idmenos = idmenos + 1
        End If
        If Trim(quesenteouvidos.Text) = "Zumbido de aparecimento brutal" Then
            rmenos = rmenos + 1
        End If
        If Trim(quesenteouvidos.Text) = "Diminuição da audição" Then
            rmais = rmais + 1
        End If
        If Trim(quesenteouvidos.Text) = "Zumbido que diminui com pressão sobre a orelha" Then
            rmais = rmais + 1
        End If
        If Trim(quesenteouvidos.Text) = "Secreção  purulenta do ouvido" Then
            ' This entry has two spaces between its first two words. Trim removes only outer
            ' spaces, so the list entry must keep the same inner spacing to add to vbmais.
            vbmais = vbmais + 1
        End If
        If Trim(quesenteouvidos.Text) = "Zumbido" Then
            ' Plain "Zumbido" moves four counts, rmais plus three minus counters, while the longer
            ' zumbido answers each move a single R count.
            rmais = rmais + 1
            idmenos = idmenos + 1
            tamenos = tamenos + 1
            vbmenos = vbmenos + 1
        End If
        If Trim(quesenteouvidos.Text) = "Zumbido com início gradual" Then
            rmais = rmais + 1
        End If
        If Trim(quesenteouvidos.Text) = "Ruído baixo e agudo como água corrente" Then
            rmais = rmais + 1
        End If

        Rem Pontos iniciando Fator ativo interno
        Dim x As Integer
        ' Clears pon(0) through pon(100), 101 slots, so pon must hold at least 101 elements.
        ' Points from an earlier call would otherwise remain beyond the new conta.
        x = 0
        Do Until x = (100 + 1)
            pon(x) = "" : x = x + 1
        Loop
        ' Each dorpaciente row holds up to four organ and sign pairs, in columns 1 and 2, 3 and 4,
        ' 5 and 6, 7 and 8. Column 0 is read but not counted. Every row needs at least nine
        ' subitems, otherwise SubItems(8) throws ArgumentOutOfRangeException. An empty list adds
        ' nothing.
        Dim Matrizceu(10) As String
        Rem Esto recolhendo todos os pontos compondo em uma matriz de 4 Colunos Etapa 1
        For x = 0 To dorpaciente.Items.Count - 1
            ' Matrizceu is reused for every row, but all nine slots are rewritten on each pass, so
            ' no value carries over from the previous row.
            Matrizceu(0) = Me.dorpaciente.Items(x).SubItems(0).Text
            Matrizceu(1) = Me.dorpaciente.Items(x).SubItems(1).Text
            Matrizceu(2) = Me.dorpaciente.Items(x).SubItems(2).Text
            Matrizceu(3) = Me.dorpaciente.Items(x).SubItems(3).Text
            Matrizceu(4) = Me.dorpaciente.Items(x).SubItems(4).Text
            Matrizceu(5) = Me.dorpaciente.Items(x).SubItems(5).Text
            Matrizceu(6) = Me.dorpaciente.Items(x).SubItems(6).Text
            Matrizceu(7) = Me.dorpaciente.Items(x).SubItems(7).Text
            Matrizceu(8) = Me.dorpaciente.Items(x).SubItems(8).Text
            ' The organ code and the sign must equal these strings exactly. A row adds once per
            ' matching pair, so the same count can rise several times from one row. Example: pairs
            ' F+, F+, R-, C+ add two to fmais, one to rmenos and one to cmais.
            If Matrizceu(1) = "ID" And Matrizceu(2) = "+" Then : idmais = (idmais + 1)

            End If
            If Matrizceu(1) = "ID" And Matrizceu(2) = "-" Then : idmenos = (idmenos + 1)

            End If
            If Matrizceu(1) = "VB" And Matrizceu(2) = "+" Then : vbmais = (vbmais + 1)

            End If
            If Matrizceu(1) = "VB" And Matrizceu(2) = "-" Then : vbmenos = (vbmenos + 1)

            End If
            If Matrizceu(1) = "B" And Matrizceu(2) = "+" Then : bmais = (bmais + 1)

            End If
            If Matrizceu(1) = "B" And Matrizceu(2) = "-" Then : bmenos = (bmenos + 1)

            End If
            If Matrizceu(1) = "C" And Matrizceu(2) = "+" Then : cmais = (cmais + 1)

            End If
            If Matrizceu(1) = "C" And Matrizceu(2) = "-" Then : cmenos = (cmenos + 1)

            End If
            If Matrizceu(1) = "F" And Matrizceu(2) = "+" Then : fmais = (fmais + 1)

            End If
            If Matrizceu(1) = "F" And Matrizceu(2) = "-" Then : fmenos = (fmenos + 1)

            End If
            If Matrizceu(1) = "R" And Matrizceu(2) = "+" Then : rmais = (rmais + 1)

            End If
            If Matrizceu(1) = "R" And Matrizceu(2) = "-" Then : rmenos = (rmenos + 1)

            End If
            If Matrizceu(1) = "IG" And Matrizceu(2) = "+" Then : igmais = (igmais + 1)

            End If
            If Matrizceu(1) = "IG" And Matrizceu(2) = "-" Then : igmenos = (igmenos + 1)

            End If
            If Matrizceu(1) = "E" And Matrizceu(2) = "+" Then : emais = (emais + 1)

            End If
            If Matrizceu(1) = "E" And Matrizceu(2) = "-" Then : emenos = (emenos + 1)

            End If
            If Matrizceu(1) = "TA" And Matrizceu(2) = "+" Then : tamais = (tamais + 1)

            End If
            If Matrizceu(1) = "TA" And Matrizceu(2) = "-" Then : tamenos = (tamenos + 1)

            End If
            If Matrizceu(1) = "P" And Matrizceu(2) = "+" Then : pmais = (pmais + 1)

            End If
            If Matrizceu(1) = "P" And Matrizceu(2) = "-" Then : pmenos = (pmenos + 1)

            End If
            If Matrizceu(1) = "BP" And Matrizceu(2) = "+" Then : bpmais = (bpmais + 1)

            End If
            If Matrizceu(1) = "BP" And Matrizceu(2) = "-" Then : bpmenos = (bpmenos + 1)

            End If
            If Matrizceu(1) = "PC" And Matrizceu(2) = "+" Then : pcmais = (pcmais + 1)

            End If
            If Matrizceu(1) = "PC" And Matrizceu(2) = "-" Then : pcmenos = (pcmenos + 1)

            End If

            Rem 3
            If Matrizceu(3) = "ID" And Matrizceu(4) = "+" Then : idmais = (idmais + 1)

            End If
            ' The second pair, columns 3 and 4, runs the same twenty-four tests as the first. Keep
            ' the four blocks in step when adding an organ code, or that code will count in some
            ' columns and not in others.
            If Matrizceu(3) = "ID" And Matrizceu(4) = "-" Then : idmenos = (idmenos + 1)

            End If
            If Matrizceu(3) = "VB" And Matrizceu(4) = "+" Then : vbmais = (vbmais + 1)

            End If
            If Matrizceu(3) = "VB" And Matrizceu(4) = "-" Then : vbmenos = (vbmenos + 1)

            End If
            If Matrizceu(3) = "B" And Matrizceu(4) = "+" Then : bmais = (bmais + 1)

            End If
            If Matrizceu(3) = "B" And Matrizceu(4) = "-" Then : bmenos = (bmenos + 1)

            End If
            If Matrizceu(3) = "C" And Matrizceu(4) = "+" Then : cmais = (cmais + 1)

            End If
            If Matrizceu(3) = "C" And Matrizceu(4) = "-" Then : cmenos = (cmenos + 1)

            End If
            If Matrizceu(3) = "F" And Matrizceu(4) = "+" Then : fmais = (fmais + 1)

            End If
            If Matrizceu(3) = "F" And Matrizceu(4) = "-" Then : fmenos = (fmenos + 1)

            End If
            If Matrizceu(3) = "R" And Matrizceu(4) = "+" Then : rmais = (rmais + 1)

            End If
            If Matrizceu(3) = "R" And Matrizceu(4) = "-" Then : rmenos = (rmenos + 1)

            End If
            If Matrizceu(3) = "IG" And Matrizceu(4) = "+" Then : igmais = (igmais + 1)

            End If
            If Matrizceu(3) = "IG" And Matrizceu(4) = "-" Then : igmenos = (igmenos + 1)

            End If
            If Matrizceu(3) = "E" And Matrizceu(4) = "+" Then : emais = (emais + 1)

            End If
            If Matrizceu(3) = "E" And Matrizceu(4) = "-" Then : emenos = (emenos + 1)

            End If
            If Matrizceu(3) = "TA" And Matrizceu(4) = "+" Then : tamais = (tamais + 1)

            End If
            If Matrizceu(3) = "TA" And Matrizceu(4) = "-" Then : tamenos = (tamenos + 1)

            End If
            If Matrizceu(3) = "P" And Matrizceu(4) = "+" Then : pmais = (pmais + 1)

            End If
            If Matrizceu(3) = "P" And Matrizceu(4) = "-" Then : pmenos = (pmenos + 1)

            End If
            If Matrizceu(3) = "BP" And Matrizceu(4) = "+" Then : bpmais = (bpmais + 1)

            End If
            If Matrizceu(3) = "BP" And Matrizceu(4) = "-" Then : bpmenos = (bpmenos + 1)

            End If
            If Matrizceu(3) = "PC" And Matrizceu(4) = "+" Then : pcmais = (pcmais + 1)

            End If
            If Matrizceu(3) = "PC" And Matrizceu(4) = "-" Then : pcmenos = (pcmenos + 1)

            End If

            Rem 5

            If Matrizceu(5) = "ID" And Matrizceu(6) = "+" Then : idmais = (idmais + 1)

            End If
            ' Third pair, columns 5 and 6. Example: a row whose four pairs read P -, E +, P -, P -
            ' adds three to pmenos and one to emais across the four blocks.
            If Matrizceu(5) = "ID" And Matrizceu(6) = "-" Then : idmenos = (idmenos + 1)

            End If
            If Matrizceu(5) = "VB" And Matrizceu(6) = "+" Then : vbmais = (vbmais + 1)

            End If
            If Matrizceu(5) = "VB" And Matrizceu(6) = "-" Then : vbmenos = (vbmenos + 1)

            End If
            If Matrizceu(5) = "B" And Matrizceu(6) = "+" Then : bmais = (bmais + 1)

            End If
            If Matrizceu(5) = "B" And Matrizceu(6) = "-" Then : bmenos = (bmenos + 1)

            End If
            If Matrizceu(5) = "C" And Matrizceu(6) = "+" Then : cmais = (cmais + 1)

            End If
            If Matrizceu(5) = "C" And Matrizceu(6) = "-" Then : cmenos = (cmenos + 1)

            End If
            If Matrizceu(5) = "F" And Matrizceu(6) = "+" Then : fmais = (fmais + 1)

            End If
            If Matrizceu(5) = "F" And Matrizceu(6) = "-" Then : fmenos = (fmenos + 1)

            End If
            If Matrizceu(5) = "R" And Matrizceu(6) = "+" Then : rmais = (rmais + 1)

            End If
            If Matrizceu(5) = "R" And Matrizceu(6) = "-" Then : rmenos = (rmenos + 1)

            End If
            If Matrizceu(5) = "IG" And Matrizceu(6) = "+" Then : igmais = (igmais + 1)

            End If
            If Matrizceu(5) = "IG" And Matrizceu(6) = "-" Then : igmenos = (igmenos + 1)

            End If
            If Matrizceu(5) = "E" And Matrizceu(6) = "+" Then : emais = (emais + 1)

            End If
            If Matrizceu(5) = "E" And Matrizceu(6) = "-" Then : emenos = (emenos + 1)

            End If
            If Matrizceu(5) = "TA" And Matrizceu(6) = "+" Then : tamais = (tamais + 1)

            End If
            If Matrizceu(5) = "TA" And Matrizceu(6) = "-" Then : tamenos = (tamenos + 1)

            End If
            If Matrizceu(5) = "P" And Matrizceu(6) = "+" Then : pmais = (pmais + 1)

            End If
            If Matrizceu(5) = "P" And Matrizceu(6) = "-" Then : pmenos = (pmenos + 1)

            End If
            If Matrizceu(5) = "BP" And Matrizceu(6) = "+" Then : bpmais = (bpmais + 1)

            End If
            If Matrizceu(5) = "BP" And Matrizceu(6) = "-" Then : bpmenos = (bpmenos + 1)

            End If
            If Matrizceu(5) = "PC" And Matrizceu(6) = "+" Then : pcmais = (pcmais + 1)

            End If
            If Matrizceu(5) = "PC" And Matrizceu(6) = "-" Then : pcmenos = (pcmenos + 1)

            End If

            Rem 7

            If Matrizceu(7) = "ID" And Matrizceu(8) = "+" Then : idmais = (idmais + 1)

            End If
            ' Fourth and last pair, columns 7 and 8. Nothing after this block in the loop reads
            ' Matrizceu, and the counts raised here are final for this row.
            If Matrizceu(7) = "ID" And Matrizceu(8) = "-" Then : idmenos = (idmenos + 1)

            End If
            If Matrizceu(7) = "VB" And Matrizceu(8) = "+" Then : vbmais = (vbmais + 1)

            End If
            If Matrizceu(7) = "VB" And Matrizceu(8) = "-" Then : vbmenos = (vbmenos + 1)

            End If
            If Matrizceu(7) = "B" And Matrizceu(8) = "+" Then : bmais = (bmais + 1)

            End If
            If Matrizceu(7) = "B" And Matrizceu(8) = "-" Then : bmenos = (bmenos + 1)

            End If
            If Matrizceu(7) = "C" And Matrizceu(8) = "+" Then : cmais = (cmais + 1)

            End If
            If Matrizceu(7) = "C" And Matrizceu(8) = "-" Then : cmenos = (cmenos + 1)

            End If
            If Matrizceu(7) = "F" And Matrizceu(8) = "+" Then : fmais = (fmais + 1)

            End If
            If Matrizceu(7) = "F" And Matrizceu(8) = "-" Then : fmenos = (fmenos + 1)

            End If
            If Matrizceu(7) = "R" And Matrizceu(8) = "+" Then : rmais = (rmais + 1)

            End If
            If Matrizceu(7) = "R" And Matrizceu(8) = "-" Then : rmenos = (rmenos + 1)

            End If
            If Matrizceu(7) = "IG" And Matrizceu(8) = "+" Then : igmais = (igmais + 1)

            End If
            If Matrizceu(7) = "IG" And Matrizceu(8) = "-" Then : igmenos = (igmenos + 1)

            End If
            If Matrizceu(7) = "E" And Matrizceu(8) = "+" Then : emais = (emais + 1)

            End If
            If Matrizceu(7) = "E" And Matrizceu(8) = "-" Then : emenos = (emenos + 1)

            End If
            If Matrizceu(7) = "TA" And Matrizceu(8) = "+" Then : tamais = (tamais + 1)

            End If
            If Matrizceu(7) = "TA" And Matrizceu(8) = "-" Then : tamenos = (tamenos + 1)

            End If
            If Matrizceu(7) = "P" And Matrizceu(8) = "+" Then : pmais = (pmais + 1)

            End If
            If Matrizceu(7) = "P" And Matrizceu(8) = "-" Then : pmenos = (pmenos + 1)

            End If
            If Matrizceu(7) = "BP" And Matrizceu(8) = "+" Then : bpmais = (bpmais + 1)

            End If
            If Matrizceu(7) = "BP" And Matrizceu(8) = "-" Then : bpmenos = (bpmenos + 1)

            End If
            If Matrizceu(7) = "PC" And Matrizceu(8) = "+" Then : pcmais = (pcmais + 1)

            End If
            If Matrizceu(7) = "PC" And Matrizceu(8) = "-" Then : pcmenos = (pcmenos + 1)

            End If
        Next
        Rem Checkbox
        If CheckBox67.Checked = True Then
            ' From here each checked box adds one to every count named in its branch, independent
            ' of all other boxes. Additions do not depend on each other, so the order of these
            ' tests has no effect on the final counts.
            rmais = rmais + 1

        End If
        If CheckBox66.Checked = True Then
            rmenos = rmenos + 1

        End If
        If CheckBox65.Checked = True Then
            fmais = fmais + 1

        End If
        If CheckBox70.Checked = True Then
            fmenos = fmenos + 1

        End If
        If CheckBox69.Checked = True Then
            emais = emais + 1

        End If
        If CheckBox68.Checked = True Then
            emenos = emenos + 1

        End If

        ' CheckBox73 and CheckBox72 both add to emenos, so checking both adds two; CheckBox71 adds
        ' to emais.
        If CheckBox73.Checked = True Then
            emenos = emenos + 1

        End If
        If CheckBox72.Checked = True Then
            emenos = emenos + 1

        End If
        If CheckBox71.Checked = True Then
            emais = emais + 1

        End If

        If CheckBox76.Checked = True Then
            ' IG is fed by five boxes here: CheckBox76 and CheckBox74 add to igmais, while
            ' CheckBox75, CheckBox79 and CheckBox78 add to igmenos.
            igmais = igmais + 1

        End If
        If CheckBox75.Checked = True Then
            igmenos = igmenos + 1

        End If
        If CheckBox74.Checked = True Then
            igmais = igmais + 1

        End If

        If CheckBox79.Checked = True Then
            igmenos = igmenos + 1

        End If
        If CheckBox78.Checked = True Then
            igmenos = igmenos + 1

        End If
        If CheckBox77.Checked = True Then
            ' CheckBox77 and CheckBox81 both raise pmais, CheckBox84 raises pmenos, CheckBox83
            ' raises cmais and CheckBox82 raises cmenos; CheckBox86 and CheckBox85 close the block
            ' with R plus and minus.
            pmais = pmais + 1

        End If

        If CheckBox84.Checked = True Then
            pmenos = pmenos + 1

        End If
        If CheckBox83.Checked = True Then
            cmais = cmais + 1

        End If
        If CheckBox82.Checked = True Then
            cmenos = cmenos + 1

        End If
        If CheckBox81.Checked = True Then
            pmais = pmais + 1

        End If
        If CheckBox86.Checked = True Then
            rmais = rmais + 1

        End If
        If CheckBox85.Checked = True Then
            rmenos = rmenos + 1

        End If

        Rem Fim mamas
        Rem Uretra

        If CheckBox1.Checked = True Then
            ' CheckBox1 and CheckBox6 each add to fmais, CheckBox2 to cmais and CheckBox5 to
            ' rmais; none of these four touches a minus count.
            fmais = fmais + 1

        End If
        If CheckBox2.Checked = True Then
            cmais = cmais + 1

        End If
        Rem Rins seria
        If CheckBox6.Checked = True Then
            fmais = fmais + 1

        End If
        If CheckBox5.Checked = True Then
            rmais = rmais + 1

        End If
        Rem Fim

        Rem uretra inicio
        If CheckBox10.Checked = True Then
            ' Three of the four boxes in this group add to both fmais and rmais; CheckBox8 instead
            ' adds to both rmenos and fmenos. Checking all four gives fmais 3, rmais 3, fmenos 1
            ' and rmenos 1 from this group.
            fmais = fmais + 1
            rmais = rmais + 1
        End If
        If CheckBox9.Checked = True Then
            fmais = fmais + 1
            rmais = rmais + 1
        End If
        If CheckBox8.Checked = True Then
            rmenos = rmenos + 1
            fmenos = fmenos + 1
        End If
        If CheckBox7.Checked = True Then
            fmais = fmais + 1
            rmais = rmais + 1
        End If
        Rem Uretra Fim

        Rem Estomago Aparelho Digestivo Aparelho

        If CheckBox14.Checked = True Then
            ' CheckBox14 adds to bpmenos, CheckBox13 to emais and CheckBox257 to cmais, one count
            ' each.
            bpmenos = bpmenos + 1


        End If
        If CheckBox13.Checked = True Then
            emais = emais + 1

        End If
        Rem esfago 1

        Rem esofago2
        If CheckBox257.Checked = True Then
            cmais = cmais + 1

        End If
        Rem esfago fin

        Rem boca ouvidos algumas coisas
        If CheckBox12.Checked = True Then
            ' CheckBox12, CheckBox11 and CheckBox18 all raise bpmais, and CheckBox18 also raises
            ' emais, so the three together give bpmais 3 and emais 1.
            bpmais = bpmais + 1

        End If
        If CheckBox11.Checked = True Then
            bpmais = bpmais + 1

        End If
        If CheckBox18.Checked = True Then
            bpmais = bpmais + 1
            emais = emais + 1
        End If
        Rem boca fim

        Rem Ouvidos inicio
        If CheckBox17.Checked = True Then
            ' CheckBox17, CheckBox16 and CheckBox15 each move one different plus count: cmais,
            ' rmais and emais.
            cmais = cmais + 1

        End If
        If CheckBox16.Checked = True Then
            rmais = rmais + 1

        End If
        If CheckBox15.Checked = True Then
            emais = emais + 1

        End If
        Rem ovidos fim
        Rem garganta in

        If CheckBox19.Checked = True Then
            ' CheckBox19 adds to fmais and CheckBox252 to bpmenos; neither touches the overall
            ' totals.
            fmais = fmais + 1

        End If
        Rem garganta fim
        Rem Nariz extremidades

        If CheckBox252.Checked = True Then
            bpmenos = bpmenos + 1

        End If

        Rem FINAL DA BOCA SANGUE SUSSTANCIAS INICIO

        If CheckBox117.Checked = True Then
            ' CheckBox117 adds to rmenos, while the next box, CheckBox116, moves the overall yang
            ' total instead of an organ count.
            rmenos = rmenos + 1

        End If

        If CheckBox116.Checked = True Then
            yyang = yyang + 1

        End If

        Rem inicio menstruacao

        If CheckBox115.Checked = True Then
            ' In this block CheckBox115 and CheckBox118 add to rmais, CheckBox114, CheckBox120 and
            ' CheckBox139 add to fmais, and CheckBox134 and CheckBox138 add to rmenos.
            rmais = rmais + 1

        End If

        If CheckBox114.Checked = True Then
            fmais = fmais + 1

        End If


        If CheckBox121.Checked = True Then
        End If

        If CheckBox120.Checked = True Then
            fmais = fmais + 1

        End If


        If CheckBox119.Checked = True Then
        End If

        If CheckBox118.Checked = True Then
            rmais = rmais + 1

        End If

        Rem menstruacao

        If CheckBox134.Checked = True Then
            rmenos = rmenos + 1
        End If

        If CheckBox138.Checked = True Then
            rmenos = rmenos + 1

        End If
        If CheckBox139.Checked = True Then
            fmais = fmais + 1

        End If

        Rem sangue

        If CheckBox153.Checked = True Then
            ' In this block CheckBox140 adds to yyang and CheckBox154 to yyin; CheckBox153,
            ' CheckBox141 and CheckBox155 add to fmais, CheckBox142 to bpmenos and CheckBox156 to
            ' rmais.
            fmais = fmais + 1

        End If

        If CheckBox145.Checked = True Then
        End If

        If CheckBox144.Checked = True Then
        End If

        If CheckBox143.Checked = True Then
        End If

        If CheckBox142.Checked = True Then
            bpmenos = bpmenos + 1

        End If

        If CheckBox141.Checked = True Then
            fmais = fmais + 1

        End If

        If CheckBox140.Checked = True Then
            yyang = yyang + 1

        End If

        If CheckBox154.Checked = True Then
            yyin = yyin + 1

        End If

        If CheckBox155.Checked = True Then
            fmais = fmais + 1

        End If

        If CheckBox156.Checked = True Then
            rmais = rmais + 1

        End If

        Rem fin del sangre
        Rem sustantias

        If CheckBox157.Checked = True Then
            ' CheckBox157 adds to fmais and vbmais together.
            fmais = fmais + 1
            vbmais = vbmais + 1

        End If
        Rem fin de sustancias
        Rem transpiracion

        If CheckBox177.Checked = True Then
            ' CheckBox177 adds to pmenos.
            pmenos = pmenos + 1
        End If

        Rem fin de transpiracion
        Rem fin sex
        Rem Esprima tema
        If CheckBox248.Checked = True Then
            ' CheckBox248, CheckBox176 and CheckBox175 have identical effects, one each to emais
            ' and pmais; checking all three adds three to each.
            emais = emais + 1
            pmais = pmais + 1
        End If

        If CheckBox176.Checked = True Then
            emais = emais + 1
            pmais = pmais + 1

        End If

        If CheckBox175.Checked = True Then
            emais = emais + 1
            pmais = pmais + 1

        End If

        Rem orgfanos genitales sex
        If CheckBox80.Checked = True And CheckBox250.Checked = True Then
            ' Together with the next two tests, this adds exactly one to pmais when either box or
            ' both are checked, never two.
            pmais = pmais + 1

        End If
        If CheckBox80.Checked = True And CheckBox250.Checked = False Then
            pmais = pmais + 1

        End If
        If CheckBox80.Checked = False And CheckBox250.Checked = True Then
            pmais = pmais + 1

        End If

        Rem tremor temblores
        If trism.Text = "Sim" Then
            ' trism is compared as "Sim" without Trim; any other text, including an empty box,
            ' adds nothing. "Sim" adds one each to fmais and emais.
            fmais = fmais + 1
            emais = emais + 1

        End If

        If CheckBox184.Checked = True Then
            ' CheckBox184 adds to bpmenos.
            bpmenos = bpmenos + 1
        End If
        If CheckBox183.Checked = True Then

        End If

        If CheckBox182.Checked = True Then

        End If

        If CheckBox181.Checked = True Then

        End If

        Rem Abdomen Inicio
        If CheckBox180.Checked = True Then
            ' CheckBox180 pairs an E plus with a BP minus, CheckBox179 raises both the BP and E
            ' plus counters, and CheckBox178 raises fmais.
            emais = emais + 1
            bpmenos = bpmenos + 1
        End If

        If CheckBox179.Checked = True Then
            bpmais = bpmais + 1
            emais = emais + 1
        End If

        If CheckBox178.Checked = True Then
            fmais = fmais + 1
        End If
        Rem Fim Abdomen


        Rem apetites

        If CheckBox191.Checked = True Then
            ' From CheckBox191 through CheckBox247, seven boxes each add one to emais, while
            ' CheckBox190 and CheckBox189 add to rmais instead; with every one of them checked,
            ' emais rises by seven and rmais by two.
            emais = emais + 1
        End If


        If CheckBox190.Checked = True Then
            rmais = rmais + 1
        End If

        If CheckBox189.Checked = True Then
            rmais = rmais + 1
        End If

        If CheckBox188.Checked = True Then
            emais = emais + 1
        End If

        If CheckBox246.Checked = True Then
            emais = emais + 1
        End If

        If CheckBox187.Checked = True Then
        End If

        If CheckBox186.Checked = True Then
            emais = emais + 1
        End If

        If CheckBox185.Checked = True Then
            emais = emais + 1
        End If

        Rem muito apetto

        If CheckBox112.Checked = True Then
            emais = emais + 1
        End If

        If CheckBox247.Checked = True Then
            emais = emais + 1
        End If
        Rem feces

        If CheckBox198.Checked = True Then
            ' CheckBox198 adds to both cmenos and tamenos.
            cmenos = cmenos + 1
            tamenos = tamenos + 1
        End If

        Rem sed

        If CheckBox197.Checked = True Then
            ' CheckBox197 and CheckBox196 feed the overall totals in opposite directions; checking
            ' both adds one to each and leaves their difference, and so the final diagnosis,
            ' unchanged.
            yyang = yyang + 1
        End If

        If CheckBox196.Checked = True Then
            yyin = yyin + 1
        End If

        Rem EMBARAZO
        Rem emba inicio
        If CheckBox195.Checked = True Then
            ' CheckBox195 adds to bpmenos, CheckBox194 to both cmais and pmais, and CheckBox193 to
            ' yyang.
            bpmenos = bpmenos + 1
        End If

        If CheckBox194.Checked = True Then
            cmais = cmais + 1
            pmais = pmais + 1
        End If

        If CheckBox193.Checked = True Then
            yyang = yyang + 1
        End If
        Rem labios ojos nariz boca inicio
        If CheckBox104.Checked = True Then
            ' The next group of boxes only moves overall totals: CheckBox104, CheckBox202 and
            ' CheckBox201 add to yyang, and CheckBox203, CheckBox200 and CheckBox192 add to yyin.
            ' Checking all six leaves the difference between the totals unchanged.
            yyang = yyang + 1
        End If


        If CheckBox203.Checked = True Then
            yyin = yyin + 1
        End If


        If CheckBox202.Checked = True Then
            yyang = yyang + 1
        End If


        If CheckBox201.Checked = True Then
            yyang = yyang + 1
        End If


        If CheckBox200.Checked = True Then
            yyin = yyin + 1
        End If

        If CheckBox199.Checked = True Then

        End If

        If CheckBox192.Checked = True Then
            yyin = yyin + 1
        End If
        Rem labios ojos nariz boca fin
        Rem emba fin

        If CheckBox103.Checked = True Then
        End If
        Rem feces fin
        If CheckBox87.Checked = True Then
            ' CheckBox87 adds to cmenos.
            cmenos = cmenos + 1
        End If

        If CheckBox88.Checked = True Then
        End If
        Rem feces
        If CheckBox90.Checked = True Then
            pmenos = pmenos + 1
        End If

        If CheckBox89.Checked = True Then
            ' CheckBox89 adds to both rmenos and pmenos, while CheckBox90 and CheckBox91 add only
            ' to pmenos and CheckBox99 adds to yyang.
            rmenos = rmenos + 1
            pmenos = pmenos + 1
        End If

        If CheckBox91.Checked = True Then
            pmenos = pmenos + 1
        End If

        If CheckBox99.Checked = True Then
            yyang = yyang + 1
        End If

        Rem Orina
        If CheckBox100.Checked = True Then
            ' CheckBox100, CheckBox96, CheckBox148 and the later CheckBox146 each pair pmenos with
            ' rmais; CheckBox101 pairs cmenos with rmais. CheckBox105 and CheckBox102 move C
            ' alone.
            pmenos = pmenos + 1
            rmais = rmais + 1

        End If

        If CheckBox105.Checked = True Then
            cmais = cmais + 1

        End If

        If CheckBox102.Checked = True Then
            cmenos = cmenos + 1

        End If
        If CheckBox101.Checked = True Then
            cmenos = cmenos + 1
            rmais = rmais + 1
        End If
        If CheckBox96.Checked = True Then
            pmenos = pmenos + 1
            rmais = rmais + 1
        End If

        If CheckBox148.Checked = True Then
            pmenos = pmenos + 1
            rmais = rmais + 1
        End If

        If CheckBox147.Checked = True Then

            yyang = yyang + 1
        End If
        Rem micoes
        If CheckBox93.Checked = True Then
            ' CheckBox93, CheckBox98 and CheckBox92 add to pmenos, while CheckBox94 and CheckBox97
            ' add to pmais.
            pmenos = pmenos + 1
        End If
        If CheckBox94.Checked = True Then
            pmais = pmais + 1
        End If
        If CheckBox98.Checked = True Then
            pmenos = pmenos + 1
        End If
        If CheckBox97.Checked = True Then
            pmais = pmais + 1
        End If
        If CheckBox146.Checked = True Then
            rmais = rmais + 1
            pmenos = pmenos + 1

        End If
        If CheckBox92.Checked = True Then
            pmenos = pmenos + 1


        End If
        Rem urina
        If CheckBox205.Checked = True Then
            ' CheckBox205, CheckBox206 and CheckBox150 add to pmais; CheckBox95, CheckBox151 and
            ' CheckBox149 add to pmenos. Example: checking 205, 95 and 151 gives pmais 1 and
            ' pmenos 2 from this block.
            pmais = pmais + 1


        End If
        If CheckBox206.Checked = True Then
            pmais = pmais + 1


        End If
        If CheckBox95.Checked = True Then
            pmenos = pmenos + 1


        End If
        If CheckBox151.Checked = True Then
            pmenos = pmenos + 1


        End If
        If CheckBox150.Checked = True Then
            pmais = pmais + 1


        End If
        If CheckBox149.Checked = True Then
            pmenos = pmenos + 1


        End If
        Rem Urina feces

        If CheckBox208.Checked = True Then
            ' CheckBox208 raises pmais and CheckBox207 raises pmenos; CheckBox209 raises igmenos
            ' only.
            pmais = pmais + 1


        End If
        If CheckBox207.Checked = True Then
            pmenos = pmenos + 1


        End If
        If CheckBox209.Checked = True Then

            igmenos = igmenos + 1

        End If
        Rem retencao
        If CheckBox111.Checked = True Then
            ' CheckBox111 adds to bpmenos and rmenos, CheckBox110 to rmenos alone, CheckBox109 to
            ' bpmenos and emenos, CheckBox108 to igmenos and CheckBox107 to igmais.
            bpmenos = bpmenos + 1
            rmenos = rmenos + 1


        End If
        If CheckBox110.Checked = True Then

            rmenos = rmenos + 1


        End If
        If CheckBox109.Checked = True Then
            bpmenos = bpmenos + 1
            emenos = emenos + 1

        End If
        If CheckBox108.Checked = True Then

            igmenos = igmenos + 1

        End If
        If CheckBox107.Checked = True Then
            igmais = igmais + 1

        End If
        Rem retencao
        If CheckBox214.Checked = True Then
        End If

        If CheckBox213.Checked = True Then
            ' CheckBox213 adds to igmais, and CheckBox212 adds to both bpmenos and igmenos.
            igmais = igmais + 1

        End If

        If CheckBox212.Checked = True Then
            bpmenos = bpmenos + 1
            igmenos = igmenos + 1


        End If

        If CheckBox106.Checked = True Then
        End If

        If CheckBox210.Checked = True Then

        End If

        If CheckBox129.Checked = True Then
            ' CheckBox129 adds to bpmenos and rmais together; CheckBox128 adds to yyin.
            bpmenos = bpmenos + 1
            rmais = rmais + 1

        End If

        If CheckBox128.Checked = True Then
            yyin = yyin + 1
        End If
        Rem pulmones inicio
        If CheckBox126.Checked = True Then
            ' Outside the radio sets, the two lists and the quadrant step, bmais is raised only by
            ' CheckBox126, CheckBox123, CheckBox29 and CheckBox27, and bmenos only by CheckBox22.
            rmais = rmais + 1
            bmais = bmais + 1
        End If
        Rem pulmones fin

        Rem cardiacos inicio 
        If CheckBox113.Checked = True Then
            ' CheckBox113 and CheckBox125 add to yyang, CheckBox124 to rmais and bpmenos,
            ' CheckBox123 to bmais and CheckBox122 to rmenos.
            yyang = yyang + 1
        End If

        If CheckBox125.Checked = True Then
            yyang = yyang + 1

        End If
        If CheckBox124.Checked = True Then
            rmais = rmais + 1
            bpmenos = bpmenos + 1
        End If
        If CheckBox123.Checked = True Then
            bmais = bmais + 1
        End If
        If CheckBox122.Checked = True Then
            rmenos = rmenos + 1
        End If
        Rem cardiacos fim
        If CheckBox215.Checked = True Then
            ' CheckBox215 adds to rmais.
            rmais = rmais + 1
        End If


        Rem Fim


        Rem menstruacao
        If CheckBox137.Checked = True Then
            yyin = yyin + 1
            ' Each checked box in this section appends its points at pon(conta) and advances
            ' conta, in the order the boxes are tested. Repeats are kept, so VC4 and BP6 appear
            ' once per checked box. With every box checked, 14 boxes add two points and 5 add one,
            ' so conta reaches at most 33, within the 101 cleared slots.
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        ' Example: with only CheckBox137 and CheckBox136 checked, pon holds VC4, BP6, VC4, BP6 in
        ' slots 0 to 3, conta ends at 4 and yyin has risen by two.
        If CheckBox136.Checked = True Then
            yyin = yyin + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        If CheckBox249.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        If CheckBox130.Checked = True Then
            fmais = fmais + 1
            ' CheckBox130 and CheckBox132 append VC6 rather than VC4 before BP6; every other
            ' two-point box in this run appends VC4 first.
            pon(conta) = "VC6"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        If CheckBox132.Checked = True Then
            yyin = yyin + 1
            pon(conta) = "VC6"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        If CheckBox133.Checked = True Then

            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If
        Rem Sangre
        If CheckBox218.Checked = True Then

            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        ' rmenos is raised between the two pon writes; this does not change the order of the
        ' points.
        If CheckBox135.Checked = True Then
            yyin = yyin + 1
            pon(conta) = "VC4"
            rmenos = rmenos + 1
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1


        End If

        If CheckBox221.Checked = True Then

        End If

        If CheckBox220.Checked = True Then
            ' CheckBox220 is the only box in this point-adding run that raises yyang; the others
            ' raise yyin or an F, R or BP count.
            yyang = yyang + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If

        If CheckBox219.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

            Rem reglas fin 
        End If
        Rem Sustancia


        If CheckBox223.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        If CheckBox224.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        If CheckBox225.Checked = True Then
            yyin = yyin + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If

        If CheckBox211.Checked = True Then
            rmais = rmais + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If
        Rem trasnpiracion
        Rem Fin de trasnpiracion 
        If CheckBox227.Checked = True Then
            ' From here on each checked box appends only VC4.
            bpmenos = bpmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1

        End If

        If CheckBox226.Checked = True Then
            bpmenos = bpmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
        End If

        If CheckBox228.Checked = True Then
            ' Among the boxes that append VC4 alone, CheckBox228 raises bpmais, whereas
            ' CheckBox227 and CheckBox226 raise bpmenos.
            bpmais = bpmais + 1
            pon(conta) = "VC4"
            conta = conta + 1
        End If


        If CheckBox222.Checked = True Then
            fmais = fmais + 1
            pon(conta) = "VC4"
            conta = conta + 1
        End If

        If CheckBox131.Checked = True Then
            rmais = rmais + 1
            pon(conta) = "VC4"
            conta = conta + 1

        End If


        Rem apetitos
        If CheckBox232.Checked = True Then
            ' CheckBox232 and CheckBox229 add to emais, while CheckBox231 and CheckBox230 add to
            ' emenos.
            emais = emais + 1

        End If

        If CheckBox231.Checked = True Then
            emenos = emenos + 1

        End If

        If CheckBox230.Checked = True Then
            emenos = emenos + 1

        End If

        If CheckBox229.Checked = True Then
            emais = emais + 1
        End If
        Rem gosto
        If CheckBox216.Checked = True Then
            ' CheckBox216 adds to yyin.
            yyin = yyin + 1
        End If
        Rem apetite fin
        Rem azucar
        If CheckBox235.Checked = True Then
            emenos = emenos + 1

        End If
        Rem fin respiracion
        Rem inicio lengu
        If CheckBox234.Checked = True Then
            ' CheckBox234 adds to fmais, vbmais and emais together.
            fmais = fmais + 1
            vbmais = vbmais + 1
            emais = emais + 1

        End If
        Rem hambre
        If CheckBox233.Checked = True Then
            emais = emais + 1

        End If
        Rem respiracion
        Rem respiracion mayor
        If CheckBox217.Checked = True Then
            fmais = fmais + 1
        End If

        Rem hambre mas pescuezo
        If CheckBox241.Checked = True Then
            ' CheckBox241 adds to emais and igmais, CheckBox240 to emenos, CheckBox239 and
            ' CheckBox238 to yyang, CheckBox237 to igmais and CheckBox236 to pmais.
            emais = emais + 1
            igmais = igmais + 1

        End If
        If CheckBox240.Checked = True Then
            emenos = emenos + 1

        End If
        If CheckBox239.Checked = True Then
            yyang = yyang + 1

        End If
        If CheckBox238.Checked = True Then
            yyang = yyang + 1

        End If
        If CheckBox237.Checked = True Then
            igmais = igmais + 1

        End If
        If CheckBox236.Checked = True Then
            pmais = pmais + 1

        End If
        Rem NERVIOSO INICIO
        If CheckBox245.Checked = True Then
            ' CheckBox245 adds to fmais and rmais, CheckBox242 to cmenos and bpmenos, CheckBox243
            ' to fmais and CheckBox244 to yyin.
            fmais = fmais + 1
            rmais = rmais + 1

        End If
        If CheckBox242.Checked = True Then
            cmenos = cmenos + 1
            bpmenos = bpmenos + 1

        End If
        If CheckBox243.Checked = True Then
            fmais = fmais + 1

        End If
        If CheckBox244.Checked = True Then
            yyin = yyin + 1

        End If
        Rem NERViosa FIN

        Rem orinas inicio
        If CheckBox204.Checked = True Then
            ' CheckBox204 adds to rmais and CheckBox251 to fmais.
            rmais = rmais + 1

        End If

        Rem GANGO fin
        Rem GAGO inicio
        If CheckBox251.Checked = True Then
            fmais = fmais + 1

        End If

        Rem ULTIMO
        Rem sede inicio
        If CheckBox4.Checked = True Then
            ' These four boxes form opposite pairs: CheckBox4 and CheckBox3 move BP minus and
            ' plus, CheckBox21 and CheckBox20 move C plus and minus. Checking both of a pair adds
            ' one to each side of that organ.
            bpmenos = bpmenos + 1
        End If
        If CheckBox3.Checked = True Then
            bpmais = bpmais + 1
        End If
        If CheckBox21.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox20.Checked = True Then
            cmenos = cmenos + 1
        End If
        Rem sede fin
        Rem GANGO fin
        Rem AZUCAR inicio
        If CheckBox32.Checked = True Then
            ' CheckBox32 adds to emenos, CheckBox62 to cmais, CheckBox33 and CheckBox35 to pmais,
            ' CheckBox34 to pmenos and CheckBox25 to emais.
            emenos = emenos + 1
        End If
        If CheckBox62.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox33.Checked = True Then
            pmais = pmais + 1
        End If
        If CheckBox35.Checked = True Then
            pmais = pmais + 1
        End If
        If CheckBox34.Checked = True Then
            pmenos = pmenos + 1
        End If
        If CheckBox25.Checked = True Then
            emais = emais + 1
        End If
        Rem AZUCAR FIN
        Rem sede inicio
        If CheckBox24.Checked = True Then
            ' CheckBox24 adds to emenos, CheckBox31 to bpmenos, CheckBox23 to rmais and CheckBox22
            ' to bmenos.
            emenos = emenos + 1
        End If
        If CheckBox31.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox23.Checked = True Then
            rmais = rmais + 1
        End If
        If CheckBox22.Checked = True Then
            bmenos = bmenos + 1
        End If

        Rem FIN SEDE FIN 1
        Rem Azucar manifestaciones Inicio 
        If CheckBox29.Checked = True Then
            ' CheckBox29 adds to three plus counts at once. It is the only check box here that
            ' reaches an ID count; the other ID sources are the radio sets, the ear and dream
            ' combos, the two lists and the quadrant step.
            bmais = bmais + 1
            igmais = igmais + 1
            idmais = idmais + 1
        End If
        If CheckBox28.Checked = True Then
            rmais = rmais + 1
        End If
        If CheckBox27.Checked = True Then
            bmais = bmais + 1
        End If
        If CheckBox26.Checked = True Then
            fmais = fmais + 1
            vbmais = vbmais + 1
        End If
        Rem Azucar manifestaciones fin 
        Rem Azucar efecto inicio
        If CheckBox30.Checked = True Then
            ' CheckBox30 adds to fmenos.
            fmenos = fmenos + 1
        End If
        Rem Azucar efecto Fim
        If CheckBox53.Checked = True Then
            ' CheckBox53 adds to emais, CheckBox52 to igmais, CheckBox51 to emais and bpmais, and
            ' CheckBox50 to yyang.
            emais = emais + 1
        End If
        If CheckBox52.Checked = True Then
            igmais = igmais + 1
        End If
        If CheckBox51.Checked = True Then
            emais = emais + 1
            bpmais = bpmais + 1
        End If
        If CheckBox50.Checked = True Then
            yyang = yyang + 1
        End If
        Rem cha inicio
        Rem con leche vaca
        If CheckBox40.Checked = True Then
            ' CheckBox40 and CheckBox41 each add to emais.
            emais = emais + 1
        End If
        If CheckBox41.Checked = True Then
            emais = emais + 1
        End If

        Rem sin leche vasca
        Rem azucar
        If CheckBox37.Checked = True Then
            ' CheckBox37, CheckBox49 and CheckBox48 add to bpmenos, CheckBox36 to pmais,
            ' CheckBox39 to rmais, CheckBox47 to bpmais and emais, and CheckBox46 to fmais and
            ' vbmais.
            bpmenos = bpmenos + 1
        End If
        If CheckBox36.Checked = True Then
            pmais = pmais + 1
        End If
        Rem sin azucar
        If CheckBox49.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox48.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox39.Checked = True Then
            rmais = rmais + 1
        End If
        If CheckBox47.Checked = True Then
            bpmais = bpmais + 1
            emais = emais + 1
        End If
        If CheckBox46.Checked = True Then
            fmais = fmais + 1
            vbmais = vbmais + 1
        End If
        Rem Con leche sin vasca
        If CheckBox61.Checked = True Then
            ' CheckBox61 adds to emais and rmais together.
            emais = emais + 1
            rmais = rmais + 1
        End If
        Rem Cafe inicio
        Rem con leche vasca
        If CheckBox60.Checked = True Then
            ' CheckBox60 and CheckBox59 add to emais, and CheckBox58 adds to fmais.
            emais = emais + 1
        End If
        If CheckBox59.Checked = True Then
            emais = emais + 1
        End If

        Rem sin leche vasca
        If CheckBox58.Checked = True Then
            fmais = fmais + 1
        End If

        Rem Cafe Fin
        Rem Alcohol inicio
        Rem con leche vasca
        If CheckBox44.Checked = True Then
            ' CheckBox44 and CheckBox45 add to bpmenos, CheckBox42 and CheckBox38 to fmais,
            ' CheckBox57 to bpmenos and rmenos, and CheckBox56 to emais and cmais.
            bpmenos = bpmenos + 1
        End If
        If CheckBox45.Checked = True Then
            bpmenos = bpmenos + 1
        End If

        Rem sin leche vasca
        If CheckBox42.Checked = True Then
            fmais = fmais + 1
        End If
        If CheckBox38.Checked = True Then
            fmais = fmais + 1
        End If
        Rem Con leche sin vasca
        If CheckBox57.Checked = True Then
            bpmenos = bpmenos + 1
            rmenos = rmenos + 1
        End If
        If CheckBox56.Checked = True Then
            emais = emais + 1
            cmais = cmais + 1
        End If

        Rem Cafe Fin
        Rem Bebidas fWestas inicio
        If CheckBox43.Checked = True Then
            ' CheckBox43, CheckBox55 and CheckBox54 each raise cmais; checking all three adds
            ' three.
            cmais = cmais + 1
        End If
        If CheckBox55.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox54.Checked = True Then
            cmais = cmais + 1
        End If
        Rem Bebidas fWestas fin
        If CheckBox64.Checked = True Then
            ' CheckBox64 adds to bpmais and rmais, and CheckBox63 adds to cmais; these are the
            ' last check boxes read before the symptom list.
            bpmais = bpmais + 1
            rmais = rmais + 1
        End If
        If CheckBox63.Checked = True Then
            cmais = cmais + 1
        End If
        Rem Fim sintoma interno

        Dim Matrizceufat1(20) As String


        ' x1 walks the sintomaspaciente rows by index; an empty list leaves the loop body unrun
        ' and adds nothing to any count.
        Dim x1 As Integer
        Rem Esto recolhendo todos os sintomas INICIA CON
        For x1 = 0 To sintomaspaciente.Items.Count - 1
            ' Each symptom row is read from columns 1, 2, 3, 4, 6 and 7 into slots 10 to 15;
            ' column 5 is not read. Every row needs at least eight subitems, otherwise SubItems(7)
            ' throws. All six slots are rewritten per row, so nothing carries over. Only the first
            ' pair feeds overall yin and yang: "+" with "+" adds one to yang, "-" with "-" adds
            ' one to yin.
            Matrizceufat1(10) = Me.sintomaspaciente.Items(x1).SubItems(1).Text
            ' Matrizceufat1 is declared with 21 slots, but only slots 10 to 15 are used, as three
            ' code and sign pairs: 10 with 11, 12 with 13, 14 with 15.
            Matrizceufat1(11) = Me.sintomaspaciente.Items(x1).SubItems(2).Text
            Matrizceufat1(12) = Me.sintomaspaciente.Items(x1).SubItems(3).Text
            Matrizceufat1(13) = Me.sintomaspaciente.Items(x1).SubItems(4).Text
            Matrizceufat1(14) = Me.sintomaspaciente.Items(x1).SubItems(6).Text
            Matrizceufat1(15) = Me.sintomaspaciente.Items(x1).SubItems(7).Text


            Rem +

            If Matrizceufat1(10) = "+" And Matrizceufat1(11) = "+" Then : yyang = (yyang + 1)

            End If
            Rem -
            If Matrizceufat1(10) = "-" And Matrizceufat1(11) = "-" Then : yyin = (yyin + 1)

            End If
            ' Organ counts use all three pairs of the row, so one row can add up to three to the
            ' same count. Example: F with "+" in every pair adds three to fmais.
            If Matrizceufat1(10) = "F" And Matrizceufat1(11) = "+" Then : fmais = (fmais + 1)

            End If
            ' Only the first pair is also tested as "+" with "+" or "-" with "-". A row whose
            ' first pair is F with "+" adds to fmais but never to yyang, because both cells of
            ' that pair would have to be signs.
            If Matrizceufat1(10) = "F" And Matrizceufat1(11) = "-" Then : fmenos = (fmenos + 1)

            End If
            Rem 12 13 F +
            If Matrizceufat1(12) = "F" And Matrizceufat1(13) = "+" Then : fmais = (fmais + 1)

            End If
            If Matrizceufat1(12) = "F" And Matrizceufat1(13) = "-" Then : fmenos = (fmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "F" And Matrizceufat1(15) = "+" Then : fmais = (fmais + 1)

            End If
            If Matrizceufat1(14) = "F" And Matrizceufat1(15) = "-" Then : fmenos = (fmenos + 1)

            End If
            ' The blocks below repeat the F pattern for VB, C, ID, PC, TA, E, BP, P, IG, R and B,
            ' six tests each. A new organ code needs all six tests, or it will count in some pairs
            ' and not in others.
            If Matrizceufat1(10) = "VB" And Matrizceufat1(11) = "+" Then : vbmais = (vbmais + 1)

            End If
            If Matrizceufat1(10) = "VB" And Matrizceufat1(11) = "-" Then : vbmenos = (vbmenos + 1)

            End If
            If Matrizceufat1(12) = "VB" And Matrizceufat1(13) = "+" Then : vbmais = (vbmais + 1)

            End If
            If Matrizceufat1(12) = "VB" And Matrizceufat1(13) = "-" Then : vbmenos = (vbmenos + 1)

            End If
            If Matrizceufat1(14) = "VB" And Matrizceufat1(15) = "+" Then : vbmais = (vbmais + 1)

            End If
            If Matrizceufat1(14) = "VB" And Matrizceufat1(15) = "-" Then : vbmenos = (vbmenos + 1)

            End If
            ' Example: a row with pairs C -, C -, E + adds two to cmenos here and one to emais in
            ' the E block further down.
            If Matrizceufat1(10) = "C" And Matrizceufat1(11) = "+" Then : cmais = (cmais + 1)

            End If
            If Matrizceufat1(10) = "C" And Matrizceufat1(11) = "-" Then : cmenos = (cmenos + 1)

            End If

            Rem 12 13
            If Matrizceufat1(12) = "C" And Matrizceufat1(13) = "+" Then : cmais = (cmais + 1)

            End If
            If Matrizceufat1(12) = "C" And Matrizceufat1(13) = "-" Then : cmenos = (cmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "C" And Matrizceufat1(15) = "+" Then : cmais = (cmais + 1)

            End If
            If Matrizceufat1(14) = "C" And Matrizceufat1(15) = "-" Then : cmenos = (cmenos + 1)

            End If
            If Matrizceufat1(10) = "ID" And Matrizceufat1(11) = "+" Then : idmais = (idmais + 1)

            End If
            If Matrizceufat1(10) = "ID" And Matrizceufat1(11) = "-" Then : idmenos = (idmenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "ID" And Matrizceufat1(13) = "+" Then : idmais = (idmais + 1)

            End If
            If Matrizceufat1(12) = "ID" And Matrizceufat1(13) = "-" Then : idmenos = (idmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "ID" And Matrizceufat1(15) = "+" Then : idmais = (idmais + 1)

            End If
            If Matrizceufat1(14) = "ID" And Matrizceufat1(15) = "-" Then : idmenos = (idmenos + 1)

            End If
            Rem 10 11
            If Matrizceufat1(10) = "PC" And Matrizceufat1(11) = "+" Then : pcmais = (pcmais + 1)

            End If
            If Matrizceufat1(10) = "PC" And Matrizceufat1(11) = "-" Then : pcmenos = (pcmenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "PC" And Matrizceufat1(13) = "+" Then : pcmais = (pcmais + 1)

            End If
            If Matrizceufat1(12) = "PC" And Matrizceufat1(13) = "-" Then : pcmenos = (pcmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "PC" And Matrizceufat1(15) = "+" Then : pcmais = (pcmais + 1)

            End If
            If Matrizceufat1(14) = "PC" And Matrizceufat1(15) = "-" Then : pcmenos = (pcmenos + 1)

            End If
            Rem 10 11
            If Matrizceufat1(10) = "TA" And Matrizceufat1(11) = "+" Then : tamais = (tamais + 1)

            End If
            If Matrizceufat1(10) = "TA" And Matrizceufat1(11) = "-" Then : tamenos = (tamenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "TA" And Matrizceufat1(13) = "+" Then : tamais = (tamais + 1)

            End If
            If Matrizceufat1(12) = "TA" And Matrizceufat1(13) = "-" Then : tamenos = (tamenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "TA" And Matrizceufat1(15) = "+" Then : tamais = (tamais + 1)

            End If
            If Matrizceufat1(14) = "TA" And Matrizceufat1(15) = "-" Then : tamenos = (tamenos + 1)

            End If
            Rem 10 11
            If Matrizceufat1(10) = "E" And Matrizceufat1(11) = "+" Then : emais = (emais + 1)

            End If
            If Matrizceufat1(10) = "E" And Matrizceufat1(11) = "-" Then : emenos = (emenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "E" And Matrizceufat1(13) = "+" Then : emais = (emais + 1)

            End If
            If Matrizceufat1(12) = "E" And Matrizceufat1(13) = "-" Then : emenos = (emenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "E" And Matrizceufat1(15) = "+" Then : emais = (emais + 1)

            End If
            If Matrizceufat1(14) = "E" And Matrizceufat1(15) = "-" Then : emenos = (emenos + 1)

            End If
            Rem 10 11
            If Matrizceufat1(10) = "BP" And Matrizceufat1(11) = "+" Then : bpmais = (bpmais + 1)

            End If
            If Matrizceufat1(10) = "BP" And Matrizceufat1(11) = "-" Then : bpmenos = (bpmenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "BP" And Matrizceufat1(13) = "+" Then : bpmais = (bpmais + 1)

            End If
            If Matrizceufat1(12) = "BP" And Matrizceufat1(13) = "-" Then : bpmenos = (bpmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "BP" And Matrizceufat1(15) = "+" Then : bpmais = (bpmais + 1)

            End If
            If Matrizceufat1(14) = "BP" And Matrizceufat1(15) = "-" Then : bpmenos = (bpmenos + 1)

            End If
            Rem 10 11
            If Matrizceufat1(10) = "P" And Matrizceufat1(11) = "+" Then : pmais = (pmais + 1)

            End If
            If Matrizceufat1(10) = "P" And Matrizceufat1(11) = "-" Then : pmenos = (pmenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "P" And Matrizceufat1(13) = "+" Then : pmais = (pmais + 1)

            End If
            If Matrizceufat1(12) = "P" And Matrizceufat1(13) = "-" Then : pmenos = (pmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "P" And Matrizceufat1(15) = "+" Then : pmais = (pmais + 1)

            End If
            If Matrizceufat1(14) = "P" And Matrizceufat1(15) = "-" Then : pmenos = (pmenos + 1)

            End If
            Rem 10 11
            If Matrizceufat1(10) = "IG" And Matrizceufat1(11) = "+" Then : igmais = (igmais + 1)

            End If
            If Matrizceufat1(10) = "IG" And Matrizceufat1(11) = "-" Then : igmenos = (igmenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "IG" And Matrizceufat1(13) = "+" Then : igmais = (igmais + 1)

            End If
            If Matrizceufat1(12) = "IG" And Matrizceufat1(13) = "-" Then : igmenos = (igmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "IG" And Matrizceufat1(15) = "+" Then : igmais = (igmais + 1)

            End If
            If Matrizceufat1(14) = "IG" And Matrizceufat1(15) = "-" Then : igmenos = (igmenos + 1)

            End If
            Rem 10 11
            If Matrizceufat1(10) = "R" And Matrizceufat1(11) = "+" Then : rmais = (rmais + 1)

            End If
            ' Codes are compared untrimmed, so a cell holding "R " with a trailing space matches
            ' none of these tests and the pair adds nothing.
            If Matrizceufat1(10) = "R" And Matrizceufat1(11) = "-" Then : rmenos = (rmenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "R" And Matrizceufat1(13) = "+" Then : rmais = (rmais + 1)

            End If
            If Matrizceufat1(12) = "R" And Matrizceufat1(13) = "-" Then : rmenos = (rmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "R" And Matrizceufat1(15) = "+" Then : rmais = (rmais + 1)

            End If
            If Matrizceufat1(14) = "R" And Matrizceufat1(15) = "-" Then : rmenos = (rmenos + 1)

            End If
            Rem 10 11
            If Matrizceufat1(10) = "B" And Matrizceufat1(11) = "+" Then : bmais = (bmais + 1)

            End If
            If Matrizceufat1(10) = "B" And Matrizceufat1(11) = "-" Then : bmenos = (bmenos + 1)

            End If
            Rem 12 13
            If Matrizceufat1(12) = "B" And Matrizceufat1(13) = "+" Then : bmais = (bmais + 1)

            End If
            If Matrizceufat1(12) = "B" And Matrizceufat1(13) = "-" Then : bmenos = (bmenos + 1)

            End If
            Rem 14 15
            If Matrizceufat1(14) = "B" And Matrizceufat1(15) = "+" Then : bmais = (bmais + 1)

            End If
            If Matrizceufat1(14) = "B" And Matrizceufat1(15) = "-" Then : bmenos = (bmenos + 1)

            End If

        Next
        ' This clearing pass blanks the overall rows, the P and PC mark strings and every
        ' MaskedTextBox mark row, but not the o-prefixed rows or the other mark strings.
        Myin.Text = ""
        Myang.Text = ""
        pppma = ""
        pppme = ""
        pcma = ""
        pcme = ""
        ' MaskedTextBox pairs map to organs as the drawing step writes them: 11 and 12 for P plus
        ' and minus, 23 and 24 for PC, 3 and 4 for C, 5 and 6 for BP, 15 and 16 for F, 19 and 20
        ' for R, 9 and 10 for IG, 21 and 22 for TA, 2 and 1 for ID, 7 and 8 for E, 13 and 14 for
        ' VB, 17 and 18 for B.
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
        ' idid starts empty and the others start as a single space. Either way the value differs
        ' from "yang" and "yin", so an unanswered organ adds nothing below.
        idid = ""
        ' vbvb through pcpc hold each organ's quadrant verdict until it is turned into a count
        ' further down; none of them is read before that point.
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
        ' Each organ is judged from two radio pairs. Only one of the four combinations gives
        ' "yang", here RadioButton1 with RadioButton4; the other three give "yin". If either pair
        ' has nothing checked, the value stays unset and the organ gets nothing from this step. If
        ' several tests match, the later assignment wins.
        If RadioButton1.Checked = True And RadioButton4.Checked = True Then
            idid = "yang"

        End If
        If RadioButton1.Checked = True And RadioButton6.Checked = True Then
            idid = "yin"
        End If

        If RadioButton2.Checked = True And RadioButton6.Checked = True Then
            idid = "yin"
        End If

        If RadioButton2.Checked = True And RadioButton4.Checked = True Then
            idid = "yin"
        End If

        ' VB gives "yang" only for RadioButton8 with RadioButton14; the other three combinations
        ' give "yin".
        If RadioButton8.Checked = True And RadioButton14.Checked = True Then
            vbvb = "yang"

        End If
        If RadioButton9.Checked = True And RadioButton13.Checked = True Then
            vbvb = "yin"
        End If
        If RadioButton9.Checked = True And RadioButton14.Checked = True Then
            vbvb = "yin"
        End If
        If RadioButton8.Checked = True And RadioButton13.Checked = True Then
            vbvb = "yin"
        End If

        ' B gives "yang" only for RadioButton10 with RadioButton7.
        If RadioButton10.Checked = True And RadioButton7.Checked = True Then
            bb = "yang"
        End If
        If RadioButton10.Checked = True And RadioButton3.Checked = True Then
            bb = "yin"
        End If
        If RadioButton11.Checked = True And RadioButton3.Checked = True Then
            bb = "yin"
        End If
        If RadioButton11.Checked = True And RadioButton7.Checked = True Then
            bb = "yin"
        End If


        ' C gives "yang" only for RadioButton23 with RadioButton29.
        If RadioButton23.Checked = True And RadioButton29.Checked = True Then
            cc = "yang"
        End If
        If RadioButton23.Checked = True And RadioButton28.Checked = True Then
            cc = "yin"
        End If
        If RadioButton24.Checked = True And RadioButton28.Checked = True Then
            cc = "yin"
        End If
        If RadioButton24.Checked = True And RadioButton29.Checked = True Then
            cc = "yin"
        End If
        ' F gives "yang" only for RadioButton21 with RadioButton26.
        If RadioButton21.Checked = True And RadioButton26.Checked = True Then
            ff = "yang"
        End If
        If RadioButton21.Checked = True And RadioButton25.Checked = True Then
            ff = "yin"
        End If
        If RadioButton22.Checked = True And RadioButton25.Checked = True Then
            ff = "yin"
        End If
        If RadioButton22.Checked = True And RadioButton26.Checked = True Then
            ff = "yin"
        End If

        ' R gives "yang" only for RadioButton19 with RadioButton17.
        If RadioButton19.Checked = True And RadioButton17.Checked = True Then
            rr = "yang"
        End If
        If RadioButton19.Checked = True And RadioButton16.Checked = True Then
            rr = "yin"
        End If
        If RadioButton20.Checked = True And RadioButton16.Checked = True Then
            rr = "yin"
        End If
        If RadioButton20.Checked = True And RadioButton17.Checked = True Then
            rr = "yin"
        End If

        ' The tests for IG and the organs below list a "yin" combination first, but the rule is
        ' the same: one combination in four gives "yang". Here that is RadioButton38 with
        ' RadioButton44.
        If RadioButton38.Checked = True And RadioButton43.Checked = True Then
            igig = "yin"
        End If
        If RadioButton38.Checked = True And RadioButton44.Checked = True Then
            igig = "yang"
        End If
        If RadioButton39.Checked = True And RadioButton43.Checked = True Then
            igig = "yin"
        End If
        If RadioButton39.Checked = True And RadioButton44.Checked = True Then
            igig = "yin"
        End If

        ' E gives "yang" only for RadioButton36 with RadioButton41; the other three combinations
        ' give "yin".
        If RadioButton36.Checked = True And RadioButton40.Checked = True Then
            ee = "yin"
        End If
        If RadioButton36.Checked = True And RadioButton41.Checked = True Then
            ee = "yang"
        End If

        If RadioButton37.Checked = True And RadioButton40.Checked = True Then
            ee = "yin"
        End If

        If RadioButton37.Checked = True And RadioButton41.Checked = True Then
            ee = "yin"
        End If

        ' TA gives "yang" only for RadioButton34 with RadioButton32.
        If RadioButton34.Checked = True And RadioButton31.Checked = True Then
            tata = "yin"
        End If
        If RadioButton34.Checked = True And RadioButton32.Checked = True Then
            tata = "yang"
        End If

        If RadioButton35.Checked = True And RadioButton31.Checked = True Then
            tata = "yin"

        End If
        If RadioButton35.Checked = True And RadioButton32.Checked = True Then
            tata = "yin"

        End If

        ' P gives "yang" only for RadioButton53 with RadioButton59.
        If RadioButton53.Checked = True And RadioButton58.Checked = True Then
            pp = "yin"
        End If
        If RadioButton53.Checked = True And RadioButton59.Checked = True Then
            pp = "yang"
        End If

        If RadioButton54.Checked = True And RadioButton58.Checked = True Then
            pp = "yin"
        End If
        If RadioButton54.Checked = True And RadioButton59.Checked = True Then
            pp = "yin"

        End If

        ' BP gives "yang" only for RadioButton51 with RadioButton56.
        If RadioButton51.Checked = True And RadioButton55.Checked = True Then
            bpbp = "yin"
        End If
        If RadioButton51.Checked = True And RadioButton56.Checked = True Then
            bpbp = "yang"

        End If

        If RadioButton52.Checked = True And RadioButton55.Checked = True Then
            bpbp = "yin"

        End If
        If RadioButton52.Checked = True And RadioButton56.Checked = True Then
            bpbp = "yin"

        End If

        ' PC gives "yang" only for RadioButton49 with RadioButton47.
        If RadioButton49.Checked = True And RadioButton46.Checked = True Then
            pcpc = "yin"

        End If
        If RadioButton49.Checked = True And RadioButton47.Checked = True Then
            pcpc = "yang"
        End If

        If RadioButton50.Checked = True And RadioButton46.Checked = True Then
            pcpc = "yin"

        End If
        If RadioButton50.Checked = True And RadioButton47.Checked = True Then
            pcpc = "yin"
        End If

        ' Each organ's quadrant result adds at most one to its plus or minus count. An unset value
        ' adds nothing.
        If idid = "yang" Then

            idmais = idmais + 1
        End If
        If idid = "yin" Then
            idmenos = idmenos + 1

        End If

        If vbvb = "yang" Then
            ' Example: vbvb "yin" with no other VB input adds one to vbmenos, so the VB minus row
            ' later shows a single "- ".
            vbmais = vbmais + 1
        End If
        If vbvb = "yin" Then
            vbmenos = vbmenos + 1

        End If


        If bb = "yang" Then

            bmais = bmais + 1
        End If
        If bb = "yin" Then
            bmenos = bmenos + 1

        End If

        If cc = "yang" Then

            cmais = cmais + 1
        End If
        If cc = "yin" Then
            cmenos = cmenos + 1

        End If

        If ff = "yang" Then

            fmais = fmais + 1
        End If
        If ff = "yin" Then
            fmenos = fmenos + 1

        End If

        If rr = "yang" Then

            rmais = rmais + 1
        End If
        If rr = "yin" Then
            rmenos = rmenos + 1

        End If

        If igig = "yang" Then
            igmais = igmais + 1

        End If
        If igig = "yin" Then
            igmenos = igmenos + 1

        End If

        If ee = "yang" Then
            emais = emais + 1

        End If
        If ee = "yin" Then
            emenos = emenos + 1


        End If

        If tata = "yang" Then
            tamais = tamais + 1

        End If
        If tata = "yin" Then
            tamenos = tamenos + 1

        End If

        If pp = "yang" Then
            pmais = pmais + 1

        End If
        If pp = "yin" Then
            pmenos = pmenos + 1

        End If
        If bpbp = "yang" Then
            bpmais = bpmais + 1

        End If
        If bpbp = "yin" Then
            bpmenos = bpmenos + 1

        End If

        If pcpc = "yang" Then
            pcmais = pcmais + 1

        End If
        If pcpc = "yin" Then
            pcmenos = pcmenos + 1

        End If

        ' Every output is cleared before drawing because each row below is written only when its
        ' count is above zero. Without this, a count that dropped to zero would keep the marks
        ' from the previous call.
        Myin.Text = ""
        Myang.Text = ""
        ' oyin and oyang are cleared only in this second pass, not in the first; the same holds
        ' for every o-prefixed organ row.
        oyin.Text = ""
        oyang.Text = ""
        pppma = ""
        pppme = ""
        pcma = ""
        pcme = ""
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
        ' Each count becomes one mark plus a trailing space, written to both the MaskedTextBox and
        ' the matching o-prefixed box. The loop runs from 0 to count - 1, exactly count times, and
        ' the > 0 test leaves the row empty for zero. Example: pmenos = 3 gives "- - - ".
        Dim hh As Double
        ' hh only drives the For loops below and is reused by each of them. Each For sets it
        ' afresh, and its value after a loop is not read.
        hh = 0
        ' The mark strings are appended to, so they must start empty. They were reset at the top
        ' of this method; otherwise marks would pile up on each call.
        If pmenos > 0 Then
            For hh = 0 To pmenos - 1
                pppme = pppme & "- "
            Next
            ' P minus marks go to MaskedTextBox12 and opmenos from the same string, so after each
            ' call both show the same count.
            MaskedTextBox12.Text = pppme
            opmenos.Text = pppme
        End If
        If pmais > 0 Then
            For hh = 0 To pmais - 1
                pppma = pppma & "+ "
            Next
            MaskedTextBox11.Text = pppma
            opmais.Text = pppma
        End If
        If pcmais > 0 Then
            ' Example: pcmais = 2 gives "+ + " in both MaskedTextBox23 and opcmais.
            For hh = 0 To pcmais - 1
                pcma = pcma & "+ "
            Next
            MaskedTextBox23.Text = pcma
            opcmais.Text = pcma
        End If
        If pcmenos > 0 Then
            For hh = 0 To pcmenos - 1
                pcme = pcme & "- "
            Next
            MaskedTextBox24.Text = pcme
            opcmenos.Text = pcme
        End If
        If cmais > 0 Then
            For hh = 0 To cmais - 1
                cma = cma & "+ "
            Next
            MaskedTextBox3.Text = cma
            ocmais.Text = cma
        End If
        If cmenos > 0 Then
            For hh = 0 To cmenos - 1
                cme = cme & "- "
            Next
            MaskedTextBox4.Text = cme
            ocmenos.Text = cme
        End If
        If bpmais > 0 Then
            For hh = 0 To bpmais - 1
                bpma = bpma & "+ "
            Next
            MaskedTextBox5.Text = bpma
            obpmais.Text = bpma
        End If
        If bpmenos > 0 Then
            For hh = 0 To bpmenos - 1
                bpme = bpme & "- "
            Next
            MaskedTextBox6.Text = bpme
            obpmenos.Text = bpme
        End If
        If fmais > 0 Then
            For hh = 0 To fmais - 1
                fma = fma & "+ "
            Next
            MaskedTextBox15.Text = fma
            ofmais.Text = fma
        End If
        If fmenos > 0 Then
            For hh = 0 To fmenos - 1
                fme = fme & "- "
            Next
            MaskedTextBox16.Text = fme
            ofmenos.Text = fme
        End If
        If rmais > 0 Then
            For hh = 0 To rmais - 1
                rma = rma & "+ "
            Next
            MaskedTextBox19.Text = rma
            ormais.Text = rma
        End If
        If rmenos > 0 Then
            For hh = 0 To rmenos - 1
                rme = rme & "- "
            Next
            MaskedTextBox20.Text = rme
            ormenos.Text = rme
        End If
        If igmais > 0 Then
            For hh = 0 To igmais - 1
                igma = igma & "+ "
            Next
            MaskedTextBox9.Text = igma
            oigmais.Text = igma
        End If
        If igmenos > 0 Then
            For hh = 0 To igmenos - 1
                igme = igme & "- "
            Next
            MaskedTextBox10.Text = igme
            oigmenos.Text = igme
        End If
        If tamais > 0 Then
            For hh = 0 To tamais - 1
                tama = tama & "+ "
            Next
            MaskedTextBox21.Text = tama
            otamais.Text = tama
        End If
        If tamenos > 0 Then
            For hh = 0 To tamenos - 1
                tame = tame & "- "
            Next
            MaskedTextBox22.Text = tame
            otamenos.Text = tame
        End If
        If idmais > 0 Then
            For hh = 0 To idmais - 1
                idma = idma & "+ "
            Next
            ' ID is the only organ whose plus row has the higher MaskedTextBox number: idmais goes
            ' to MaskedTextBox2 and idmenos to MaskedTextBox1.
            MaskedTextBox2.Text = idma
            oidmais.Text = idma
        End If
        If idmenos > 0 Then
            For hh = 0 To idmenos - 1
                idme = idme & "- "
            Next
            MaskedTextBox1.Text = idme
            oidmenos.Text = idme
        End If
        If emais > 0 Then
            For hh = 0 To emais - 1
                ema = ema & "+ "
            Next
            MaskedTextBox7.Text = ema
            oemais.Text = ema
        End If
        If emenos > 0 Then
            For hh = 0 To emenos - 1
                eme = eme & "- "
            Next
            MaskedTextBox8.Text = eme
            oemenos.Text = eme
        End If
        If vbmais > 0 Then
            For hh = 0 To vbmais - 1
                vbma = vbma & "+ "
            Next
            MaskedTextBox13.Text = vbma
            ovbmais.Text = vbma
        End If
        If vbmenos > 0 Then
            For hh = 0 To vbmenos - 1
                vbme = vbme & "- "
            Next
            MaskedTextBox14.Text = vbme
            ovbmenos.Text = vbme
        End If
        If bmais > 0 Then
            For hh = 0 To bmais - 1
                bma = bma & "+ "
            Next
            MaskedTextBox17.Text = bma
            obmais.Text = bma
        End If
        ' The B minus row is cleared just before it is refilled, so a zero bmenos leaves it empty.
        obmenos.Text = ""
        MaskedTextBox18.Text = ""
        If bmenos > 0 Then
            For hh = 0 To bmenos - 1
                bme = bme & "- "
            Next
            MaskedTextBox18.Text = bme
            obmenos.Text = bme
        End If

        ' static_mira and static_mira1 are locals, so they start empty on every call; they collect
        ' the overall minus and plus marks.
        Dim static_mira As String
        Dim static_mira1 As String
        static_mira = ""
        static_mira1 = ""
        ' Overall yin is drawn with minus marks and yang with plus marks, in both Myin and oyin
        ' and in Myang and oyang. Example: yyin = 2 and yyang = 4 give "- - " and "+ + + + ".
        If yyin > 0 Then
            For hh = 0 To yyin - 1
                static_mira = static_mira & "- "
            Next
            Myin.Text = static_mira
            oyin.Text = static_mira
        End If
        If yyang > 0 Then
            For hh = 0 To yyang - 1
                static_mira1 = static_mira1 & "+ "
            Next
            Myang.Text = static_mira1
            oyang.Text = static_mira1

        End If

        objeyinyang.Text = ""
        DIAGYINYANG.Text = ""
        ' A tie, including 0 against 0, runs neither branch. mostrayin, mostrayang, diagnostico3
        ' and objetivo3 then keep the text they held before this call, while objeyinyang and
        ' DIAGYINYANG stay cleared. Example: yyang = 4 and yyin = 2 choose the yang text.
        If yyang > yyin Then

            ' In each branch mostrayin receives the diagnosis text and mostrayang the treatment
            ' text, whichever total leads, and both are copied as a pair to diagnostico3 and
            ' objetivo3.
            mostrayin = "Excesso de Yang ou Deficiência de Yin geral"
            mostrayang = "Sedar o Yang ou tonificar o Yin geral"
            diagnostico3 = mostrayin
            objetivo3 = mostrayang

        End If
        If yyang < yyin Then

            ' Example: yyin = 5 and yyang = 3 choose this yin text. Both tests are strict
            ' comparisons, so at most one branch runs in a call.
            mostrayin = "Excesso de Yin ou Deficiência de Yang geral"
            mostrayang = "Sedar o Yin ou tonificar o Yang geral"
            diagnostico3 = mostrayin
            objetivo3 = mostrayang

        End If

    End Sub


End Class
