' Fills a meridian reference screen from the item clicked in the janela list. A click first resets
' the labels, the point list and the point text, and calls EsvaziarPainel on tratamentos. It then
' picks one of fourteen branches by the cleaned item text, kept in iDSelect. Each branch sets both
' labels and three pictures, loads two RTF files, and fills COMBO1 with that meridian's points.
' Every branch except the two vaso ones also hosts a new treatment form inside tratamentos.
' Pictures the branch replaced are disposed only at the very end, after the boxes hold the new
' ones.
Partial Public Class Meridiano
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in three phases: reset, pick, then dispose. The reset clears the controls that hold
    ''' per-meridian text. The pick turns the clicked item into a label and runs at most one Select
    ''' Case branch to fill the screen. The dispose step compares the pictures saved before the pick
    ''' with those shown after it. If any file load inside a branch throws, the method leaves at
    ''' that point. The rest of that branch and the disposal loop then never run.
    ''' </summary>
    Private Sub janela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles janela.Click

        ' The values set here are what remains when no branch matches. Nothing in this reset
        ' clears the three picture boxes or sobremeridiano. After an unmatched label they keep
        ' whatever the previous meridian put there.
        COMBO1.Items.Clear()
        COMBO1.Text = ""
        qualponto.Text = "PONTO:"
        qualmeridiano.Text = "Meridiano"
        ' Only rtbdoc is blanked. sobremeridiano is overwritten only by a matching branch, through
        ' its own LoadFile.
        rtbdoc.Text = ""

        ' Runs before the Select Case, so it is called on every click, matched or not. Each
        ' matching branch then adds at most one new form to tratamentos.
        EsvaziarPainel(tratamentos)
        ' The pictures shown so far. Each one that the chosen meridian replaces is disposed below.
        Dim antigas() As Image = {FIGURADERMATOMO.Image, FIGURANERVO.Image, FIGURASUPERFICIAL.Image}

        Dim li As ListViewItem

        ' When several items are selected, the loop overwrites iDSelect each time, so the last one
        ' wins. When none is selected the loop body never runs. iDSelect then keeps the value it
        ' held before this click, and that meridian is loaded again.
        For Each li In janela.SelectedItems
            ' Trim with characters strips every leading and trailing "-" or ".", not just one, and
            ' strips no spaces. For example, "--PULMÃO.." becomes "PULMÃO". "- PULMÃO" becomes "
            ' PULMÃO", which matches no branch.
            iDSelect = li.Text.Trim("-"c, "."c)
        Next
        ' Each label has to equal the item text in janela, less its leading "-" and closing ".",
        ' accents included. A label that differs leaves the screen in the reset state.
        Select Case iDSelect

            ' Template for every branch. It sets the labels first, then the dermatome, nerve and
            ' surface pictures, then the two RTF files, then the hosted form, and finally the
            ' point list with its first entry selected.
            Case "BAÇO - PÂNCREAS"


                ' qualmeridiano and qualponto are plain labels. Nothing here ties them to COMBO1,
                ' so each branch sets both by hand. In this branch the point label names BP1, the
                ' first item added below.
                qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
                qualponto.Text = "PONTO: BP1 - Yinbai"
                ' The dermatome and nerve pictures always come from resources and cannot fail on a
                ' missing file. Their earlier images are still referenced by antigas, so the
                ' disposal loop can reach them.
                FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
                FIGURANERVO.Image = My.Resources.bp1atebp6
                ' Only this branch takes the surface picture from resources. The others read it
                ' from Dir & "/imagem" with Image.FromFile, which throws when the file is absent
                ' and holds the file open until the image is disposed.
                FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
                ' The rtbdoc file follows the pattern config folder plus the first point's code,
                ' here bp1.rtf for BP1. LoadFile throws when the file is missing. The form and
                ' point list below are then never built, and the old pictures are not disposed.
                rtbdoc.LoadFile(Dir & "\config\bp1.rtf", RichTextBoxStreamType.RichText)
                ' The meridian-level text goes into sobremeridiano from the textos folder. It is
                ' loaded separately from the first point's text, which goes into rtbdoc.
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano do Baço.rtf", RichTextBoxStreamType.RichText)

                ' TopLevel must be False before the form is added to another control's Controls
                ' collection. WinForms refuses to add a top-level form as a child.
                Dim novobp As New tratbp
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                ' A form added as a child control is not shown automatically. Show makes it
                ' visible inside tratamentos.
                novobp.Show()
                COMBO1.Items.Clear()
                ' Items are plain strings in the form "<code><n> - <name>", added in numeric
                ' order. So index i holds point i+1, and BP6 sits at index 5.
                COMBO1.Items.Add("BP1 - Yinbai")
                COMBO1.Items.Add("BP2 - Dadu")
                COMBO1.Items.Add("BP3 - Taibai")
                COMBO1.Items.Add("BP4 - Gongsun")
                COMBO1.Items.Add("BP5 - Shangqiu")
                COMBO1.Items.Add("BP6 - Sanyinjiao")
                COMBO1.Items.Add("BP7 - Lougu")
                COMBO1.Items.Add("BP8 - Diji")
                COMBO1.Items.Add("BP9 - Yinlingquan")
                COMBO1.Items.Add("BP10 - Xuehai")
                COMBO1.Items.Add("BP11 - Jimen")
                COMBO1.Items.Add("BP12 - Chongmen")
                COMBO1.Items.Add("BP13 - Fushe")
                COMBO1.Items.Add("BP14 - Fujie")
                COMBO1.Items.Add("BP15 - Daheng")
                COMBO1.Items.Add("BP16 - Fuai")
                COMBO1.Items.Add("BP17 - Shidou")
                COMBO1.Items.Add("BP18 - Tianxi")
                COMBO1.Items.Add("BP19 - Xiongxiang")
                COMBO1.Items.Add("BP20 - Zhourong")
                COMBO1.Items.Add("BP21 - Dabao")
                ' Must come after the items are added, because an empty list rejects index 0.
                ' Setting it raises COMBO1's SelectedIndexChanged, so any handler of that event
                ' runs now with the first point.
                COMBO1.SelectedIndex = 0
            ' Same steps as the spleen branch. The surface picture here comes from a file instead
            ' of resources.
            Case "PULMÃO"
                qualponto.Text = "PONTO: P1 - Zongfu"
                qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOP1P2
                FIGURANERVO.Image = My.Resources.P1P2
                ' Windows accepts the "/" separator mixed with the "\" in Dir paths. If this call
                ' throws, the labels and the two resource pictures have already switched to the
                ' lung. The text, form and point list still show the reset state.
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O meridiano do pulmão Tai.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\P1.rtf", RichTextBoxStreamType.RichText)
                ' The local is named novobp in every branch, but each branch creates a different
                ' form type. Here it is tratp.
                Dim novobp As New tratp
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("P1 - Zongfu")
                COMBO1.Items.Add("P2 - Yunmen")
                COMBO1.Items.Add("P3 - Tianfu")
                COMBO1.Items.Add("P4 - Chiabai")
                COMBO1.Items.Add("P5 - Chize")
                COMBO1.Items.Add("P6 - Kongzui")
                COMBO1.Items.Add("P7 - Lieque")
                COMBO1.Items.Add("P8 - Jingqu")
                COMBO1.Items.Add("P9 - Taiyuan")
                COMBO1.Items.Add("P10 - Yuji")
                COMBO1.Items.Add("P11 - Shaoshang")
                ' Index 0 is "P1 - Zongfu", the same point the qualponto label names.
                COMBO1.SelectedIndex = 0
            ' Within a branch, the assignment order only matters when a later step throws. The
            ' labels and pictures set before the failing call stay set.
            Case "CORAÇÃO"
                qualponto.Text = "PONTO: C1 - Jiquan"
                FIGURADERMATOMO.Image = My.Resources.dermatomoC1
                FIGURANERVO.Image = My.Resources.C1
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
                qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano do coração.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\C1.rtf", RichTextBoxStreamType.RichText)
                Dim novobp As New tratC
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("C1 - Jiquan")
                COMBO1.Items.Add("C2 - Qingling")
                COMBO1.Items.Add("C3 - Shaohai")
                COMBO1.Items.Add("C4 - Lingdao")
                COMBO1.Items.Add("C5 - Tongli")
                COMBO1.Items.Add("C6 - Yinxi")
                COMBO1.Items.Add("C7 - Shenmen")
                COMBO1.Items.Add("C8 - Shaofu")
                COMBO1.Items.Add("C9 - Shaochong")
                COMBO1.SelectedIndex = 0

            ' The config file name uses mixed case ("Pc1.rtf"). On a case-insensitive Windows file
            ' system it still resolves the same as "pc1.rtf".
            Case "PERICÁRDIO"
                qualponto.Text = "PONTO: PC1 - Tianchi"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC1
                FIGURANERVO.Image = My.Resources.PC1
                qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano do pericárdio.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\Pc1.rtf", RichTextBoxStreamType.RichText)
                ' The hosted form is created on each click. Only EsvaziarPainel, called before the
                ' Select Case, deals with forms added on earlier clicks.
                Dim novobp As New tratPC
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("PC1 - Tianchi")
                COMBO1.Items.Add("PC2 - Tianquan")
                COMBO1.Items.Add("PC3 - Quze")
                COMBO1.Items.Add("PC4 - Ximen")
                COMBO1.Items.Add("PC5 - Jianshi")
                COMBO1.Items.Add("PC6 - Neiguan")
                COMBO1.Items.Add("PC7 - Daling")
                COMBO1.Items.Add("PC8 - Laogong")
                COMBO1.Items.Add("PC9 - Zhongchong")
                COMBO1.SelectedIndex = 0

            ' The longest list: 67 points, B1 to B67. SelectedIndex 0 still lands on B1, which
            ' qualponto names.
            Case "BEXIGA"
                qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
                qualponto.Text = "PONTO: B1 - Jingmingg"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOB1B2B3B4B5B6
                FIGURANERVO.Image = My.Resources.B1B2B3B4B5B6
                ' This branch and the governing-vessel branch read differently named files from
                ' the imagem folder. The rest follow the atlas page naming.
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/meridianoB1aob10.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano da bexiga.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\b1.rtf", RichTextBoxStreamType.RichText)
                Dim novobp As New tratB
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("B1 - Jingmingg")
                COMBO1.Items.Add("B2 - Zanzhu")
                COMBO1.Items.Add("B3 - Neichong")
                COMBO1.Items.Add("B4 - Quchai")
                COMBO1.Items.Add("B5 - Wuchu")
                COMBO1.Items.Add("B6 - Chengguang")
                COMBO1.Items.Add("B7 - Tongtian")
                COMBO1.Items.Add("B8 - Luoque")
                COMBO1.Items.Add("B9 - Yuzhen")
                COMBO1.Items.Add("B10 - Tianzhu")
                COMBO1.Items.Add("B11 - Dazhu")
                COMBO1.Items.Add("B12 - Fengmen")
                COMBO1.Items.Add("B13 - Feishu")
                COMBO1.Items.Add("B14 - Jueyingshu")
                COMBO1.Items.Add("B15 - Xinshu")
                COMBO1.Items.Add("B16 - Dushu")
                COMBO1.Items.Add("B17 - Geshu")
                COMBO1.Items.Add("B18 - Ganshu")
                COMBO1.Items.Add("B19 - Danshu")
                COMBO1.Items.Add("B20 - Pishu")
                COMBO1.Items.Add("B21 - Weishu")
                COMBO1.Items.Add("B22 - Sanjiaoshu")
                COMBO1.Items.Add("B23 - Shenhu")
                COMBO1.Items.Add("B24 - Qihaishu")
                COMBO1.Items.Add("B25 - Dachangshu")
                COMBO1.Items.Add("B26 - Guanyuanshu")
                COMBO1.Items.Add("B27 - Xiaochangshu")
                COMBO1.Items.Add("B28 - Pangguangshu")
                COMBO1.Items.Add("B29 - Zhonglushuhu")
                COMBO1.Items.Add("B30 - Baihuanshu")
                COMBO1.Items.Add("B31 - Shangliaou")
                COMBO1.Items.Add("B32 - Ciliao")
                COMBO1.Items.Add("B33 - Zhongliao")
                COMBO1.Items.Add("B34 - Xialiao")
                COMBO1.Items.Add("B35 - Huiyang")
                COMBO1.Items.Add("B36 - Chengfu")
                COMBO1.Items.Add("B37 - Yinmen")
                COMBO1.Items.Add("B38 - Fuxi")
                COMBO1.Items.Add("B39 - Weiyang")
                COMBO1.Items.Add("B40 - Weizhong")
                COMBO1.Items.Add("B41 - Fufen")
                COMBO1.Items.Add("B42 - Pohu")
                COMBO1.Items.Add("B43 - Gaohuangshu")
                COMBO1.Items.Add("B44 - Shentang")
                COMBO1.Items.Add("B45 - Yixi")
                COMBO1.Items.Add("B46 - Geguan")
                COMBO1.Items.Add("B47 - Hunmen")
                COMBO1.Items.Add("B48 - Yanggang")
                COMBO1.Items.Add("B49 - Yishe")
                COMBO1.Items.Add("B50 - Weicang")
                COMBO1.Items.Add("B51 - Huangmen")
                COMBO1.Items.Add("B52 - Zhishi")
                COMBO1.Items.Add("B53 - Baohuang")
                COMBO1.Items.Add("B54 - Zhibian")
                COMBO1.Items.Add("B55 - Heyang")
                COMBO1.Items.Add("B56 - Chengjin")
                COMBO1.Items.Add("B57 - Chengshan")
                COMBO1.Items.Add("B58 - Feiyang")
                COMBO1.Items.Add("B59 - Fuyang")
                COMBO1.Items.Add("B60 - Kunlun")
                COMBO1.Items.Add("B61 - Pushen")
                COMBO1.Items.Add("B62 - Shenmai")
                COMBO1.Items.Add("B63 - Jinmen")
                COMBO1.Items.Add("B64 - Jinggu")
                COMBO1.Items.Add("B65 - Shugu")
                COMBO1.Items.Add("B66 - Zutonggu")
                COMBO1.Items.Add("B67 - Zhiyin")
                ' Index 0 is "B1 - Jingmingg", matching the text set in qualponto at the start of
                ' this branch.
                COMBO1.SelectedIndex = 0


            ' 45 points are added below, so valid indexes run from 0 to 44, with E36 at index 35.
            Case "ESTÔMAGO"
                qualponto.Text = "PONTO: E1 - Chengqi"
                qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
                FIGURADERMATOMO.Image = My.Resources.dermatomoE1ateE8
                FIGURANERVO.Image = My.Resources.E1ateE8
                ' This file is opened before either RTF load. A missing picture here stops the
                ' branch before sobremeridiano changes, so it keeps the previous meridian's text.
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2do1ate31.JPG")

                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano do estômago.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\e1.rtf", RichTextBoxStreamType.RichText)
                ' tratEs is hosted the same way: child of tratamentos, not top-level, shown at
                ' once.
                Dim novobp As New tratEs
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("E1 - Chengqi")
                COMBO1.Items.Add("E2 - Sibai")
                COMBO1.Items.Add("E3 - Juliao")
                COMBO1.Items.Add("E4 - Dicang")
                COMBO1.Items.Add("E5 - Daying")
                COMBO1.Items.Add("E6 - Jiache")
                COMBO1.Items.Add("E7 - Xiaguan")
                COMBO1.Items.Add("E8 - Touwei")
                COMBO1.Items.Add("E9 - Renying")
                COMBO1.Items.Add("E10 - Shuitu")
                COMBO1.Items.Add("E11 - Qishe")
                COMBO1.Items.Add("E12 - Quepen")
                COMBO1.Items.Add("E13 - Qihu")
                COMBO1.Items.Add("E14 - Kufang")
                COMBO1.Items.Add("E15 - Wuyi")
                COMBO1.Items.Add("E16 - Yingchuang")
                COMBO1.Items.Add("E17 - Ruzhong")
                COMBO1.Items.Add("E18 - Rugen")
                COMBO1.Items.Add("E19 - Burong")
                COMBO1.Items.Add("E20 - Chengman")
                COMBO1.Items.Add("E21 - Liangmen")
                COMBO1.Items.Add("E22 - Guanmen")
                COMBO1.Items.Add("E23 - Taiyi")
                COMBO1.Items.Add("E24 - Huaroumen")
                COMBO1.Items.Add("E25 - Tianshu")
                COMBO1.Items.Add("E26 - Wailing")
                COMBO1.Items.Add("E27 - Daju")
                COMBO1.Items.Add("E28 - Shuidao")
                COMBO1.Items.Add("E29 - Guilai")
                COMBO1.Items.Add("E30 - Qichong")
                COMBO1.Items.Add("E31 - Biguan")
                COMBO1.Items.Add("E32 - Futu")
                COMBO1.Items.Add("E33 - Yinshi")
                COMBO1.Items.Add("E34 - Liangqiu")
                COMBO1.Items.Add("E35 - Dubai")
                COMBO1.Items.Add("E36 - Zusanli")
                COMBO1.Items.Add("E37 - Shangjuxu")
                COMBO1.Items.Add("E38 - Tiaokou")
                COMBO1.Items.Add("E39 - Xiajuxu")
                COMBO1.Items.Add("E40 - Fenglong")
                COMBO1.Items.Add("E41 - Jiexi")
                COMBO1.Items.Add("E42 - Chongyang")
                COMBO1.Items.Add("E43 - Xiangu")
                COMBO1.Items.Add("E44 - Neiting")
                COMBO1.Items.Add("E45 - Lidui")
                COMBO1.SelectedIndex = 0

            ' The liver branch assigns the surface picture before the nerve picture. If the
            ' surface file fails to load, FIGURANERVO keeps its old image while FIGURADERMATOMO
            ' already shows the liver.
            Case "FÍGADO"
                qualponto.Text = "PONTO: F1 - Dadun"
                qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOF1F2F3F4
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p244-2.JPG")
                FIGURANERVO.Image = My.Resources.F1F2F3F4
                sobremeridiano.LoadFile(Dir & "\textos\O meridiano do Fígado.rtf", RichTextBoxStreamType.RichText)
                ' Loaded after sobremeridiano here. A missing f1.rtf leaves the meridian text new
                ' and rtbdoc empty from the reset.
                rtbdoc.LoadFile(Dir & "\config\f1.rtf", RichTextBoxStreamType.RichText)
                Dim novobp As New tratF
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("F1 - Dadun")
                COMBO1.Items.Add("F2 - Xingjian")
                COMBO1.Items.Add("F3 - Taichong")
                COMBO1.Items.Add("F4 - Zhongfeng")
                COMBO1.Items.Add("F5 - Ligou")
                COMBO1.Items.Add("F6 - Zhongdu")
                COMBO1.Items.Add("F7 - Xiquan")
                COMBO1.Items.Add("F8 - Ququan")
                COMBO1.Items.Add("F9 - Yinbao")
                COMBO1.Items.Add("F10 - Zuwuli")
                COMBO1.Items.Add("F11 - Yinlian")
                COMBO1.Items.Add("F12 - Jimai")
                COMBO1.Items.Add("F13 - Zhangmen")
                COMBO1.Items.Add("F14 - Qimen")
                COMBO1.SelectedIndex = 0

            ' 19 points. The first, ID1, appears in both qualponto and at index 0.
            Case "INTESTINO DELGADO"
                qualponto.Text = "PONTO: ID1 - Shaoze"
                qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
                FIGURANERVO.Image = My.Resources.ID1ateID6
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano do Intestino Delgado.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\id1.rtf", RichTextBoxStreamType.RichText)
                ' Same hosting steps as every other branch that has a treatment form.
                Dim novobp As New tratID
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("ID1 - Shaoze")
                COMBO1.Items.Add("ID2 - Qiangu")
                COMBO1.Items.Add("ID3 - Houxi")
                COMBO1.Items.Add("ID4 - Wangu")
                COMBO1.Items.Add("ID5 - Yanggu")
                COMBO1.Items.Add("ID6 - Yanglao")
                COMBO1.Items.Add("ID7 - Zhizheng")
                COMBO1.Items.Add("ID8 - Xiaohai")
                COMBO1.Items.Add("ID9 - Jianzhen")
                COMBO1.Items.Add("ID10 - Naoshu")
                COMBO1.Items.Add("ID11 - Tianzong")
                COMBO1.Items.Add("ID12 - Bingfeng")
                COMBO1.Items.Add("ID13 - Quyuan")
                COMBO1.Items.Add("ID14 - Jianwaishu")
                COMBO1.Items.Add("ID15 - Jianzhongshu")
                COMBO1.Items.Add("ID16 - Tianchuang")
                COMBO1.Items.Add("ID17 - Tianrong")
                COMBO1.Items.Add("ID18 - Quanliao")
                COMBO1.Items.Add("ID19 - Tinggong")

                COMBO1.SelectedIndex = 0
            ' 20 points, IG1 to IG20. Index 3 holds IG4.
            Case "INTESTINO GROSSO"
                qualponto.Text = "PONTO: IG1 - Shangyang"
                FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
                FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
                qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano do intestino grosso.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\ig1.rtf", RichTextBoxStreamType.RichText)
                ' The form is added before the point list is filled. SelectedIndexChanged
                ' therefore fires while tratIG is already shown.
                Dim novobp As New tratIG
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()

                COMBO1.Items.Clear()
                COMBO1.Items.Add("IG1 - Shangyang")
                COMBO1.Items.Add("IG2 - Erjian")
                COMBO1.Items.Add("IG3 - Sanjian")
                COMBO1.Items.Add("IG4 - Hegu")
                COMBO1.Items.Add("IG5 - Yangxi")
                COMBO1.Items.Add("IG6 - Pianli")
                COMBO1.Items.Add("IG7 - Wenliu")
                COMBO1.Items.Add("IG8 - Xialian")
                COMBO1.Items.Add("IG9 - Shanglian")
                COMBO1.Items.Add("IG10 - Shousanli")
                COMBO1.Items.Add("IG11 - Quchi")
                COMBO1.Items.Add("IG12 - Zhouliao")
                COMBO1.Items.Add("IG13 - Wuli")
                COMBO1.Items.Add("IG14 - Binao")
                COMBO1.Items.Add("IG15 - Jiangu")
                COMBO1.Items.Add("IG16 - Jugu")
                COMBO1.Items.Add("IG17 - Tianding")
                COMBO1.Items.Add("IG18 - Futu")
                COMBO1.Items.Add("IG19 - Heliao")
                COMBO1.Items.Add("IG20 - Yingxiang")
                COMBO1.SelectedIndex = 0

            ' 23 points, TA1 to TA23.
            Case "TRIPLO AQUECEDOR"
                qualponto.Text = "PONTO: TA1 - Guanchong"
                qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
                FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
                FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano do Triplo Aquecedor.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\ta1.rtf", RichTextBoxStreamType.RichText)
                Dim novobp As New tratTA
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("TA1 - Guanchong")
                COMBO1.Items.Add("TA2 - Yemen")
                COMBO1.Items.Add("TA3 - Zhongzhu")
                COMBO1.Items.Add("TA4 - Yangchi")
                COMBO1.Items.Add("TA5 - Waiguan")
                COMBO1.Items.Add("TA6 - Zhigou")
                COMBO1.Items.Add("TA7 - Huizong")
                COMBO1.Items.Add("TA8 - Sanyangluo")
                COMBO1.Items.Add("TA9 - Sidu")
                COMBO1.Items.Add("TA10 - Tianjing")
                COMBO1.Items.Add("TA11 - Qinglengyuan")
                COMBO1.Items.Add("TA12 - Xiaoluo")
                COMBO1.Items.Add("TA13 - Naohui")
                COMBO1.Items.Add("TA14 - Jianliao")
                COMBO1.Items.Add("TA15 - Tianliao")
                COMBO1.Items.Add("TA16 - Tianyou")
                COMBO1.Items.Add("TA17 - Yifeng")
                COMBO1.Items.Add("TA18 - Qimai")
                COMBO1.Items.Add("TA19 - Luxi")
                COMBO1.Items.Add("TA20 - Jiaosun")
                COMBO1.Items.Add("TA21 - Ermen")
                COMBO1.Items.Add("TA22 - Heliao")
                COMBO1.Items.Add("TA23 - Sizhukong")
                COMBO1.SelectedIndex = 0


            ' This branch and the governing-vessel branch create no treatment form. After these
            ' labels tratamentos holds only what EsvaziarPainel left, and nothing is added.
            Case "VASO CONCEPÇÃO"
                qualponto.Text = "PONTO: VC1 - Huiyin"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC1
                FIGURANERVO.Image = My.Resources.VC1
                qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\Ren Mai.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\vC1.rtf", RichTextBoxStreamType.RichText)
                ' 24 points. One item, VC8, carries two names joined by " ou ".
                COMBO1.Items.Clear()
                COMBO1.Items.Add("VC1 - Huiyin")
                COMBO1.Items.Add("VC2 - Qugu")
                COMBO1.Items.Add("VC3 - Zhongji")
                COMBO1.Items.Add("VC4 - Guanyuan")
                COMBO1.Items.Add("VC5 - Shimen")
                COMBO1.Items.Add("VC6 - Qihai")
                COMBO1.Items.Add("VC7 - Yinjiao")
                COMBO1.Items.Add("VC8 - Qizhong ou Shenque")
                COMBO1.Items.Add("VC9 - Shuifen")
                COMBO1.Items.Add("VC10 - Xiawan")
                COMBO1.Items.Add("VC11 - Jianli")
                COMBO1.Items.Add("VC12 - Zhongwan")
                COMBO1.Items.Add("VC13 - Shangwan")
                COMBO1.Items.Add("VC14 - Juque")
                COMBO1.Items.Add("VC15 - Jiuwei")
                COMBO1.Items.Add("VC16 - Zhongting")
                COMBO1.Items.Add("VC17 - Shanzhong")
                COMBO1.Items.Add("VC18 - Yutang")
                COMBO1.Items.Add("VC19 - Zigong")
                COMBO1.Items.Add("VC20 - Huagai")
                COMBO1.Items.Add("VC21 - Xuanji")
                COMBO1.Items.Add("VC22 - Tiantu")
                COMBO1.Items.Add("VC23 - Lianquan")
                COMBO1.Items.Add("VC24 - Chengjiang")
                COMBO1.SelectedIndex = 0

            ' 27 points, R1 to R27, selected from index 0.
            Case "RIM"
                qualponto.Text = "PONTO: R1 - Yongquan"
                qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOR1
                FIGURANERVO.Image = My.Resources.R1
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano dos Rins.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\r1.rtf", RichTextBoxStreamType.RichText)
                ' tratR is created and hosted like the other treatment forms. Only its type
                ' differs.
                Dim novobp As New tratR
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("R1 - Yongquan")
                COMBO1.Items.Add("R2 - Rangu")
                COMBO1.Items.Add("R3 - Taixi")
                COMBO1.Items.Add("R4 - Dazhong")
                COMBO1.Items.Add("R5 - Shuiquan")
                COMBO1.Items.Add("R6 - Zhaohai")
                COMBO1.Items.Add("R7 - Fuliu")
                COMBO1.Items.Add("R8 - Jiaoxin")
                COMBO1.Items.Add("R9 - Zhubin")
                COMBO1.Items.Add("R10 - Yingu")
                COMBO1.Items.Add("R11 - Henggu")
                COMBO1.Items.Add("R12 - Dahe")
                COMBO1.Items.Add("R13 - Qixue")
                COMBO1.Items.Add("R14 - Siaman")
                COMBO1.Items.Add("R15 - Zhongzhu")
                COMBO1.Items.Add("R16 - Huangshu")
                COMBO1.Items.Add("R17 - Shanggu")
                COMBO1.Items.Add("R18 - Shiguan")
                COMBO1.Items.Add("R19 - Yindu")
                COMBO1.Items.Add("R20 - Futonggu")
                COMBO1.Items.Add("R21 - Youmen")
                COMBO1.Items.Add("R22 - Bulang")
                COMBO1.Items.Add("R23 - Shenfeng")
                COMBO1.Items.Add("R24 - Lingxu")
                COMBO1.Items.Add("R25 - Shencang")
                COMBO1.Items.Add("R26 - Yuzhong")
                COMBO1.Items.Add("R27 - Shufu")

                COMBO1.SelectedIndex = 0

            ' 44 points, VB1 to VB44. The largest index set is 43.
            Case "VESÍCULA BILIAR"
                qualponto.Text = "PONTO: VB1 - Tongziliao"
                qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB1ateVB7
                FIGURANERVO.Image = My.Resources.VB1ateVB7
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-3.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano da Vesícula Biliar.rtf", RichTextBoxStreamType.RichText)
                rtbdoc.LoadFile(Dir & "\config\vb1.rtf", RichTextBoxStreamType.RichText)
                ' tratVB is added to tratamentos before COMBO1 is refilled. The first point's
                ' selection event therefore runs after the form is visible.
                Dim novobp As New tratVB
                novobp.TopLevel = False
                tratamentos.Controls.Add(novobp)
                novobp.Show()
                COMBO1.Items.Clear()
                COMBO1.Items.Add("VB1 - Tongziliao")
                COMBO1.Items.Add("VB2 - Tinghui")
                COMBO1.Items.Add("VB3 - Shangguan")
                COMBO1.Items.Add("VB4 - Hanyan")
                COMBO1.Items.Add("VB5 - Xuanlu")
                COMBO1.Items.Add("VB6 - Xuanli")
                COMBO1.Items.Add("VB7 - Qubin")
                COMBO1.Items.Add("VB8 - Shuaigu")
                COMBO1.Items.Add("VB9 - Tianchong")
                COMBO1.Items.Add("VB10 - Fubai")
                COMBO1.Items.Add("VB11 - Qiaoyin")
                COMBO1.Items.Add("VB12 - Wangu")
                COMBO1.Items.Add("VB13 - Benshen")
                COMBO1.Items.Add("VB14 - Yangbai")
                COMBO1.Items.Add("VB15 - Linqi")
                COMBO1.Items.Add("VB16 - Muchuang")
                COMBO1.Items.Add("VB17 - Zhengying")
                COMBO1.Items.Add("VB18 - Chengling")
                COMBO1.Items.Add("VB19 - Naokong")
                COMBO1.Items.Add("VB20 - Fengchi")
                COMBO1.Items.Add("VB21 - Jianjing")
                COMBO1.Items.Add("VB22 - Yuanye")
                COMBO1.Items.Add("VB23 - Zhejin")
                COMBO1.Items.Add("VB24 - Riyue")
                COMBO1.Items.Add("VB25 - Jingmen")
                COMBO1.Items.Add("VB26 - Daimai")
                COMBO1.Items.Add("VB27 - Wushu")
                COMBO1.Items.Add("VB28 - Weidao")
                COMBO1.Items.Add("VB29 - Juliao")
                COMBO1.Items.Add("VB30 - Huantiao")
                COMBO1.Items.Add("VB31 - Fengshi")
                COMBO1.Items.Add("VB32 - Zhongdu")
                COMBO1.Items.Add("VB33 - Xiyangguan")
                COMBO1.Items.Add("VB34 - Yanglingquan")
                COMBO1.Items.Add("VB35 - Yangjiao")
                COMBO1.Items.Add("VB36 - Waiqiu")
                COMBO1.Items.Add("VB37 - Guangming")
                COMBO1.Items.Add("VB38 - Yangfu")
                COMBO1.Items.Add("VB39 - Xuanzhong")
                COMBO1.Items.Add("VB40 - Qiuxu")
                COMBO1.Items.Add("VB41 - Zulinqi")
                COMBO1.Items.Add("VB42 - Diwuhui")
                COMBO1.Items.Add("VB43 - Xiaxi")
                COMBO1.Items.Add("VB44 - Zuquiaoyin")
                COMBO1.SelectedIndex = 0

            ' Like the conception-vessel branch, this one hosts no form in tratamentos.
            Case "VASO GOVERNADOR"
                qualponto.Text = "PONTO: VG1 - Changqiang"
                FIGURADERMATOMO.Image = My.Resources.DERMATOMOVG1ateVG16
                FIGURANERVO.Image = My.Resources.VG1ateVG16
                qualmeridiano.Text = "Meridiano do Vaso Governador"
                FIGURASUPERFICIAL.Image = Image.FromFile(Dir & "/imagem/MERIDIANOVG1AOVG15.JPG")
                sobremeridiano.LoadFile(Dir & "\textos\O Meridiano do Vaso Governador.rtf", RichTextBoxStreamType.RichText)
                ' The point text is vg1.rtf from config, following the same first-point naming as
                ' the other branches.
                rtbdoc.LoadFile(Dir & "\config\vg1.rtf", RichTextBoxStreamType.RichText)

                COMBO1.Items.Clear()
                COMBO1.Items.Add("VG1 - Changqiang")
                COMBO1.Items.Add("VG2 - Yaoshu")
                COMBO1.Items.Add("VG3 - Yaoyangquan")
                COMBO1.Items.Add("VG4 - Mingmen")
                COMBO1.Items.Add("VG5 - Xuanshu")
                COMBO1.Items.Add("VG6 - Jizhong")
                COMBO1.Items.Add("VG7 - Zhongshu")
                COMBO1.Items.Add("VG8 - Jinsuo")
                COMBO1.Items.Add("VG9 - Zhiyang")
                COMBO1.Items.Add("VG10 - Lingtai")
                COMBO1.Items.Add("VG11 - Shendao")
                COMBO1.Items.Add("VG12 - Shenzhu")
                COMBO1.Items.Add("VG13 - Taodao")
                COMBO1.Items.Add("VG14 - Dazhui")
                COMBO1.Items.Add("VG15 - Yamen")
                COMBO1.Items.Add("VG16 - Fengfu")
                COMBO1.Items.Add("VG17 - Naohu")
                COMBO1.Items.Add("VG18 - Qiangjian")
                COMBO1.Items.Add("VG19 - Houding")
                COMBO1.Items.Add("VG20 - Baihui")
                COMBO1.Items.Add("VG21 - Qianding")
                COMBO1.Items.Add("VG22 - Xinhui")
                COMBO1.Items.Add("VG23 - Shangxing")
                COMBO1.Items.Add("VG24 - Shenting")
                COMBO1.Items.Add("VG25 - Suliao")
                COMBO1.Items.Add("VG26 - Renzhong")
                COMBO1.Items.Add("VG27 - Duiduan")
                ' With 27 items added, index 0 is "VG1 - Changqiang", the point qualponto names.
                COMBO1.SelectedIndex = 0
        End Select
        ' Runs only when no branch threw, because an exception leaves the handler before this
        ' loop.
        For Each antiga As Image In antigas
            ' Uses reference identity, not picture equality, and skips Nothing, the state of a box
            ' with no image. For example, going from lung to heart makes all three old images
            ' unreferenced, so all three are disposed. An unmatched label leaves all three boxes
            ' unchanged, so none are.
            If antiga IsNot Nothing AndAlso antiga IsNot FIGURADERMATOMO.Image AndAlso antiga IsNot FIGURANERVO.Image AndAlso antiga IsNot FIGURASUPERFICIAL.Image Then antiga.Dispose()
        Next

    End Sub

End Class
