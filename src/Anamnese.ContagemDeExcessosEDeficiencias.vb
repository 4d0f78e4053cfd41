' Scores a patient form by tallying a plus count and a minus count for each of twelve labels (P,
' PC, C, BP, F, R, IG, TA, ID, E, VB, B), plus a yin count and a yang count, from the form's radio
' buttons, combo boxes, check boxes and two list views. The work runs in one pass: zero every
' counter and display string, read each input section and increment counters, then turn each count
' into a bar of repeated "+ " or "- " marks shown in a MaskedTextBox and a matching label. The
' counters and bar strings are fields shared across the form and are only incremented after the
' reset, so the order of the input sections never changes the totals. Some check boxes also append
' point codes to the pon array through the conta cursor. The final yin/yang comparison sets the
' diagnosis and objective text fields.
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every score from scratch on each call, reading control state as it is at that
    ''' moment, so it can be called again after the user changes any input. Nothing is returned:
    ''' results land in the counter fields, the bar strings, the pon array, the MaskedTextBox and
    ''' label controls, and diagnostico3/objetivo3.
    ''' </summary>
    Private Sub muitacoisa()
        ' Every counter is later changed only by "x = x + 1", so each must start at zero here.
        ' Without this reset a second call would add the new findings on top of the previous
        ' totals and double the bars.
        yyang = 0
        yyin = 0
        cmais = 0
        cmenos = 0
        conta = 0
        ca = 0
        idmais = 0
        Myin.Text = ""
        Myang.Text = ""
        ' The ID counters are reset here with the rest of the form-level state; their order among
        ' the resets does not matter, because no counter is read until the reset block has
        ' finished.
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
        ' The bar strings are built below by appending one "+ " or "- " per count, so they must
        ' start empty; otherwise a repeated call would extend the bars left from the previous run
        ' instead of replacing them.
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
        TabPage17.Focus()
        '''''''''''''''''narina

        If RadioButton86.Checked = True Then
            ' First of three radio-button sets read the same way. Each of its 24 radios feeds
            ' exactly one counter, two per label (plus then minus), in the order P, PC, C, BP, F,
            ' R, IG, TA, ID, E, VB, B. Because all three sets feed the same twelve counter pairs,
            ' a label can gain up to three points from radios alone, e.g. RadioButton86, 61 and
            ' 128 checked gives pmais = 3.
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
        ' RadioButton95 and the other minus radios of this set each add to the minus counter of
        ' the same label as the radio just before them; keep that pairing if a radio is added or
        ' renamed.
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

        If RadioButton61.Checked = True Then
            ' Second radio set; its control numbers do not follow the label order (68/69 feed BP,
            ' 76/77 F, 74/75 R, 72/73 IG, 70/71 TA, 84/85 ID, 82/83 E, 80/81 VB, 78/79 B). The
            ' mapping lives only in these names, so renaming a radio in the designer silently
            ' moves or drops its point.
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

        If RadioButton128.Checked = True Then
            ' Third radio set: 128 to 133 cover P, PC and C, and 152 to 169 cover the remaining
            ' nine labels, again plus before minus.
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

        '''''''''''''inicio de alteração''''''''''''
        ''''''''caso do Yin Yang
        If ComboBox8.Text = "Yin +" Then
            ' ComboBox8, humo, funca and lesa are compared without Trim, so their text must equal
            ' the literal exactly, including the space before the sign and any trailing spaces.
            yyin = yyin + 1
        End If
        If ComboBox8.Text = "Yang +" Then
            yyang = yyang + 1
        End If
        If humo.Text = "Yin -" Then
            ' For humo, funca and lesa the mapping is crossed: "Yin -" adds to yyang and "Yang -"
            ' adds to yyin. Example: ComboBox8 = "Yang +", humo = "Yin -", funca = "Yang -" gives
            ' yyang = 2 and yyin = 1.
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
        If ComboBox12.Text = "Frio" Then
            ' ComboBox12 adds to the yin side for "Frio" and to the yang side for "Calor"; any
            ' other text leaves both counts unchanged.
            yyin = yyin + 1
        End If
        If ComboBox12.Text = "Calor" Then
            yyang = yyang + 1
        End If
        ''''''''caso da emoção
        If Trim(emoco.Text) = "Raiva" Then
            ' From here on most combo boxes are compared after Trim, which removes only leading
            ' and trailing spaces; case, accents and inner spacing must still match the literal
            ' exactly. A combo holds one text, so at most one branch of a block fires, but a
            ' branch may feed several counters: "Tristeza" adds one to both cmenos and pmenos.
            fmais = fmais + 1
        End If
        If Trim(emoco.Text) = "Alegria" Then
            cmais = cmais + 1
        End If
        If Trim(emoco.Text) = "Preocupação" Then
            ' "Preocupação" raises one label and lowers another in the same branch, so a single
            ' choice can move two different bars at once.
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
        ''''''''caso a cor da lingua
        If Trim(ComboBox3.Text) = "Esverdeado" Then
            ' Tongue colour: each of the five literals feeds exactly one counter; text not in the
            ' list, or an empty box, adds nothing.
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
        'caso do sabor
        If Trim(ComboBox2.Text) = "Amargo" Then
            ' "Amargo" counts for both fmais and vbmais; the same literal in ComboBox21 below
            ' feeds cmais instead, because each combo has its own mapping even where the words
            ' coincide.
            fmais = fmais + 1
            vbmais = vbmais + 1
        End If
        If Trim(ComboBox2.Text) = "Doce" Then
            bpmenos = bpmenos + 1
            emenos = emenos + 1
        End If
        If Trim(ComboBox2.Text) = "Ácido e pútrido" Then
            emenos = emenos + 1
        End If
        If Trim(ComboBox2.Text) = "Ausência de paladar" Then
            bpmenos = bpmenos + 1
        End If
        If Trim(ComboBox2.Text) = "Picante" Then
            pmais = pmais + 1
        End If
        '''''''''caso o cheiro corporal

        If Trim(ComboBox21.Text) = "Amargo" Then
            ' ComboBox21 reuses several literals from ComboBox2 ("Amargo", "Doce", "Picante") but
            ' maps them to different counters, so the two blocks cannot be merged into one shared
            ' table without changing results.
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
            pmenos = pmenos + 1
        End If
        '''''''''''''caso o sono e o sonho''''''''
        ''''''''caso o sono
        If Trim(comodorm.Text) = "Insônia" Then
            ' Plain "Insônia" adds to three counters. The longer insomnia texts below are matched
            ' by full equality, not by prefix, so "Insônia com palpitações" takes only its own
            ' branch and never also triggers this one.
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
            ' This option moves only the yin count and no label counter.
            yyin = yyin + 1
        End If
        ' The comparison literal has to match the combo item character for character, including
        ' its inner wording and punctuation; editing either side alone stops this branch from ever
        ' firing.
        If Trim(comodorm.Text) = "Sonolência ou hipersônia com fadiga que dorme-se ao fechar os olhos e desperta-se ao ser chamado" Then
            cmenos = cmenos + 1
            rmenos = rmenos + 1
        End If
        If Trim(comodorm.Text) = "Hipersônia em doença aguda febril 'sono comatoso'" Then
            cmais = cmais + 1
            pcmais = pcmais + 1
        End If
        '''''''caso a garganta
        ''''''''faringite''''''''''''''''''''''
        If Trim(ComboBox7.Text) = "Garganta avermelhada, inchada e dolorida" Then
            ' Throat findings: several distinct descriptions feed the same pair pmais and emais,
            ' so choosing any of them gives the same +1/+1 result; one also adds bpmenos.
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
            ' "Dor de garganta" is the only throat choice that feeds IG; the shorter texts further
            ' down feed P or E alone.
            igmais = igmais + 1
        End If

        If Trim(ComboBox7.Text) = "Garganta avermelhada" Then
            pmais = pmais + 1
        End If

        ' Full-string equality keeps "Garganta com úlcera" apart from the longer "Garganta com
        ' úlcera e manchas..." item above, which adds three counters instead of one.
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
            emais = emais + 1
        End If

        ''''''''caso do sonho
        If Trim(comosaosonhos.Text) = "Sonho no qual se atravessa uma pavorosa extensão de água e sonhos e que se cai" Then
            ' Dream choices: a few shift the yin/yang balance and the rest feed one label counter
            ' each. Matching is exact after Trim, so the long literals must stay identical to the
            ' combo list entries.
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
        ' A dream choice whose branch body is empty is still matched but changes no counter.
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
            ' Both "Sonhos com água..." here and "Sonhos de navegação..." further down feed rmais,
            ' so either selection yields the same single R point.
            rmais = rmais + 1
        End If
        If Trim(comosaosonhos.Text) = "Sonho com cigarros" Then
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
        ' Anger-related dream choices feed fmais; the three F-minus dreams below feed fmenos.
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

        ' Last dream branch; only one dream text can be selected, so this block adds at most one
        ' point (or one yin/yang step) in total.
        If Trim(comosaosonhos.Text) = "Sonho com uma grande cidade" Then
            idmenos = idmenos + 1
        End If
        ''''''''caso do apetite
        If Trim(ComboBox16.Text) = "Aversão à comida pelas grávidas" Then
            ' Appetite findings; most feed E, BP or both.
            emenos = emenos + 1
        End If
        If Trim(ComboBox16.Text) = "Aversão às comidas gordurosas e oleosas" Then
            ' This single choice adds to four different plus counters at once.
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
            ' Two different appetite descriptions both add one to bpmenos and one to emenos, so
            ' they are indistinguishable in the resulting scores.
            bpmenos = bpmenos + 1
            emenos = emenos + 1
        End If
        If Trim(ComboBox16.Text) = "Numa doença prolongada, o cliente que já não come, de repente passa a comer exageradamente" Then
            bpmenos = bpmenos + 1
            emenos = emenos + 1
        End If
        '''''''''''caso a sede'''''''''
        If Trim(ComboBox20.Text) = "Muita sede com desejo de beber água fria" Then
            ' Thirst choices move only the yin/yang counts except the last, which feeds bpmenos.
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
        ''''''''caso como se sente nos ouvidos'''''''''
        If Trim(quesenteouvidos.Text) = "Acúfenos" Then
            ' Ear findings: "Acúfenos" and "Tinidos" both add to fmais.
            fmais = fmais + 1
        End If
        If Trim(quesenteouvidos.Text) = "Tinidos" Then
            fmais = fmais + 1
        End If
        If Trim(quesenteouvidos.Text) = "Surdez crônica" Then
            ' "Surdez crônica" is a separate literal from "Surdez" below; full-string equality
            ' means one selection never triggers both branches.
            rmais = rmais + 1
            cmenos = cmenos + 1
        End If
        If Trim(quesenteouvidos.Text) = "Surdez" Then
            ' "Surdez" feeds three minus counters and also the yin count, so it moves four bars at
            ' once.
            vbmenos = vbmenos + 1
            idmenos = idmenos + 1
            tamenos = tamenos + 1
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
            ' The literal contains two spaces between "Secreção" and "purulenta"; Trim does not
            ' touch inner spaces, so the combo entry must carry the same double space for this
            ' branch to fire.
            vbmais = vbmais + 1
        End If
        If Trim(quesenteouvidos.Text) = "Zumbido" Then
            ' "Zumbido" alone adds to four counters, while "Zumbido com início gradual" and
            ' "Zumbido de aparecimento brutal" each add to one; full equality keeps them apart.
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
        ''''''''''''''''''''''''''''''''''''''FIM CASO DE ANAMNESE
        '''''''''''''''caso os exames clinicos da segunda fase podologica'''''''''''''''''''
        '''''''caso dos pontos do secadas para a ferida
        Dim a(), d() As String, e As Double
        ' e is a Double used as the For counter of every bar loop at the end; f and g collect the
        ' yang and yin bars; h only drives the pon reset.
        Dim f, g As String, h As Integer
        ''''''zerando a caixa de colecao
        For h = 0 To 100
            ' Clears slots 0 to 100 of pon so codes from an earlier call do not linger. conta was
            ' zeroed at the top, so the codes written later start at pon(0). At most 33 codes are
            ' written in one call (14 check boxes write two, 5 write one), well inside this range.
            pon(h) = ""
        Next
        ''''''recolhendo informacao da secadas
        a = New String(10) {}
        Dim i, j As Integer
        ' Each dorpaciente row carries four label/sign pairs in subitems 1-2, 3-4, 5-6 and 7-8. A
        ' row must have at least nine subitems; the SubItems indexer throws for a shorter row. An
        ' empty list skips the loop and adds nothing.
        For i = 0 To dorpaciente.Items.Count - 1
            ' The same array a is overwritten for every row, so nothing from the previous row is
            ' carried over.
            a(0) = dorpaciente.Items(i).SubItems(0).Text
            a(1) = dorpaciente.Items(i).SubItems(1).Text
            a(2) = dorpaciente.Items(i).SubItems(2).Text
            a(3) = dorpaciente.Items(i).SubItems(3).Text
            a(4) = dorpaciente.Items(i).SubItems(4).Text
            a(5) = dorpaciente.Items(i).SubItems(5).Text
            a(6) = dorpaciente.Items(i).SubItems(6).Text
            a(7) = dorpaciente.Items(i).SubItems(7).Text
            a(8) = dorpaciente.Items(i).SubItems(8).Text

            ' A pair counts only when the label cell equals one of the twelve codes exactly
            ' (case-sensitive, no Trim) and the sign cell is exactly "+" or "-"; any other text is
            ' ignored. Example row with subitems 1-8 = ID,+,BP,-,F,+,X,+ adds idmais, bpmenos and
            ' fmais once each and ignores the fourth pair.
            If a(1) = "ID" And a(2) = "+" Then
                idmais = idmais + 1
            End If
            If a(1) = "ID" And a(2) = "-" Then
                idmenos = idmenos + 1
            End If
            If a(1) = "VB" And a(2) = "+" Then
                vbmais = vbmais + 1
            End If
            If a(1) = "VB" And a(2) = "-" Then
                vbmenos = vbmenos + 1
            End If
            If a(1) = "B" And a(2) = "+" Then
                bmais = bmais + 1
            End If
            If a(1) = "B" And a(2) = "-" Then
                bmenos = bmenos + 1
            End If
            If a(1) = "C" And a(2) = "+" Then
                cmais = cmais + 1
            End If
            If a(1) = "C" And a(2) = "-" Then
                cmenos = cmenos + 1
            End If
            If a(1) = "F" And a(2) = "+" Then
                fmais = fmais + 1
            End If
            If a(1) = "F" And a(2) = "-" Then
                fmenos = fmenos + 1
            End If
            If a(1) = "R" And a(2) = "+" Then
                rmais = rmais + 1
            End If
            If a(1) = "R" And a(2) = "-" Then
                rmenos = rmenos + 1
            End If
            If a(1) = "IG" And a(2) = "+" Then
                igmais = igmais + 1
            End If
            If a(1) = "IG" And a(2) = "-" Then
                igmenos = igmenos + 1
            End If
            If a(1) = "E" And a(2) = "+" Then
                emais = emais + 1
            End If
            If a(1) = "E" And a(2) = "-" Then
                emenos = emenos + 1
            End If
            If a(1) = "TA" And a(2) = "+" Then
                tamais = tamais + 1
            End If
            If a(1) = "TA" And a(2) = "-" Then
                tamenos = tamenos + 1
            End If
            If a(1) = "P" And a(2) = "+" Then
                pmais = pmais + 1
            End If
            If a(1) = "P" And a(2) = "-" Then
                pmenos = pmenos + 1
            End If
            If a(1) = "BP" And a(2) = "+" Then
                bpmais = bpmais + 1
            End If
            If a(1) = "BP" And a(2) = "-" Then
                bpmenos = bpmenos + 1
            End If
            If a(1) = "PC" And a(2) = "+" Then
                pcmais = pcmais + 1
            End If
            If a(1) = "PC" And a(2) = "-" Then
                pcmenos = pcmenos + 1
            End If
            '''''''''''''caso da segunda fase
            If a(3) = "ID" And a(4) = "+" Then
                idmais = idmais + 1
            End If
            If a(3) = "ID" And a(4) = "-" Then
                idmenos = idmenos + 1
            End If
            If a(3) = "VB" And a(4) = "+" Then
                vbmais = vbmais + 1
            End If
            If a(3) = "VB" And a(4) = "-" Then
                vbmenos = vbmenos + 1
            End If
            If a(3) = "B" And a(4) = "+" Then
                bmais = bmais + 1
            End If
            If a(3) = "B" And a(4) = "-" Then
                bmenos = bmenos + 1
            End If
            If a(3) = "C" And a(4) = "+" Then
                cmais = cmais + 1
            End If
            If a(3) = "C" And a(4) = "-" Then
                cmenos = cmenos + 1
            End If
            If a(3) = "F" And a(4) = "+" Then
                fmais = fmais + 1
            End If
            If a(3) = "F" And a(4) = "-" Then
                fmenos = fmenos + 1
            End If
            If a(3) = "R" And a(4) = "+" Then
                rmais = rmais + 1
            End If
            If a(3) = "R" And a(4) = "-" Then
                rmenos = rmenos + 1
            End If
            If a(3) = "IG" And a(4) = "+" Then
                igmais = igmais + 1
            End If
            If a(3) = "IG" And a(4) = "-" Then
                igmenos = igmenos + 1
            End If
            If a(3) = "E" And a(4) = "+" Then
                emais = emais + 1
            End If
            If a(3) = "E" And a(4) = "-" Then
                emenos = emenos + 1
            End If
            If a(3) = "TA" And a(4) = "+" Then
                tamais = tamais + 1
            End If
            If a(3) = "TA" And a(4) = "-" Then
                tamenos = tamenos + 1
            End If
            If a(3) = "P" And a(4) = "+" Then
                pmais = pmais + 1
            End If
            If a(3) = "P" And a(4) = "-" Then
                pmenos = pmenos + 1
            End If
            If a(3) = "BP" And a(4) = "+" Then
                bpmais = bpmais + 1
            End If
            If a(3) = "BP" And a(4) = "-" Then
                bpmenos = bpmenos + 1
            End If
            If a(3) = "PC" And a(4) = "+" Then
                pcmais = pcmais + 1
            End If
            If a(3) = "PC" And a(4) = "-" Then
                pcmenos = pcmenos + 1
            End If
            '''''''''''''''caso da terceira fase
            If a(5) = "ID" And a(6) = "+" Then
                idmais = idmais + 1
            End If
            If a(5) = "ID" And a(6) = "-" Then
                idmenos = idmenos + 1
            End If
            If a(5) = "VB" And a(6) = "+" Then
                vbmais = vbmais + 1
            End If
            If a(5) = "VB" And a(6) = "-" Then
                vbmenos = vbmenos + 1
            End If
            If a(5) = "B" And a(6) = "+" Then
                bmais = bmais + 1
            End If
            If a(5) = "B" And a(6) = "-" Then
                bmenos = bmenos + 1
            End If
            If a(5) = "C" And a(6) = "+" Then
                cmais = cmais + 1
            End If
            If a(5) = "C" And a(6) = "-" Then
                cmenos = cmenos + 1
            End If
            If a(5) = "F" And a(6) = "+" Then
                fmais = fmais + 1
            End If
            If a(5) = "F" And a(6) = "-" Then
                fmenos = fmenos + 1
            End If
            If a(5) = "R" And a(6) = "+" Then
                rmais = rmais + 1
            End If
            If a(5) = "R" And a(6) = "-" Then
                rmenos = rmenos + 1
            End If
            If a(5) = "IG" And a(6) = "+" Then
                igmais = igmais + 1
            End If
            If a(5) = "IG" And a(6) = "-" Then
                igmenos = igmenos + 1
            End If
            If a(5) = "E" And a(6) = "+" Then
                emais = emais + 1
            End If
            If a(5) = "E" And a(6) = "-" Then
                emenos = emenos + 1
            End If
            If a(5) = "TA" And a(6) = "+" Then
                tamais = tamais + 1
            End If
            If a(5) = "TA" And a(6) = "-" Then
                tamenos = tamenos + 1
            End If
            If a(5) = "P" And a(6) = "+" Then
                pmais = pmais + 1
            End If
            If a(5) = "P" And a(6) = "-" Then
                pmenos = pmenos + 1
            End If
            If a(5) = "BP" And a(6) = "+" Then
                bpmais = bpmais + 1
            End If
            If a(5) = "BP" And a(6) = "-" Then
                bpmenos = bpmenos + 1
            End If
            If a(5) = "PC" And a(6) = "+" Then
                pcmais = pcmais + 1
            End If
            If a(5) = "PC" And a(6) = "-" Then
                pcmenos = pcmenos + 1
            End If
            '''''''''''''caso da quarta fase
            If a(7) = "ID" And a(8) = "+" Then
                idmais = idmais + 1
            End If
            If a(7) = "ID" And a(8) = "-" Then
                idmenos = idmenos + 1
            End If
            If a(7) = "VB" And a(8) = "+" Then
                vbmais = vbmais + 1
            End If
            If a(7) = "VB" And a(8) = "-" Then
                vbmenos = vbmenos + 1
            End If
            If a(7) = "B" And a(8) = "+" Then
                bmais = bmais + 1
            End If
            If a(7) = "B" And a(8) = "-" Then
                bmenos = bmenos + 1
            End If
            If a(7) = "C" And a(8) = "+" Then
                cmais = cmais + 1
            End If
            If a(7) = "C" And a(8) = "-" Then
                cmenos = cmenos + 1
            End If
            If a(7) = "F" And a(8) = "+" Then
                fmais = fmais + 1
            End If
            If a(7) = "F" And a(8) = "-" Then
                fmenos = fmenos + 1
            End If
            If a(7) = "R" And a(8) = "+" Then
                rmais = rmais + 1
            End If
            If a(7) = "R" And a(8) = "-" Then
                rmenos = rmenos + 1
            End If
            If a(7) = "IG" And a(8) = "+" Then
                igmais = igmais + 1
            End If
            If a(7) = "IG" And a(8) = "-" Then
                igmenos = igmenos + 1
            End If
            If a(7) = "E" And a(8) = "+" Then
                emais = emais + 1
            End If
            If a(7) = "E" And a(8) = "-" Then
                emenos = emenos + 1
            End If
            If a(7) = "TA" And a(8) = "+" Then
                tamais = tamais + 1
            End If
            If a(7) = "TA" And a(8) = "-" Then
                tamenos = tamenos + 1
            End If
            If a(7) = "P" And a(8) = "+" Then
                pmais = pmais + 1
            End If
            If a(7) = "P" And a(8) = "-" Then
                pmenos = pmenos + 1
            End If
            If a(7) = "BP" And a(8) = "+" Then
                bpmais = bpmais + 1
            End If
            If a(7) = "BP" And a(8) = "-" Then
                bpmenos = bpmenos + 1
            End If
            If a(7) = "PC" And a(8) = "+" Then
                pcmais = pcmais + 1
            End If
            If a(7) = "PC" And a(8) = "-" Then
                pcmenos = pcmenos + 1
            End If
        Next

        ''''''caso do pulso baixo e fino
        If CheckBox67.Checked = True Then
            ' Check boxes each add one point when checked, independently of one another; several
            ' boxes can feed the same counter (CheckBox69 and CheckBox71 both feed emais), so
            ' checking both gives emais + 2.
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

        ' Another group of independent check boxes; any combination may be checked and each adds
        ' its own points.
        If CheckBox1.Checked = True Then
            fmais = fmais + 1
        End If
        If CheckBox2.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox6.Checked = True Then
            fmais = fmais + 1
        End If
        If CheckBox5.Checked = True Then
            rmais = rmais + 1
        End If
        If CheckBox10.Checked = True Then
            ' CheckBox10, CheckBox9 and CheckBox7 each add to both fmais and rmais, while
            ' CheckBox8 adds to both minus counters, so one box moves two bars.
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
        If CheckBox14.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox13.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox257.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox12.Checked = True Then
            bpmais = bpmais + 1
        End If
        If CheckBox11.Checked = True Then
            bpmais = bpmais + 1
        End If
        If CheckBox18.Checked = True Then
            bpmais = bpmais + 1
            emais = emais + 1
        End If
        If CheckBox17.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox16.Checked = True Then
            rmais = rmais + 1
        End If
        If CheckBox15.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox19.Checked = True Then
            fmais = fmais + 1
        End If
        If CheckBox252.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox117.Checked = True Then
            rmenos = rmenos + 1
        End If
        If CheckBox116.Checked = True Then
            ' CheckBox116 shifts only the yang count, not any label counter.
            yyang = yyang + 1
        End If
        If CheckBox115.Checked = True Then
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
        If CheckBox134.Checked = True Then
            rmenos = rmenos + 1
        End If
        If CheckBox138.Checked = True Then
            rmenos = rmenos + 1
        End If
        If CheckBox139.Checked = True Then
            fmais = fmais + 1
        End If
        If CheckBox153.Checked = True Then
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
            ' CheckBox140 feeds yang and CheckBox154 feeds yin; the two can both be checked, in
            ' which case they cancel out in the final comparison.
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
        If CheckBox157.Checked = True Then
            ' CheckBox157 adds to fmais and vbmais together.
            fmais = fmais + 1
            vbmais = vbmais + 1
        End If


        ''''''caso do psique''''''''''
        If CheckBox177.Checked = True Then
            ' Mind-related boxes: CheckBox177 lowers P, CheckBox248 raises both E and P.
            pmenos = pmenos + 1
        End If
        If CheckBox248.Checked = True Then
            emais = emais + 1
            pmais = pmais + 1
        End If


        '''''''caso do tórax ou torácicos
        If CheckBox176.Checked = True Then
            ' CheckBox176 and CheckBox175 both raise E and P by one each, so both checked gives
            ' emais + 2 and pmais + 2.
            emais = emais + 1
            pmais = pmais + 1
        End If
        '''''''''''caso de parte dianteira

        If CheckBox175.Checked = True Then
            emais = emais + 1
            pmais = pmais + 1
        End If
        '''''''''caso de parte traseira
        If CheckBox80.Checked = True And CheckBox250.Checked = True Then
            ' The three conditions on CheckBox80 and CheckBox250 are mutually exclusive and
            ' together cover "either or both checked", so pmais rises by exactly one in those
            ' cases and by zero when neither is checked; checking both does not give two points.
            pmais = pmais + 1
        End If
        If CheckBox80.Checked = True And CheckBox250.Checked = False Then
            pmais = pmais + 1
        End If
        If CheckBox80.Checked = False And CheckBox250.Checked = True Then
            pmais = pmais + 1
        End If
        '''''''''''''''''''''Trism
        If trism.Text = "Sim" Then
            ' trism is compared without Trim, so only the exact text "Sim" counts, adding one to
            ' fmais and one to emais.
            fmais = fmais + 1
            emais = emais + 1
        End If
        ''''''''''''''''''''''garganta
        If CheckBox184.Checked = True Then
            ' Throat boxes: CheckBox180 raises E while lowering BP, so one box can move two labels
            ' in opposite directions.
            bpmenos = bpmenos + 1
        End If
        If CheckBox183.Checked = True Then
        End If
        If CheckBox182.Checked = True Then
        End If
        If CheckBox181.Checked = True Then
        End If
        If CheckBox180.Checked = True Then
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
        ''''''''''''em baixo nariz
        If CheckBox191.Checked = True Then
            ' Boxes below the nose mostly feed emais; CheckBox190 and CheckBox189 feed rmais.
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
        If CheckBox112.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox247.Checked = True Then
            emais = emais + 1
        End If
        '''''''''caso coma
        If CheckBox198.Checked = True Then
            ' CheckBox198 lowers both C and TA; the next two boxes only shift the yin/yang
            ' balance.
            cmenos = cmenos + 1
            tamenos = tamenos + 1
        End If
        If CheckBox197.Checked = True Then
            yyang = yyang + 1
        End If
        If CheckBox196.Checked = True Then
            yyin = yyin + 1
        End If
        'CHECK PALPITAÇÕES
        If CheckBox195.Checked = True Then
            ' Palpitation boxes: CheckBox195 lowers BP, CheckBox194 raises C and P, CheckBox193
            ' adds to the yang count.
            bpmenos = bpmenos + 1
        End If
        If CheckBox194.Checked = True Then
            cmais = cmais + 1
            pmais = pmais + 1
        End If
        If CheckBox193.Checked = True Then
            yyang = yyang + 1
        End If
        '''''''''ASMA
        If CheckBox104.Checked = True Then
            ' From here several boxes change only the yin/yang counts; they add nothing to the
            ' twelve label bars.
            yyang = yyang + 1
        End If
        '','''sangue nas vias aereas
        If CheckBox203.Checked = True Then
            yyin = yyin + 1
        End If
        '''''''''''''bronquite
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
        ''','papiente fica quieto um momento?
        If CheckBox103.Checked = True Then

        End If
        ''''''''''fezes liquidas
        If CheckBox87.Checked = True Then
            ' CheckBox87 lowers C by one.
            cmenos = cmenos + 1
        End If
        If CheckBox88.Checked = True Then

        End If
        ''''''''picando
        If CheckBox90.Checked = True Then
            ' CheckBox89 lowers both R and P.
            pmenos = pmenos + 1
        End If
        If CheckBox89.Checked = True Then
            rmenos = rmenos + 1
            pmenos = pmenos + 1
        End If
        'cansaço ao falar ou agitação
        If CheckBox91.Checked = True Then
            pmenos = pmenos + 1
        End If
        'membros proximais pesados e difíceis de mover
        If CheckBox99.Checked = True Then
            yyang = yyang + 1
        End If
        ''''''''''''''''inquieto
        If CheckBox100.Checked = True Then
            ' CheckBox100, CheckBox96 and CheckBox148 each lower P and raise R in the same step.
            pmenos = pmenos + 1
            rmais = rmais + 1
        End If
        ''''''''''febre obvia
        If CheckBox105.Checked = True Then
            cmais = cmais + 1
        End If
        '''''''''falta de ar vazando
        If CheckBox102.Checked = True Then
            cmenos = cmenos + 1
        End If
        '''''''agitação no peito
        If CheckBox101.Checked = True Then
            cmenos = cmenos + 1
            ' CheckBox101 lowers C while raising R.
            rmais = rmais + 1
        End If
        If CheckBox96.Checked = True Then
            pmenos = pmenos + 1
            rmais = rmais + 1
        End If
        '''''"peito vazio subindo pela garganta
        If CheckBox148.Checked = True Then
            pmenos = pmenos + 1
            rmais = rmais + 1
        End If
        '''''''''''''''sede com desejo de beber mas sem engolir
        If CheckBox147.Checked = True Then
            ' CheckBox147 adds only to the yang count.
            yyang = yyang + 1
        End If
        ''''''''''''''''''''''''palpitação
        If CheckBox93.Checked = True Then
            pmenos = pmenos + 1
        End If
        '''membros inferiores pesados e chumbo
        If CheckBox94.Checked = True Then
            pmais = pmais + 1
        End If
        ''''''acossado ou estresse no peito
        If CheckBox98.Checked = True Then
            pmenos = pmenos + 1
        End If
        ''''''''''membros superiores pesados
        If CheckBox97.Checked = True Then
            pmais = pmais + 1
        End If
        ''''''''''caso se apaixona
        If CheckBox146.Checked = True Then
            rmais = rmais + 1
            ' CheckBox146 raises R and lowers P, the same pair of moves as CheckBox100 above.
            pmenos = pmenos + 1
        End If
        '''''agitação no peito meio besta no desmaio
        If CheckBox92.Checked = True Then
            pmenos = pmenos + 1
        End If
        ''''''''caso falta de ar
        If CheckBox205.Checked = True Then
            ' CheckBox205 and CheckBox206 each raise P by one.
            pmais = pmais + 1
        End If
        ''''''''''caso desmaio
        If CheckBox206.Checked = True Then
            pmais = pmais + 1
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''caso gordura
        If CheckBox95.Checked = True Then
            pmenos = pmenos + 1
        End If
        ''''''''caso de dor no coração
        If CheckBox151.Checked = True Then
            ' Heart-pain boxes: CheckBox151 and CheckBox149 lower P, CheckBox150 raises it, so
            ' checking all three nets one pmenos against... two pmenos and one pmais.
            pmenos = pmenos + 1
        End If
        If CheckBox150.Checked = True Then
            pmais = pmais + 1
        End If
        If CheckBox149.Checked = True Then
            pmenos = pmenos + 1
        End If
        ''''''caso nariz secreçào fedorenta de sangue
        If CheckBox208.Checked = True Then
            ' CheckBox208 raises P while CheckBox207 lowers it; both are counted separately, not
            ' netted.
            pmais = pmais + 1
        End If
        ''''''''caso de nariz seco
        If CheckBox207.Checked = True Then
            pmenos = pmenos + 1
        End If
        'caso de estomago e intestino grande sensação de tensão e stensermo

        If CheckBox209.Checked = True Then
            ' CheckBox209 lowers IG.
            igmenos = igmenos + 1
        End If
        ''''''''síndrome vomito e diarreias
        If CheckBox111.Checked = True Then
            ' Vomiting/diarrhoea boxes: CheckBox111 lowers BP and R, CheckBox109 lowers BP and E,
            ' CheckBox212 lowers BP and IG.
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
            ' CheckBox107 and CheckBox213 both raise IG.
            igmais = igmais + 1
        End If
        If CheckBox214.Checked = True Then

        End If
        If CheckBox213.Checked = True Then
            igmais = igmais + 1
        End If
        If CheckBox212.Checked = True Then
            bpmenos = bpmenos + 1
            igmenos = igmenos + 1
        End If
        '''''''''''''abdomen superior obvio

        If CheckBox106.Checked = True Then
        End If
        ''''''''''soco na boca do estomago
        If CheckBox210.Checked = True Then

        End If
        '''''síndrome da disenteria
        If CheckBox129.Checked = True Then
            ' CheckBox129 lowers BP and raises R.
            bpmenos = bpmenos + 1
            rmais = rmais + 1
        End If
        ''''''''sede com desejo de beber água
        If CheckBox128.Checked = True Then
            ' CheckBox128 adds to yin; CheckBox113 and CheckBox125 add to yang.
            yyin = yyin + 1
        End If
        If CheckBox126.Checked = True Then
            rmais = rmais + 1
            ' CheckBox126 raises both R and B.
            bmais = bmais + 1
        End If
        If CheckBox113.Checked = True Then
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
        'menos fraco e sem peso
        If CheckBox215.Checked = True Then
            ' CheckBox215 raises R by one.
            rmais = rmais + 1
        End If
        ''''''''discomforto mais deu pontos
        If CheckBox137.Checked = True Then
            ' From here some boxes also record point codes: each write stores a code at pon(conta)
            ' and then advances conta, so codes are appended in the order the boxes are tested.
            ' Example: CheckBox137 and CheckBox130 checked gives pon(0)="VC4", pon(1)="BP6",
            ' pon(2)="VC6", pon(3)="BP6" and conta = 4. Repeated codes are kept as separate
            ' entries.
            yyin = yyin + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        If CheckBox136.Checked = True Then
            ' CheckBox136 writes the same two codes as CheckBox137, so checking both stores "VC4"
            ' and "BP6" twice each.
            yyin = yyin + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        'grave fraqueza mais deu pontos
        If CheckBox249.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        'opressura mais deu pontos
        If CheckBox130.Checked = True Then
            fmais = fmais + 1
            ' CheckBox130 and CheckBox132 record "VC6" instead of "VC4", still followed by "BP6".
            pon(conta) = "VC6"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        'alteração da pressao da arteria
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
        'se sente pesado e dificil de levantar e nao está nessa falou que se sente pesado e dificl de mover
        If CheckBox218.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        If CheckBox135.Checked = True Then
            yyin = yyin + 1
            pon(conta) = "VC4"
            ' The rmenos increment sits between the code write and the cursor advance; it does not
            ' touch pon or conta, so the written codes are the same as in the neighbouring blocks.
            rmenos = rmenos + 1
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        ''     esta nessa ==def yang
        If CheckBox221.Checked = True Then

        End If

        If CheckBox220.Checked = True Then
            ' CheckBox220 adds to yang and writes the usual two codes.
            yyang = yyang + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        ' esta nessa==deficiencia de energia
        If CheckBox219.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        ' dorme acordado
        If CheckBox223.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1

        End If
        'lesao de estomago
        If CheckBox224.Checked = True Then
            fmenos = fmenos + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        ''dor de garganta
        If CheckBox225.Checked = True Then
            yyin = yyin + 1
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        '''queimaçao nos olhos deu pontos
        If CheckBox211.Checked = True Then
            rmais = rmais + 1
            ' CheckBox211 raises R and writes two codes.
            pon(conta) = "VC4"
            conta = conta + 1
            pon(conta) = "BP6"
            conta = conta + 1
        End If
        If CheckBox227.Checked = True Then
            ' The last five code-writing boxes (227, 226, 228, 222, 131) store only "VC4" and
            ' advance conta by one each.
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
        '''vomito
        If CheckBox232.Checked = True Then
            ' From here the boxes change counters only; no further codes are written to pon.
            emais = emais + 1
        End If
        ''''''pelos sinais externos e perverção do gosto tem-se este diagnóstico
        If CheckBox231.Checked = True Then
            ' CheckBox231 and CheckBox230 both lower E, CheckBox229 raises it.
            emenos = emenos + 1
        End If
        If CheckBox230.Checked = True Then
            emenos = emenos + 1
        End If
        If CheckBox229.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox216.Checked = True Then
            yyin = yyin + 1
        End If
        If CheckBox235.Checked = True Then
            emenos = emenos + 1
        End If
        If CheckBox234.Checked = True Then
            ' CheckBox234 raises F, VB and E together.
            fmais = fmais + 1
            vbmais = vbmais + 1
            emais = emais + 1
        End If
        If CheckBox233.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox217.Checked = True Then
            fmais = fmais + 1
        End If
        '''''''boca seca sem sede
        If CheckBox241.Checked = True Then
            ' CheckBox241 raises E and IG.
            emais = emais + 1
            igmais = igmais + 1
        End If
        If CheckBox240.Checked = True Then
            emenos = emenos + 1
        End If
        If CheckBox239.Checked = True Then
            ' CheckBox239 and CheckBox238 add to yang; CheckBox244 below adds to yin.
            yyang = yyang + 1
        End If
        If CheckBox238.Checked = True Then
            yyang = yyang + 1
        End If
        'paladar''''''''''''''
        If CheckBox237.Checked = True Then
            igmais = igmais + 1
        End If
        '''''''gosto doce e alimentos frios
        If CheckBox236.Checked = True Then
            pmais = pmais + 1
        End If
        '''''''perda de apetote e enjoo
        If CheckBox245.Checked = True Then
            ' CheckBox245 raises F and R.
            fmais = fmais + 1
            rmais = rmais + 1
        End If
        '''''sensação de vomito falta de apetite e vanto
        If CheckBox242.Checked = True Then
            ' CheckBox242 lowers C and BP.
            cmenos = cmenos + 1
            bpmenos = bpmenos + 1
        End If
        '''''Falta de apetite acompanhado de sono usual de comida
        If CheckBox243.Checked = True Then
            fmais = fmais + 1
        End If
        '''''Boca seca
        If CheckBox244.Checked = True Then
            yyin = yyin + 1
        End If
        '''''''''Fontanelas
        If CheckBox204.Checked = True Then
            ' CheckBox204 raises R.
            rmais = rmais + 1
        End If
        '''''''despontamento
        If CheckBox251.Checked = True Then
            fmais = fmais + 1
        End If
        '''''fraqueza de membros superiores
        If CheckBox4.Checked = True Then
            ' CheckBox4 lowers BP and CheckBox3 raises it, so checking both adds one to each BP
            ' bar.
            bpmenos = bpmenos + 1
        End If
        ''''''''''''''''''''''''''''''''''''''''fraqueza inferior
        If CheckBox3.Checked = True Then
            bpmais = bpmais + 1
        End If
        If CheckBox21.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox20.Checked = True Then
            cmenos = cmenos + 1
        End If
        If CheckBox32.Checked = True Then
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
        If CheckBox24.Checked = True Then
            emenos = emenos + 1
        End If
        If CheckBox31.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox23.Checked = True Then
            rmais = rmais + 1
        End If
        ''dor nos ossos e punhos
        If CheckBox22.Checked = True Then
            ' CheckBox22 is the only box in this stretch that lowers B.
            bmenos = bmenos + 1
        End If
        If CheckBox29.Checked = True Then
            ' CheckBox29 raises three labels at once: B, IG and ID.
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
        ' CheckBox26 and CheckBox46 both raise F and VB together.
        If CheckBox26.Checked = True Then
            fmais = fmais + 1
            vbmais = vbmais + 1
        End If
        If CheckBox30.Checked = True Then
            fmenos = fmenos + 1
        End If
        If CheckBox53.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox52.Checked = True Then
            igmais = igmais + 1
        End If
        If CheckBox51.Checked = True Then
            ' CheckBox51 and CheckBox47 both raise E and BP.
            emais = emais + 1
            bpmais = bpmais + 1
        End If
        If CheckBox50.Checked = True Then
            yyang = yyang + 1
        End If
        If CheckBox40.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox41.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox37.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox36.Checked = True Then
            pmais = pmais + 1
        End If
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
        If CheckBox61.Checked = True Then
            ' CheckBox61 raises E and R.
            emais = emais + 1
            rmais = rmais + 1
        End If
        If CheckBox60.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox59.Checked = True Then
            emais = emais + 1
        End If
        If CheckBox58.Checked = True Then
            fmais = fmais + 1
        End If
        If CheckBox44.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox45.Checked = True Then
            bpmenos = bpmenos + 1
        End If
        If CheckBox42.Checked = True Then
            fmais = fmais + 1
        End If
        If CheckBox38.Checked = True Then
            fmais = fmais + 1
        End If
        If CheckBox57.Checked = True Then
            ' CheckBox57 lowers BP and R.
            bpmenos = bpmenos + 1
            rmenos = rmenos + 1
        End If
        If CheckBox56.Checked = True Then
            ' CheckBox56 raises E and C.
            emais = emais + 1
            cmais = cmais + 1
        End If
        If CheckBox43.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox55.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox54.Checked = True Then
            cmais = cmais + 1
        End If
        If CheckBox64.Checked = True Then
            ' CheckBox64 raises BP and R; CheckBox63 after it raises C.
            bpmais = bpmais + 1
            rmais = rmais + 1
        End If
        If CheckBox63.Checked = True Then
            cmais = cmais + 1
        End If
        ''''''''''''''''''''''''''''''''''''''''''''secadas pulso mais detalhadas
        '''''''''''''''''''''''''''''''''''''''''primeiro palpa na pontas e depois sobe''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''ao estimular rins compre ao estimulo o dedo polegar entre o P6 e o BP6
        '''''''''''''''''''''''''''''''''''squando pulso enfraquecer aperte para identificar melhor o pulso
        d = New String(20) {}
        ' Each sintomaspaciente row carries three label/sign pairs, taken from subitems 1-2, 3-4
        ' and 6-7; subitem 5 is not read. A row needs at least eight subitems or the SubItems
        ' indexer throws; an empty list adds nothing.
        For j = 0 To sintomaspaciente.Items.Count - 1
            ' The row's cells are copied into slots 10 to 15 of d, which are overwritten on every
            ' row.
            d(10) = sintomaspaciente.Items(j).SubItems(1).Text
            d(11) = sintomaspaciente.Items(j).SubItems(2).Text
            d(12) = sintomaspaciente.Items(j).SubItems(3).Text
            d(13) = sintomaspaciente.Items(j).SubItems(4).Text
            d(14) = sintomaspaciente.Items(j).SubItems(6).Text
            d(15) = sintomaspaciente.Items(j).SubItems(7).Text
            ' Only the first pair can also shift the yin/yang balance: "+" in both cells adds to
            ' yang and "-" in both adds to yin. Such a row feeds no label counter, because "+" and
            ' "-" are not among the twelve label codes.
            If d(10) = "+" And d(11) = "+" Then
                yyang = yyang + 1
            End If
            If d(10) = "-" And d(11) = "-" Then
                yyin = yyin + 1
            End If
            ' Each label is tested in all three pairs with an exact, case-sensitive match. Example
            ' row with subitems 1,2,3,4,6,7 = F,+,F,-,C,+ adds fmais, fmenos and cmais once each.
            If d(10) = "F" And d(11) = "+" Then
                fmais = fmais + 1
            End If
            If d(10) = "F" And d(11) = "-" Then
                fmenos = fmenos + 1
            End If

            If d(12) = "F" And d(13) = "+" Then
                fmais = fmais + 1
            End If
            If d(12) = "F" And d(13) = "-" Then
                fmenos = fmenos + 1
            End If
            If d(14) = "F" And d(15) = "+" Then
                fmais = fmais + 1
            End If
            If d(14) = "F" And d(15) = "-" Then
                fmenos = fmenos + 1
            End If

            ' VB tests, same three-pair pattern as F.
            If d(10) = "VB" And d(11) = "+" Then
                vbmais = vbmais + 1
            End If
            If d(10) = "VB" And d(11) = "-" Then
                vbmenos = vbmenos + 1
            End If

            If d(12) = "VB" And d(13) = "+" Then
                vbmais = vbmais + 1
            End If
            If d(12) = "VB" And d(13) = "-" Then
                vbmenos = vbmenos + 1
            End If
            If d(14) = "VB" And d(15) = "+" Then
                vbmais = vbmais + 1
            End If
            If d(14) = "VB" And d(15) = "-" Then
                vbmenos = vbmenos + 1
            End If


            ' C tests in the three pairs.
            If d(10) = "C" And d(11) = "+" Then
                cmais = cmais + 1
            End If
            If d(10) = "C" And d(11) = "-" Then
                cmenos = cmenos + 1
            End If
            If d(12) = "C" And d(13) = "+" Then
                cmais = cmais + 1
            End If
            If d(12) = "C" And d(13) = "-" Then
                cmenos = cmenos + 1
            End If
            If d(14) = "C" And d(15) = "+" Then
                cmais = cmais + 1
            End If
            If d(14) = "C" And d(15) = "-" Then
                cmenos = cmenos + 1
            End If


            'caso dos ids

            If d(10) = "ID" And d(11) = "+" Then
                ' ID tests in the three pairs.
                idmais = idmais + 1
            End If
            If d(10) = "ID" And d(11) = "-" Then
                idmenos = idmenos + 1
            End If
            If d(12) = "ID" And d(13) = "+" Then
                idmais = idmais + 1
            End If
            If d(12) = "ID" And d(13) = "-" Then
                idmenos = idmenos + 1
            End If
            If d(14) = "ID" And d(15) = "+" Then
                idmais = idmais + 1
            End If
            If d(14) = "ID" And d(15) = "-" Then
                idmenos = idmenos + 1
            End If
            'caso dos pc
            If d(10) = "PC" And d(11) = "+" Then
                ' PC tests in the three pairs.
                pcmais = pcmais + 1
            End If
            If d(10) = "PC" And d(11) = "-" Then
                pcmenos = pcmenos + 1
            End If
            If d(12) = "PC" And d(13) = "+" Then
                pcmais = pcmais + 1
            End If
            If d(12) = "PC" And d(13) = "-" Then
                pcmenos = pcmenos + 1
            End If
            If d(14) = "PC" And d(15) = "+" Then
                pcmais = pcmais + 1
            End If
            If d(14) = "PC" And d(15) = "-" Then
                pcmenos = pcmenos + 1
            End If
            'caso dos ta
            If d(10) = "TA" And d(11) = "+" Then
                ' TA tests in the three pairs.
                tamais = tamais + 1
            End If
            If d(10) = "TA" And d(11) = "-" Then
                tamenos = tamenos + 1
            End If
            If d(12) = "TA" And d(13) = "+" Then
                tamais = tamais + 1
            End If
            If d(12) = "TA" And d(13) = "-" Then
                tamenos = tamenos + 1
            End If
            If d(14) = "TA" And d(15) = "+" Then
                tamais = tamais + 1
            End If
            If d(14) = "TA" And d(15) = "-" Then
                tamenos = tamenos + 1
            End If
            'caso dos E

            If d(10) = "E" And d(11) = "+" Then
                ' E tests in the three pairs.
                emais = emais + 1
            End If
            If d(10) = "E" And d(11) = "-" Then
                emenos = emenos + 1
            End If
            If d(12) = "E" And d(13) = "+" Then
                emais = emais + 1
            End If
            If d(12) = "E" And d(13) = "-" Then
                emenos = emenos + 1
            End If
            If d(14) = "E" And d(15) = "+" Then
                emais = emais + 1
            End If
            If d(14) = "E" And d(15) = "-" Then
                emenos = emenos + 1
            End If
            'caso dos bp
            If d(10) = "BP" And d(11) = "+" Then
                ' BP tests in the three pairs.
                bpmais = bpmais + 1
            End If
            If d(10) = "BP" And d(11) = "-" Then
                bpmenos = bpmenos + 1
            End If
            If d(12) = "BP" And d(13) = "+" Then
                bpmais = bpmais + 1
            End If
            If d(12) = "BP" And d(13) = "-" Then
                bpmenos = bpmenos + 1
            End If
            If d(14) = "BP" And d(15) = "+" Then
                bpmais = bpmais + 1
            End If
            If d(14) = "BP" And d(15) = "-" Then
                bpmenos = bpmenos + 1
            End If
            'caso dos P
            If d(10) = "P" And d(11) = "+" Then
                ' P tests in the three pairs.
                pmais = pmais + 1
            End If
            If d(10) = "P" And d(11) = "-" Then
                pmenos = pmenos + 1
            End If
            If d(12) = "P" And d(13) = "+" Then
                pmais = pmais + 1
            End If
            If d(12) = "P" And d(13) = "-" Then
                pmenos = pmenos + 1
            End If
            If d(14) = "P" And d(15) = "+" Then
                pmais = pmais + 1
            End If
            If d(14) = "P" And d(15) = "-" Then
                pmenos = pmenos + 1
            End If

            'caso dos IG
            If d(10) = "IG" And d(11) = "+" Then
                ' IG tests in the three pairs.
                igmais = igmais + 1
            End If
            If d(10) = "IG" And d(11) = "-" Then
                igmenos = igmenos + 1
            End If
            If d(12) = "IG" And d(13) = "+" Then
                igmais = igmais + 1
            End If
            If d(12) = "IG" And d(13) = "-" Then
                igmenos = igmenos + 1
            End If
            If d(14) = "IG" And d(15) = "+" Then
                igmais = igmais + 1
            End If
            If d(14) = "IG" And d(15) = "-" Then
                igmenos = igmenos + 1
            End If
            'caso R
            If d(10) = "R" And d(11) = "+" Then
                ' R tests in the three pairs.
                rmais = rmais + 1
            End If
            If d(10) = "R" And d(11) = "-" Then
                rmenos = rmenos + 1
            End If
            If d(12) = "R" And d(13) = "+" Then
                rmais = rmais + 1
            End If
            If d(12) = "R" And d(13) = "-" Then
                rmenos = rmenos + 1
            End If
            If d(14) = "R" And d(15) = "+" Then
                rmais = rmais + 1
            End If
            If d(14) = "R" And d(15) = "-" Then
                rmenos = rmenos + 1
            End If
            'caso B
            If d(10) = "B" And d(11) = "+" Then
                ' B tests in the three pairs; this is the last per-row step before the next row is
                ' read.
                bmais = bmais + 1
            End If
            If d(10) = "B" And d(11) = "-" Then
                bmenos = bmenos + 1
            End If
            If d(12) = "B" And d(13) = "+" Then
                bmais = bmais + 1
            End If
            If d(12) = "B" And d(13) = "-" Then
                bmenos = bmenos + 1
            End If
            If d(14) = "B" And d(15) = "+" Then
                bmais = bmais + 1
            End If
            If d(14) = "B" And d(15) = "-" Then
                bmenos = bmenos + 1
            End If

        Next
        ''''''segue zerando as labels de yin Yang e outros
        Myin.Text = ""
        ' The yin/yang and bar displays are cleared before the radio-pair step; they are cleared
        ' again later and refilled only at the end.
        Myang.Text = ""
        pppma = ""
        pppme = ""
        pcma = ""
        pcme = ""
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

        '''''''''' idss efeitos de foto
        idid = ""
        ' The twelve pair results start as " " (idid as ""); neither equals "yin" or "yang", so a
        ' label whose radio pair matches none of its four combinations adds no point.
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


        ' Each label has two radio groups, and one combination of their choices means "yang" while
        ' the other three mean "yin". For ID, RadioButton1 with RadioButton4 gives "yang"; 1 with
        ' 6, 2 with 6 and 2 with 4 give "yin". If several conditions held, the last assignment
        ' would win.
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
        ' VB: RadioButton8 with RadioButton14 is the only "yang" combination.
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
        '''''''sobe em b em baixo em yin
        If RadioButton10.Checked = True And RadioButton7.Checked = True Then
            ' B: RadioButton10 with RadioButton7 is the only "yang" combination.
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
        '''''''sobe em c em baixo em yin
        If RadioButton23.Checked = True And RadioButton29.Checked = True Then
            ' C: RadioButton23 with RadioButton29 is the only "yang" combination.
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
        '''''''''sobe em f em baixo em yin
        If RadioButton21.Checked = True And RadioButton26.Checked = True Then
            ' F: RadioButton21 with RadioButton26 is the only "yang" combination.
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
        '''''''''sobe em r em baixo em yin
        If RadioButton19.Checked = True And RadioButton17.Checked = True Then
            ' R: RadioButton19 with RadioButton17 is the only "yang" combination.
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
        '''''''''sobe em ig em baixo em yin
        If RadioButton38.Checked = True And RadioButton43.Checked = True Then
            ' IG: here the first listed combination is "yin"; RadioButton38 with RadioButton44 is
            ' the only "yang" one.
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
        '''''''sobe em e em baixo em yin
        If RadioButton36.Checked = True And RadioButton40.Checked = True Then
            ' E: RadioButton36 with RadioButton41 is the only "yang" combination.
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
        '''''sobe em ta e em baixo em yang
        If RadioButton34.Checked = True And RadioButton31.Checked = True Then
            ' TA: RadioButton34 with RadioButton32 is the only "yang" combination.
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
        '''''''''sobe em p ou baixo
        If RadioButton53.Checked = True And RadioButton58.Checked = True Then
            ' P: RadioButton53 with RadioButton59 is the only "yang" combination.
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
        '''''''''sobe em bp em baixo em yin
        If RadioButton51.Checked = True And RadioButton55.Checked = True Then
            ' BP: RadioButton51 with RadioButton56 is the only "yang" combination.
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
        '''''sobe em pc e em baixo em yin
        If RadioButton49.Checked = True And RadioButton46.Checked = True Then
            ' PC: RadioButton49 with RadioButton47 is the only "yang" combination.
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
        If idid = "yang" Then
            ' Each pair result becomes at most one point: "yang" adds to the label's plus counter
            ' and "yin" to its minus counter. Example: RadioButton2 and RadioButton4 checked gives
            ' idid = "yin" and idmenos + 1.
            idmais = idmais + 1
        End If
        If idid = "yin" Then
            idmenos = idmenos + 1
        End If
        If vbvb = "yang" Then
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
        '''''''''''limpando labels
        Myin.Text = ""
        Myang.Text = ""
        ' All bar targets are emptied here, so a counter that ends at zero leaves its
        ' MaskedTextBox and label blank instead of showing the previous run's bar.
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

        ' Each bar loop runs from 0 to count-1, appending one mark per point; the count > 0 guard
        ' keeps a zero count from touching the controls, which stay empty from the clearing above.
        e = 0
        If pmenos > 0 Then
            For e = 0 To pmenos - 1
                ' Example: pmenos = 3 gives pppme = "- - - " with a trailing space, written to
                ' both MaskedTextBox12 and the opmenos label.
                pppme = pppme + "- "
            Next
            MaskedTextBox12.Text = pppme
            opmenos.Text = pppme
        End If

        If pmais > 0 Then
            For e = 0 To pmais - 1
                ' Plus bars use "+ " and minus bars use "- ", so each bar's length in characters
                ' is twice its count.
                pppma = pppma + "+ "
            Next
            MaskedTextBox11.Text = pppma
            opmais.Text = pppma
        End If

        If pcmais > 0 Then
            For e = 0 To pcmais - 1
                pcma = pcma + "+ "
            Next
            ' PC bars go to MaskedTextBox23/24 and opcmais/opcmenos.
            MaskedTextBox23.Text = pcma
            opcmais.Text = pcma
        End If

        If pcmenos > 0 Then
            For e = 0 To pcmenos - 1
                pcme = pcme + "- "
            Next
            MaskedTextBox24.Text = pcme
            opcmenos.Text = pcme
        End If
        If cmais > 0 Then
            For e = 0 To cmais - 1
                cma = cma + "+ "
            Next
            ' Each label pair writes the same string to one MaskedTextBox and one "o"-prefixed
            ' label, so the two displays always show the same bar.
            MaskedTextBox3.Text = cma
            ocmais.Text = cma
        End If
        If cmenos > 0 Then
            For e = 0 To cmenos - 1
                cme = cme + "- "
            Next
            MaskedTextBox4.Text = cme
            ocmenos.Text = cme
        End If
        If bpmais > 0 Then
            For e = 0 To bpmais - 1
                bpma = bpma + "+ "
            Next
            MaskedTextBox5.Text = bpma
            obpmais.Text = bpma
        End If
        If bpmenos > 0 Then
            For e = 0 To bpmenos - 1
                bpme = bpme + "- "
            Next
            MaskedTextBox6.Text = bpme
            obpmenos.Text = bpme
        End If
        If fmais > 0 Then
            For e = 0 To fmais - 1
                fma = fma + "+ "
            Next
            ' F bars go to MaskedTextBox15/16 and ofmais/ofmenos.
            MaskedTextBox15.Text = fma
            ofmais.Text = fma
        End If
        If fmenos > 0 Then
            For e = 0 To fmenos - 1
                fme = fme + "- "
            Next
            MaskedTextBox16.Text = fme
            ofmenos.Text = fme
        End If
        If rmais > 0 Then
            For e = 0 To rmais - 1
                rma = rma + "+ "
            Next
            MaskedTextBox19.Text = rma
            ormais.Text = rma
        End If
        If rmenos > 0 Then
            For e = 0 To rmenos - 1
                rme = rme + "- "
            Next
            MaskedTextBox20.Text = rme
            ormenos.Text = rme
        End If
        If igmais > 0 Then
            For e = 0 To igmais - 1
                igma = igma + "+ "
            Next
            ' IG bars go to MaskedTextBox9/10 and oigmais/oigmenos.
            MaskedTextBox9.Text = igma
            oigmais.Text = igma
        End If
        If igmenos > 0 Then
            For e = 0 To igmenos - 1
                igme = igme + "- "
            Next
            MaskedTextBox10.Text = igme
            oigmenos.Text = igme
        End If
        If tamais > 0 Then
            For e = 0 To tamais - 1
                tama = tama + "+ "
            Next
            ' TA bars go to MaskedTextBox21/22 and otamais/otamenos.
            MaskedTextBox21.Text = tama
            otamais.Text = tama
        End If
        If tamenos > 0 Then
            For e = 0 To tamenos - 1
                tame = tame + "- "
            Next
            MaskedTextBox22.Text = tame
            otamenos.Text = tame
        End If
        If idmais > 0 Then
            For e = 0 To idmais - 1
                idma = idma + "+ "
            Next
            ' ID bars go to MaskedTextBox2 (plus) and MaskedTextBox1 (minus).
            MaskedTextBox2.Text = idma
            oidmais.Text = idma
        End If
        If idmenos > 0 Then
            For e = 0 To idmenos - 1
                idme = idme + "- "
            Next
            MaskedTextBox1.Text = idme
            oidmenos.Text = idme
        End If
        If emais > 0 Then
            For e = 0 To emais - 1
                ema = ema + "+ "
            Next
            MaskedTextBox7.Text = ema
            oemais.Text = ema
        End If
        If emenos > 0 Then
            For e = 0 To emenos - 1
                eme = eme + "- "
            Next
            MaskedTextBox8.Text = eme
            oemenos.Text = eme
        End If
        If vbmais > 0 Then
            For e = 0 To vbmais - 1
                vbma = vbma + "+ "
            Next
            ' VB bars go to MaskedTextBox13/14 and ovbmais/ovbmenos.
            MaskedTextBox13.Text = vbma
            ovbmais.Text = vbma
        End If
        If vbmenos > 0 Then
            For e = 0 To vbmenos - 1
                vbme = vbme + "- "
            Next
            MaskedTextBox14.Text = vbme
            ovbmenos.Text = vbme
        End If
        If bmais > 0 Then
            For e = 0 To bmais - 1
                bma = bma + "+ "
            Next
            MaskedTextBox17.Text = bma
            obmais.Text = bma
        End If
        ' The B minus targets are emptied right before their bar is built, so a zero bmenos leaves
        ' them blank.
        obmenos.Text = ""
        MaskedTextBox18.Text = ""
        If bmenos > 0 Then
            For e = 0 To bmenos - 1
                bme = bme + "- "
            Next
            MaskedTextBox18.Text = bme
            obmenos.Text = bme
        End If
        ' f and g are reset before use; the yin bar is made of "- " and the yang bar of "+ ", e.g.
        ' yyin = 2 gives "- - ".
        g = ""
        f = ""
        If yyin > 0 Then
            For e = 0 To yyin - 1
                g = g + "- "
            Next
            Myin.Text = g
            oyin.Text = g
        End If

        If yyang > 0 Then
            For e = 0 To yyang - 1
                f = f + "+ "
            Next
            Myang.Text = f
            oyang.Text = f
        End If
        ' objeyinyang and DIAGYINYANG are emptied here and this method writes nothing back to
        ' them.
        objeyinyang.Text = ""
        DIAGYINYANG.Text = ""
        ' Only a strict difference sets the diagnosis: yyang = 4 and yyin = 2 selects the
        ' yang-excess texts, and the reverse selects the yin-excess texts. When the counts are
        ' equal neither branch runs, and mostrayin, mostrayang, diagnostico3 and objetivo3 keep
        ' whatever values they held before the call.
        If yyang > yyin Then
            mostrayin = "Excesso de Yang ou Deficiência de Yin geral"
            mostrayang = "Sedar o Yang ou tonificar o Yin geral"
            diagnostico3 = mostrayin
            objetivo3 = mostrayang
        End If
        If yyang < yyin Then
            mostrayin = "Excesso de Yin ou Deficiência de Yang geral"
            mostrayang = "Sedar o Yin ou tonificar o Yang geral"
            diagnostico3 = mostrayin
            objetivo3 = mostrayang
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''FIM DO CASO DE YIN YANG
    End Sub

End Class
