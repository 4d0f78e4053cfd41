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

        If CBool(RadioButton86.Checked.ToString) Then
            xi1 = "1"
        End If
        If CBool(RadioButton87.Checked.ToString) Then
            xi1 = "2"
        End If

        If CBool(RadioButton88.Checked.ToString) Then
            xi2 = "1"
        End If
        If CBool(RadioButton89.Checked.ToString) Then
            xi2 = "2"
        End If


        If CBool(RadioButton90.Checked.ToString) Then
            xi3 = "1"
        End If
        If CBool(RadioButton91.Checked.ToString) Then
            xi3 = "2"
        End If


        If CBool(RadioButton92.Checked.ToString) Then
            xi4 = "1"
        End If
        If CBool(RadioButton93.Checked.ToString) Then
            xi4 = "2"
        End If
        If CBool(RadioButton94.Checked.ToString) Then
            xi5 = "1"
        End If
        If CBool(RadioButton95.Checked.ToString) Then
            xi5 = "2"
        End If
        If CBool(RadioButton96.Checked.ToString) Then
            xi6 = "1"
        End If
        If CBool(RadioButton97.Checked.ToString) Then
            xi6 = "2"
        End If
        If CBool(RadioButton98.Checked.ToString) Then
            xi7 = "1"
        End If
        If CBool(RadioButton99.Checked.ToString) Then
            xi7 = "2"
        End If


        If CBool(RadioButton100.Checked.ToString) Then
            xi8 = "1"
        End If
        If CBool(RadioButton101.Checked.ToString) Then
            xi8 = "2"
        End If

        If CBool(RadioButton102.Checked.ToString) Then
            xi9 = "1"
        End If
        If CBool(RadioButton103.Checked.ToString) Then
            xi9 = "2"
        End If

        If CBool(RadioButton104.Checked.ToString) Then
            xi10 = "1"
        End If
        If CBool(RadioButton105.Checked.ToString) Then
            xi10 = "2"
        End If
        If CBool(RadioButton106.Checked.ToString) Then
            xi11 = "1"
        End If
        If CBool(RadioButton107.Checked.ToString) Then
            xi11 = "2"
        End If
        If CBool(RadioButton108.Checked.ToString) Then
            xi12 = "1"
        End If
        If CBool(RadioButton109.Checked.ToString) Then
            xi12 = "2"
        End If



        ' The shu pairs do not follow consecutive button numbers; shu5, for example, uses
        ' RadioButton76 and RadioButton77, so check the pairing before renumbering controls.
        If CBool(RadioButton61.Checked.ToString) Then
            shu1 = "1"
        End If
        If CBool(RadioButton63.Checked.ToString) Then
            shu1 = "2"
        End If

        If CBool(RadioButton62.Checked.ToString) Then
            shu2 = "1"
        End If
        If CBool(RadioButton64.Checked.ToString) Then
            shu2 = "2"
        End If


        If CBool(RadioButton65.Checked.ToString) Then
            shu3 = "1"
        End If
        If CBool(RadioButton66.Checked.ToString) Then
            shu3 = "2"
        End If


        If CBool(RadioButton68.Checked.ToString) Then
            shu4 = "1"
        End If
        If CBool(RadioButton69.Checked.ToString) Then
            shu4 = "2"
        End If
        If CBool(RadioButton76.Checked.ToString) Then
            shu5 = "1"
        End If
        If CBool(RadioButton77.Checked.ToString) Then
            shu5 = "2"
        End If
        If CBool(RadioButton74.Checked.ToString) Then
            shu6 = "1"
        End If
        If CBool(RadioButton75.Checked.ToString) Then
            shu6 = "2"
        End If
        If CBool(RadioButton72.Checked.ToString) Then
            shu7 = "1"
        End If
        If CBool(RadioButton73.Checked.ToString) Then
            shu7 = "2"
        End If


        If CBool(RadioButton70.Checked.ToString) Then
            shu8 = "1"
        End If
        If CBool(RadioButton71.Checked.ToString) Then
            shu8 = "2"
        End If

        If CBool(RadioButton84.Checked.ToString) Then
            shu9 = "1"
        End If
        If CBool(RadioButton85.Checked.ToString) Then
            shu9 = "2"
        End If

        If CBool(RadioButton82.Checked.ToString) Then
            shu10 = "1"
        End If
        If CBool(RadioButton83.Checked.ToString) Then
            shu10 = "2"
        End If

        If CBool(RadioButton80.Checked.ToString) Then
            shu11 = "1"
        End If
        If CBool(RadioButton81.Checked.ToString) Then
            shu11 = "2"
        End If
        If CBool(RadioButton78.Checked.ToString) Then
            shu12 = "1"
        End If
        If CBool(RadioButton79.Checked.ToString) Then
            shu12 = "2"
        End If

        'MOS



        If CBool(RadioButton128.Checked.ToString) Then
            mo1 = "1"
        End If
        If CBool(RadioButton129.Checked.ToString) Then
            mo1 = "2"
        End If

        If CBool(RadioButton130.Checked.ToString) Then
            mo2 = "1"
        End If
        If CBool(RadioButton131.Checked.ToString) Then
            mo2 = "2"
        End If


        If CBool(RadioButton132.Checked.ToString) Then
            mo3 = "1"
        End If
        If CBool(RadioButton133.Checked.ToString) Then
            mo3 = "2"
        End If


        If CBool(RadioButton152.Checked.ToString) Then
            mo4 = "1"
        End If
        If CBool(RadioButton153.Checked.ToString) Then
            mo4 = "2"
        End If

        If CBool(RadioButton154.Checked.ToString) Then
            mo5 = "1"
        End If
        If CBool(RadioButton155.Checked.ToString) Then
            mo5 = "2"
        End If

        If CBool(RadioButton156.Checked.ToString) Then
            mo6 = "1"
        End If
        If CBool(RadioButton157.Checked.ToString) Then
            mo6 = "2"
        End If


        If CBool(RadioButton158.Checked.ToString) Then
            mo7 = "1"
        End If
        If CBool(RadioButton159.Checked.ToString) Then
            mo7 = "2"
        End If

        If CBool(RadioButton160.Checked.ToString) Then
            mo8 = "1"
        End If
        If CBool(RadioButton161.Checked.ToString) Then
            mo8 = "2"
        End If

        If CBool(RadioButton162.Checked.ToString) Then
            mo9 = "1"
        End If
        If CBool(RadioButton163.Checked.ToString) Then
            mo9 = "2"
        End If
        If CBool(RadioButton164.Checked.ToString) Then
            mo10 = "1"
        End If
        If CBool(RadioButton165.Checked.ToString) Then
            mo10 = "2"
        End If
        If CBool(RadioButton166.Checked.ToString) Then
            mo11 = "1"
        End If
        If CBool(RadioButton167.Checked.ToString) Then
            mo11 = "2"
        End If
        If CBool(RadioButton168.Checked.ToString) Then
            mo12 = "1"
        End If
        If CBool(RadioButton169.Checked.ToString) Then
            mo12 = "2"
        End If
    End Sub

End Class
End Namespace
