Public Class AConstitucional

    ''' <summary>
    ''' The eight agulha fields are scratch slots: the click handlers reassign all eight just before
    ''' each type's check, so each block reads the values set directly above it and never values
    ''' left over from an earlier click.
    ''' </summary>
    Dim agulha1 As String

    Dim agulha2 As String

    Dim agulha3 As String

    Dim agulha4 As String

    Dim agulha5 As String

    Dim agulha6 As String

    Dim agulha7 As String

    Dim agulha8 As String
    Private fazer1 As String = "S"
    ''' <summary>
    ''' Next index to write in acres, acres1 and acres2. It starts at 0 for each new form instance
    ''' and grows by 8 on each saida click that has a type checked, so repeated clicks write later
    ''' slots instead of reusing the same ones.
    ''' </summary>
    Private contei As Integer = 0
    Private contei2 As Integer = 0
  

    ''' <summary>
    ''' Same sequence as saida_Click_1 but with no Handles clause and no early exit, so if it runs
    ''' with no type checked it still builds and executes the UPDATE with whatever constitu already
    ''' holds.
    ''' </summary>
    Private Sub saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim acresLocal(4) As String

        agulha1 = "R10"
        agulha2 = "F4"
        agulha3 = "P8"

        agulha4 = "F8"
        agulha5 = "C8"

        agulha6 = "P5"
        agulha7 = "R10 "

        agulha8 = "P10"

        ' A selected type fills eight consecutive slots: the first four are marked Tonificar, the
        ' last four Sedar, and all eight share the same description text in acres2.
        If RadioButton1.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO1
            Dim tipo1 As String = "Tonificar"
            Dim descri1 As String = "Constitucional - Tipo I"

            acres(contei) = agulha1
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha2
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha3
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha4
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha5
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha6
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha7
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha8
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
        End If

        agulha1 = "P8"
        agulha2 = "R7"
        agulha3 = "BP3"

        agulha4 = "R3"
        agulha5 = "VB41"

        agulha6 = "E43"
        agulha7 = "IG1"

        agulha8 = "E45"
        If RadioButton2.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO2
            Dim tipo1 As String = "Tonificar"
            Dim descri1 As String = "Constitucional - Tipo II"

            acres(contei) = agulha1
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha2
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha3
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha4
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha5
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha6
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha7
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha8
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
        End If
        agulha1 = "BP3"
        agulha2 = "P9"
        agulha3 = "C8"

        agulha4 = "P10"
        agulha5 = "P8"

        agulha6 = "F2"
        agulha7 = "C8 "

        agulha8 = "F4"
        If RadioButton3.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO3
            Dim tipo1 As String = "Tonificar"
            Dim descri1 As String = "Constitucional - Tipo III"

            acres(contei) = agulha1
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha2
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha3
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha4
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha5
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha6
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha7
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha8
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
        End If

        agulha1 = "E41"
        agulha2 = "ID5"
        agulha3 = "VB41"

        agulha4 = "E43"
        agulha5 = "BP3"

        agulha6 = "R3"
        agulha7 = "F1"

        agulha8 = "R1"
        If RadioButton4.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO4
            Dim tipo1 As String = "Tonificar"
            Dim descri1 As String = "Constitucional - Tipo IV"

            acres(contei) = agulha1
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha2
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha3
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha4
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha5
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha6
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha7
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha8
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
        End If


        If RadioButton1.Checked = True Then
            constitu = "I"
        End If

        If RadioButton2.Checked = True Then
            constitu = "II"
        End If

        If RadioButton3.Checked = True Then
            constitu = "III"
        End If

        If RadioButton4.Checked = True Then
            constitu = "IV"
        End If

        ' The WHERE clause doubles single quotes in coisona and tudu1 so that each value stays a
        ' single SQL string literal. constitu is inserted as is, and this method only ever sets it
        ' to one of four fixed numerals.
        Dim strCMD As String
        strCMD = ""
        strCMD = strCMD + " UPDATE ficha "
        strCMD = strCMD + " SET biotipo = '" & constitu & "' "
        strCMD = strCMD & " WHERE nome = '" & Replace(coisona, "'", "''") & "' AND busca = '" & Replace(tudu1, "'", "''") & "'"
        ExecutarComando(strCMD)

        Close()

    End Sub


    ''' <summary>
    ''' Removes items whose ToString matches an earlier item and keeps the first occurrence of each,
    ''' returning the number removed. ListViewItem.ToString wraps the item's main text in a fixed
    ''' prefix, so only that text is compared and subitems are ignored. Example: items A, B, A, A;
    ''' with intI at 0, j visits 3 (removed), 2 (removed) and 1 (kept), leaving A, B and returning
    ''' 2. An empty or one-item list skips the loop and returns 0.
    ''' </summary>
    Public Function Eliminar(ByVal LB As System.Windows.Forms.ListView) As Integer

        Dim intI As Integer
        Dim intJ As Integer
        Dim intCt As Integer = 0


        For intI = 0 To (LB.Items.Count - 2)
            ' Scanning j downward means RemoveAt only shifts items that have already been visited,
            ' so no later item is skipped.
            For intJ = (LB.Items.Count - 1) To (intI + 1) Step -1
                ' verificação para removação dos itens iguais
                If LB.Items(intI).ToString() = LB.Items(intJ).ToString() Then
                    LB.Items.RemoveAt(intJ)
                    intCt += 1
                End If
            Next
        Next
        Return intCt

    End Function
    ''' <summary>
    ''' Removes every item whose fourth column (SubItems(3)) reads exactly C and returns how many
    ''' were removed. Example: five items with the flag on the second and fourth gives a count of 2
    ''' and leaves three items. An empty list returns 0.
    ''' </summary>
    Public Function Eliminarc(ByVal LB As System.Windows.Forms.ListView) As Integer

        Dim intI As Integer
        Dim intJ As Integer
        Dim intCt As Integer = 0


        ' Walking from the last index to 0 keeps the remaining indices valid after each RemoveAt.
        For intI = (LB.Items.Count - 1) To 0 Step -1
            ' The count test comes first and AndAlso short-circuits, so an item with three or
            ' fewer subitems is passed over instead of throwing on SubItems(3).
            If LB.Items(intI).SubItems.Count > 3 AndAlso LB.Items(intI).SubItems(3).Text = "C" Then
                LB.Items.RemoveAt(intI)
                intCt += 1
            End If
        Next
        Return intCt

    End Function



  
    ''' <summary>
    ''' This handler and every other form-level handler down to VisibleChanged only call
    ''' LimparClipboard. It therefore runs on focus changes, clicks, keys, moves, repaints, layout
    ''' and closing alike.
    ''' </summary>
    Private Sub AConstitucional_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LimparClipboard()

    End Sub

    ''' <summary>
    ''' Closing passes through FormClosing and then FormClosed, and each one calls LimparClipboard
    ''' again.
    ''' </summary>
    Private Sub AConstitucional_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        LimparClipboard()

    End Sub

    ''' <summary>
    ''' Layout, Invalidated and MouseMove fire very often during normal use, so LimparClipboard runs
    ''' repeatedly while the form is on screen and needs to stay quick.
    ''' </summary>
    Private Sub AConstitucional_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LimparClipboard()

    End Sub

    ''' <summary>
    ''' Same body as RadioButton1_CheckedChanged_1, which is the one bound to
    ''' RadioButton1.CheckedChanged through Handles. This copy has no Handles clause.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If RadioButton1.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO1
            PictureBox2.Image = My.Resources.quatroelementostipo1
            Label6.Text = "Tipo I - Neo sanguíneo - Ponto de choque: Tonificar F8"
            Label7.Text = "Hiperfunção : Pulmão - Intestino grosso"
            Label8.Text = "Hipofunção: Fígado - Vesícula biliar"
            ' quatroe and cincoe become visible as soon as any type is chosen. In this form, only
            ' CloudStartMenuButton1_Click hides them again.
            quatroe.Visible = True
            cincoe.Visible = True

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If RadioButton2.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO2
            PictureBox2.Image = My.Resources.quatroelementostipo2
            Label6.Text = "Tipo II - Neo colérico - Ponto de choque: Tonificar R7"
            Label7.Text = "Hiperfunção : Coração - Intestino delgado"
            Label8.Text = "Hipofunção: Rim - Bexiga"
            quatroe.Visible = True
            cincoe.Visible = True

        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If RadioButton3.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO3
            PictureBox2.Image = My.Resources.quatroelementostipo3
            Label6.Text = "Tipo III - Neo melancólico - Ponto de choque: Sedar F2"
            Label7.Text = "Hiperfunção : Fígado - Vesícula biliar"
            Label8.Text = "Hipofunção: Pulmão - Intestino grosso"
            quatroe.Visible = True
            cincoe.Visible = True

        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If RadioButton4.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO4
            PictureBox2.Image = My.Resources.quatroelementostipo4
            Label6.Text = "Tipo IV - Neo fleugmático - Ponto de choque: Sedar R1"
            Label7.Text = "Hiperfunção : Rim - Bexiga"
            Label8.Text = "Hipofunção: Coração - Intestino delgado"
            quatroe.Visible = True
            cincoe.Visible = True

        End If

    End Sub


    Private Sub AConstitucional_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        LimparClipboard()

    End Sub

    ''' <summary>
    ''' PreviewKeyDown is raised before KeyDown, KeyPress and KeyUp, so a single keystroke can call
    ''' LimparClipboard up to four times.
    ''' </summary>
    Private Sub AConstitucional_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        LimparClipboard()

    End Sub

    Private Sub AConstitucional_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        LimparClipboard()

    End Sub

    ''' <summary>
    ''' Clears the selection. Unchecking raises each CheckedChanged handler, but their If guards do
    ''' nothing on uncheck, so the pictures and labels keep showing the last type. A saida click
    ''' that follows takes the early-exit path and closes without saving.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        quatroe.Visible = False
        cincoe.Visible = False
    End Sub

    ''' <summary>
    ''' Handler actually wired to saida.Click. For each type in turn it loads the eight agulha
    ''' values and copies them if that type's button is checked. It then closes at once when nothing
    ''' is checked, or otherwise saves the numeral to ficha and closes.
    ''' </summary>
    Private Sub saida_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saida.Click
        Dim acresLocal(4) As String

        agulha1 = "R10"
        agulha2 = "F4"
        agulha3 = "P8"

        agulha4 = "F8"
        agulha5 = "C8"

        agulha6 = "P5"
        agulha7 = "R10 "

        agulha8 = "P10"

        ' The picture is set here as well as in CheckedChanged, so it matches the saved type even
        ' if the display showed something else.
        If RadioButton1.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO1
            Dim tipo1 As String = "Tonificar"
            Dim descri1 As String = "Constitucional - Tipo I"

            acres(contei) = agulha1
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha2
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha3
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha4
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha5
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha6
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha7
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha8
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
        End If

        ' These values are assigned whether or not Type II is checked; only the If below decides
        ' whether they are copied into the arrays.
        agulha1 = "P8"
        agulha2 = "R7"
        agulha3 = "BP3"

        agulha4 = "R3"
        agulha5 = "VB41"

        agulha6 = "E43"
        agulha7 = "IG1"

        agulha8 = "E45"
        If RadioButton2.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO2
            Dim tipo1 As String = "Tonificar"
            Dim descri1 As String = "Constitucional - Tipo II"

            ' Example: with Type II checked and contei at 0, acres(0..7) becomes P8, R7, BP3, R3,
            ' VB41, E43, IG1, E45. acres1(0..3) holds Tonificar and acres1(4..7) holds Sedar,
            ' every acres2 slot holds Constitucional - Tipo II, and contei ends at 8, so a second
            ' click writes slots 8 to 15.
            acres(contei) = agulha1
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha2
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha3
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha4
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha5
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha6
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha7
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha8
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
        End If
        ' Type III reuses codes that appear in other types, such as BP3 and P8, so the same code
        ' can sit in the arrays under different descriptions.
        agulha1 = "BP3"
        agulha2 = "P9"
        agulha3 = "C8"

        agulha4 = "P10"
        agulha5 = "P8"

        agulha6 = "F2"
        agulha7 = "C8 "

        agulha8 = "F4"
        If RadioButton3.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO3
            Dim tipo1 As String = "Tonificar"
            Dim descri1 As String = "Constitucional - Tipo III"

            acres(contei) = agulha1
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha2
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha3
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha4
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha5
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha6
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha7
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha8
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
        End If

        agulha1 = "E41"
        agulha2 = "ID5"
        agulha3 = "VB41"

        agulha4 = "E43"
        agulha5 = "BP3"

        agulha6 = "R3"
        agulha7 = "F1"

        agulha8 = "R1"
        If RadioButton4.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO4
            Dim tipo1 As String = "Tonificar"
            Dim descri1 As String = "Constitucional - Tipo IV"

            acres(contei) = agulha1
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha2
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha3
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha4
            acres1(contei) = "Tonificar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha5
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha6
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha7
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
            acres(contei) = agulha8
            acres1(contei) = "Sedar"
            acres2(contei) = descri1
            contei = contei + 1
        End If


        ' With no button checked, nothing is added to the arrays and the form closes without
        ' writing biotipo.
        If Not (RadioButton1.Checked OrElse RadioButton2.Checked OrElse RadioButton3.Checked OrElse RadioButton4.Checked) Then
            Close()
            Return
        End If
        ' Reached only when at least one button is checked, so constitu always gets a fresh value
        ' here before the UPDATE is built.
        If RadioButton1.Checked = True Then
            constitu = "I"
        End If

        If RadioButton2.Checked = True Then
            constitu = "II"
        End If

        If RadioButton3.Checked = True Then
            constitu = "III"
        End If

        If RadioButton4.Checked = True Then
            constitu = "IV"
        End If

        Dim strCMD As String
        strCMD = ""
        strCMD = strCMD + " UPDATE ficha "
        strCMD = strCMD + " SET biotipo = '" & constitu & "' "
        ' Example: a tudu1 value of a'b is sent as 'a''b', which the database reads back as a'b,
        ' so the comparison matches the stored text.
        strCMD = strCMD & " WHERE nome = '" & Replace(coisona, "'", "''") & "' AND busca = '" & Replace(tudu1, "'", "''") & "'"
        ExecutarComando(strCMD)

        ' Close runs only after ExecutarComando returns; if that call throws, the exception leaves
        ' this method and the form stays open.
        Close()
    End Sub

    ''' <summary>
    ''' Bound to RadioButton4.CheckedChanged, which fires on both check and uncheck; the If keeps an
    ''' uncheck from changing the display.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO4
            PictureBox2.Image = My.Resources.quatroelementostipo4
            ' R1 is agulha8 of Type IV and falls in its Sedar half, which matches the action shown
            ' in this text.
            Label6.Text = "Tipo IV - Neo fleugmático - Ponto de choque: Sedar R1"
            Label7.Text = "Hiperfunção : Rim - Bexiga"
            Label8.Text = "Hipofunção: Coração - Intestino delgado"
            quatroe.Visible = True
            cincoe.Visible = True

        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO3
            PictureBox2.Image = My.Resources.quatroelementostipo3
            ' F2 is agulha6 of Type III and falls in its Sedar half, which matches the action
            ' shown in this text.
            Label6.Text = "Tipo III - Neo melancólico - Ponto de choque: Sedar F2"
            Label7.Text = "Hiperfunção : Fígado - Vesícula biliar"
            Label8.Text = "Hipofunção: Pulmão - Intestino grosso"
            quatroe.Visible = True
            cincoe.Visible = True

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO2
            PictureBox2.Image = My.Resources.quatroelementostipo2
            ' R7 is agulha2 of Type II and falls in its Tonificar half, which matches the action
            ' shown in this text.
            Label6.Text = "Tipo II - Neo colérico - Ponto de choque: Tonificar R7"
            Label7.Text = "Hiperfunção : Coração - Intestino delgado"
            Label8.Text = "Hipofunção: Rim - Bexiga"
            quatroe.Visible = True
            cincoe.Visible = True

        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            PictureBox1.Image = My.Resources.contitucionalTIPO1
            PictureBox2.Image = My.Resources.quatroelementostipo1
            Label6.Text = "Tipo I - Neo sanguíneo - Ponto de choque: Tonificar F8"
            Label7.Text = "Hiperfunção : Pulmão - Intestino grosso"
            Label8.Text = "Hipofunção: Fígado - Vesícula biliar"
            quatroe.Visible = True
            cincoe.Visible = True

        End If
    End Sub
End Class
