''' <summary>
''' Shows one exercise at a time on a form. Each of the first eighteen link labels writes a numbered
''' title into nomi and points the two browser controls exer and exer2 at image files in the lian
''' subfolder of dir. The handlers share no state beyond these three controls, so the latest click
''' alone decides what is shown, and clicks may come in any order. Exercises 9 and 13 fill both
''' views with a pair of animations. Every other exercise loads its animation into exer and a
''' placeholder image into exer2, and LinkLabel19 closes the form.
''' </summary>
Public Class Lian

    Dim iDSelect As String = ""
    Dim ISsaved As Boolean
    Dim Fpath As String
    Dim PNAME As String = " - FENLALOR - "

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The title carries its own two-digit number, and for all eighteen exercises it matches
        ' the number of the link label that raises the handler. Renumbering an exercise therefore
        ' means changing both the handler wiring and this string.
        nomi.Text = "01 - Movimento do Pescoço"
        ' The path is built by plain string concatenation, so dir is used exactly as it is set,
        ' with "\lian\" appended. Nothing here checks that the file exists before navigating.
        exer.Navigate(dir + "\lian\a-pescoco01.gif")
        ' Single-animation exercises still load the placeholder into exer2. Otherwise exer2 would
        ' keep showing the second animation left by an earlier click on exercise 9 or 13.
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        nomi.Text = "02 - Arquear as Mãos"
        exer.Navigate(dir + "\lian\b-espriguicar02.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        nomi.Text = "03 - Estender as Palmas para Cima"
        exer.Navigate(dir + "\lian\c-alcancar_ceu03.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        nomi.Text = "04 - Expandir o Peito"
        exer.Navigate(dir + "\lian\d-circulo04.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        nomi.Text = "05 - Despregar as Asas"
        ' File names are not derived from the title or the number. Each handler hardcodes its own
        ' gif, so adding an exercise needs a new link label, a new handler and a new file under
        ' lian.
        exer.Navigate(dir + "\lian\e-abrir_asas05.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        nomi.Text = "06 - Levantar o Braço de Ferro"
        exer.Navigate(dir + "\lian\f-elevar_umbraco06.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        nomi.Text = "07 - Empurrar o Céu e Inclinar para o Lado"
        exer.Navigate(dir + "\lian\g-balancar_arvore07.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        nomi.Text = "08 - Girar a Cintura e Projetar as Palmas"
        exer.Navigate(dir + "\lian\h-empurra_olharatras08.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        nomi.Text = "09 - Rodar a Cintura com as Mãos nos Rins"
        ' This is the first of the two paired exercises. Here the _esq file goes to exer and the
        ' _dir file goes to exer2.
        exer.Navigate(dir + "\lian\i1-cintura09_esq.gif")
        exer2.Navigate(dir + "\lian\i-cintura09_dir.gif")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        nomi.Text = "10 - Abrir os Braços e Flexionar o Tronco"
        exer.Navigate(dir + "\lian\j-inclinar_tronco10.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        nomi.Text = "11 - Espetar com a Palma para o Lado"
        exer.Navigate(dir + "\lian\l-afastar_extremos11.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        nomi.Text = "12 - Tocar os Pés com as Mãos"
        exer.Navigate(dir + "\lian\m-empurrar_ceu12.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        nomi.Text = "13 - Rodar os Joelhos à Esquerda e à Direita"
        exer.Navigate(dir + "\lian\n1-joelhos13_dir.gif")
        ' Unlike exercise 9, exer gets the _dir file and exer2 gets the _esq file. The side
        ' suffixes therefore land in opposite views for the two paired exercises.
        exer2.Navigate(dir + "\lian\n-joelhos13_esq.gif")
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        nomi.Text = "14 - Flexionar as Pernas e girar o Tronco"
        exer.Navigate(dir + "\lian\o-flexionar_torcer14.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        nomi.Text = "15 - Flexionar e Esticar as Pernas"
        exer.Navigate(dir + "\lian\p-agachar_estender15.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        nomi.Text = "16 - Tocar os Joelhos e Levantar a Palma"
        exer.Navigate(dir + "\lian\q-cruzar_bracos16.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        nomi.Text = "17 - Abraçar o Joelho contra o Peito"
        exer.Navigate(dir + "\lian\r-equilibrio17.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        nomi.Text = "18 - Passos Marciais"
        ' This is the last exercise handler, and it keeps the same three steps as the others:
        ' title, main animation, then the placeholder that clears any leftover second animation.
        exer.Navigate(dir + "\lian\s-estender_pernas18.gif")
        exer2.Navigate(dir + "\lian\branco.jpg")
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        ' Closing needs no cleanup first, because the exercise handlers keep nothing beyond what
        ' the three controls display.
        Me.Close()
    End Sub
End Class
