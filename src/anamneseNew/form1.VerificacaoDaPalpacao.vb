Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Dim qual As String
    Dim conta As Integer
    Dim tamanhu As Integer
    Dim oo1 As String
    Dim mostrayin As String
    Dim mostrayang As String
    Dim diagnostico1 As String
    Dim diagnostico2 As String
    Dim diagnostico3 As String
    Dim objetivo1 As String
    Dim objetivo2 As String
    Dim objetivo3 As String
    ''' <summary>
    ''' Like all String fields in VB, these flags start as Nothing, not "", so any flag whose pair
    ''' has never been checked when verifica runs stays Nothing. They are class-level, so every part
    ''' of the partial form1 class shares them.
    ''' </summary>
    Dim shu1 As String
    Dim shu2 As String
    Dim shu3 As String
    Dim shu4 As String
    Dim shu5 As String
    Dim shu6 As String
    Dim shu7 As String
    Dim shu8 As String
    Dim shu9 As String
    Dim shu10 As String
    Dim shu11 As String
    Dim shu12 As String
    ''' <summary>
    ''' The mo flags follow the same rule as shu and xi: verifica writes only "1" or "2", and
    ''' nothing in this method clears them.
    ''' </summary>
    Dim mo1 As String
    Dim mo2 As String
    Dim mo3 As String
    Dim mo4 As String
    Dim mo5 As String
    Dim mo6 As String
    Dim mo7 As String
    Dim mo8 As String
    Dim mo9 As String
    Dim mo10 As String
    Dim mo11 As String
    Dim mo12 As String
    ''' <summary>
    ''' Index n of each group (1 to 12) maps to one radio-button pair, but the button numbers in
    ''' each group follow a different pattern. Check verifica before adding or renumbering controls.
    ''' </summary>
    Dim xi1 As String
    Dim xi2 As String
    Dim xi3 As String
    Dim xi4 As String
    Dim xi5 As String
    Dim xi6 As String
    Dim xi7 As String
    Dim xi8 As String
    Dim xi9 As String
    Dim xi10 As String
    Dim xi11 As String
    Dim xi12 As String

    ''' <summary>
    ''' Copies each pair of radio buttons into a flag: "1" when the first button is checked, "2"
    ''' when the second is. If neither is checked, the flag keeps its previous value. Checked is
    ''' converted to text and back to Boolean, which yields the same True or False.
    ''' </summary>
    Private Sub verifica()

        ' The xi pairs are consecutive: xi n reads RadioButton(84+2n) for "1" and
        ' RadioButton(85+2n) for "2". For example, xi5 reads 94 and 95, and xi12 reads 108 and
        ' 109.
        If RadioButton86.Checked Then
            xi1 = "1"
        End If
        ' The two tests are independent Ifs. If both buttons of a pair report Checked, the second
        ' test runs later and the flag ends as "2".
        If RadioButton87.Checked Then
            xi1 = "2"
        End If

        If RadioButton88.Checked Then
            xi2 = "1"
        End If
        If RadioButton89.Checked Then
            xi2 = "2"
        End If


        If RadioButton90.Checked Then
            xi3 = "1"
        End If
        If RadioButton91.Checked Then
            xi3 = "2"
        End If


        If RadioButton92.Checked Then
            xi4 = "1"
        End If
        If RadioButton93.Checked Then
            xi4 = "2"
        End If
        If RadioButton94.Checked Then
            xi5 = "1"
        End If
        If RadioButton95.Checked Then
            xi5 = "2"
        End If
        If RadioButton96.Checked Then
            xi6 = "1"
        End If
        If RadioButton97.Checked Then
            xi6 = "2"
        End If
        If RadioButton98.Checked Then
            xi7 = "1"
        End If
        If RadioButton99.Checked Then
            xi7 = "2"
        End If


        If RadioButton100.Checked Then
            xi8 = "1"
        End If
        If RadioButton101.Checked Then
            xi8 = "2"
        End If

        If RadioButton102.Checked Then
            xi9 = "1"
        End If
        If RadioButton103.Checked Then
            xi9 = "2"
        End If

        If RadioButton104.Checked Then
            xi10 = "1"
        End If
        If RadioButton105.Checked Then
            xi10 = "2"
        End If
        If RadioButton106.Checked Then
            xi11 = "1"
        End If
        If RadioButton107.Checked Then
            xi11 = "2"
        End If
        If RadioButton108.Checked Then
            xi12 = "1"
        End If
        If RadioButton109.Checked Then
            xi12 = "2"
        End If



        ' The shu pairs do not follow consecutive button numbers; shu5, for example, uses
        ' RadioButton76 and RadioButton77, so check the pairing before renumbering controls.
        If RadioButton61.Checked Then
            shu1 = "1"
        End If
        ' shu1 and shu2 interleave: shu1 pairs 61 with 63, and shu2 pairs 62 with 64. Reading the
        ' buttons as neighbours would mix the two flags.
        If RadioButton63.Checked Then
            shu1 = "2"
        End If

        If RadioButton62.Checked Then
            shu2 = "1"
        End If
        If RadioButton64.Checked Then
            shu2 = "2"
        End If


        If RadioButton65.Checked Then
            shu3 = "1"
        End If
        If RadioButton66.Checked Then
            shu3 = "2"
        End If


        ' shu4 starts at 68, so RadioButton67 is skipped and is not read anywhere in this method.
        If RadioButton68.Checked Then
            shu4 = "1"
        End If
        If RadioButton69.Checked Then
            shu4 = "2"
        End If
        If RadioButton76.Checked Then
            shu5 = "1"
        End If
        If RadioButton77.Checked Then
            shu5 = "2"
        End If
        ' From shu5 to shu8 the button numbers run downward in steps of two: 76/77, 74/75, 72/73,
        ' then 70/71. The lower number of each pair still gives "1".
        If RadioButton74.Checked Then
            shu6 = "1"
        End If
        If RadioButton75.Checked Then
            shu6 = "2"
        End If
        If RadioButton72.Checked Then
            shu7 = "1"
        End If
        If RadioButton73.Checked Then
            shu7 = "2"
        End If


        If RadioButton70.Checked Then
            shu8 = "1"
        End If
        If RadioButton71.Checked Then
            shu8 = "2"
        End If

        ' shu9 to shu12 repeat the descending pattern one block higher: 84/85, 82/83, 80/81, then
        ' 78/79. Each even-numbered button gives "1", and the odd one after it gives "2".
        If RadioButton84.Checked Then
            shu9 = "1"
        End If
        If RadioButton85.Checked Then
            shu9 = "2"
        End If

        If RadioButton82.Checked Then
            shu10 = "1"
        End If
        If RadioButton83.Checked Then
            shu10 = "2"
        End If

        If RadioButton80.Checked Then
            shu11 = "1"
        End If
        If RadioButton81.Checked Then
            shu11 = "2"
        End If
        If RadioButton78.Checked Then
            shu12 = "1"
        End If
        If RadioButton79.Checked Then
            shu12 = "2"
        End If

        'MOS



        If RadioButton128.Checked Then
            mo1 = "1"
        End If
        ' mo1 to mo3 take consecutive pairs from 128 to 133: mo n reads RadioButton(126+2n) and
        ' RadioButton(127+2n). For example, mo2 reads 130 and 131.
        If RadioButton129.Checked Then
            mo1 = "2"
        End If

        If RadioButton130.Checked Then
            mo2 = "1"
        End If
        If RadioButton131.Checked Then
            mo2 = "2"
        End If


        If RadioButton132.Checked Then
            mo3 = "1"
        End If
        If RadioButton133.Checked Then
            mo3 = "2"
        End If


        ' mo4 jumps to 152, so buttons 134 to 151 are not read here. From mo4 onward the "1"
        ' button is RadioButton(144+2n): mo4 reads 152/153, and mo9 reads 162/163.
        If RadioButton152.Checked Then
            mo4 = "1"
        End If
        If RadioButton153.Checked Then
            mo4 = "2"
        End If

        If RadioButton154.Checked Then
            mo5 = "1"
        End If
        If RadioButton155.Checked Then
            mo5 = "2"
        End If

        If RadioButton156.Checked Then
            mo6 = "1"
        End If
        If RadioButton157.Checked Then
            mo6 = "2"
        End If


        If RadioButton158.Checked Then
            mo7 = "1"
        End If
        If RadioButton159.Checked Then
            mo7 = "2"
        End If

        If RadioButton160.Checked Then
            mo8 = "1"
        End If
        If RadioButton161.Checked Then
            mo8 = "2"
        End If

        If RadioButton162.Checked Then
            mo9 = "1"
        End If
        If RadioButton163.Checked Then
            mo9 = "2"
        End If
        If RadioButton164.Checked Then
            mo10 = "1"
        End If
        If RadioButton165.Checked Then
            mo10 = "2"
        End If
        If RadioButton166.Checked Then
            mo11 = "1"
        End If
        If RadioButton167.Checked Then
            mo11 = "2"
        End If
        ' The last pair, 168/169, ends the method. Every flag not matched by a checked button
        ' keeps whatever value it held before this call.
        If RadioButton168.Checked Then
            mo12 = "1"
        End If
        If RadioButton169.Checked Then
            mo12 = "2"
        End If
    End Sub

End Class
End Namespace
