' Replaces the constitutional-type points in the pontostratado list. The first handler copies the
' list's three columns into the bum arrays and drops rows tagged with any of the four
' constitutional types. It then reads the patient's biotipo from the ficha table and opens an
' AConstitucional dialog preset for that type. Once the dialog closes, the acres arrays, shared
' beyond this handler, are merged with the kept rows and written back to the list. The second
' handler copies checked rows of tratamento, then ends with the same Eliminar and NUMBRO calls.
Imports Qios.DevSuite.Components
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports FENLALOR.AbrirOffice
Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        constitu = ""
        tudu1 = tud.Text
        Dim i As Integer
        ' All 100 slots are blanked first so values from an earlier run cannot leak into the merge
        ' below.
        For i = 0 To 99
            bum1(i) = ""
            bum2(i) = ""
            bum3(i) = ""
        Next
        ' Columns 0, 1 and 2 of each row go to bum1, bum2 and bum3 at the same index, keeping rows
        ' aligned across the three arrays.
        For i = 0 To pontostratado.Items.Count - 1
            bum1(i) = pontostratado.Items(i).SubItems(0).Text
            bum2(i) = pontostratado.Items(i).SubItems(1).Text
            bum3(i) = pontostratado.Items(i).SubItems(2).Text
        Next
        pontostratado.Items.Clear()
        ' Matching is on the exact third-column text, so a row is dropped only if its label is
        ' spelled exactly as one of these four.
        For i = 0 To 99
            If (bum3(i) = "Constitucional - Tipo I") Then
                bum1(i) = ""
                bum2(i) = ""
                bum3(i) = ""
            End If
            If (bum3(i) = "Constitucional - Tipo II") Then
                bum1(i) = ""
                bum2(i) = ""
                bum3(i) = ""
            End If
            If (bum3(i) = "Constitucional - Tipo III") Then
                bum1(i) = ""
                bum2(i) = ""
                bum3(i) = ""
            End If
            If (bum3(i) = "Constitucional - Tipo IV") Then
                bum1(i) = ""
                bum2(i) = ""
                bum3(i) = ""
            End If
        Next
        Dim abc As String = ""
        Dim ddd As New AConstitucional
        Dim horu As Integer
        ' Clearing acres before the dialog opens means any slot found non-empty afterwards was set
        ' while the dialog was showing.
        For horu = 0 To 99
            acres(horu) = ""
            acres1(horu) = ""
            acres2(horu) = ""
        Next


        oDB.Close()
        AbrirBanco()
        Try

            ' OleDb binds the ? markers by position, so the nome and busca parameters must be
            ' added in this order.
            Dim ocmd As New OleDbCommand("select * from ficha WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
            ocmd.Parameters.AddWithValue("@nome", coisona)
            ocmd.Parameters.AddWithValue("@busca", tud.Text)
            Dim leitor As OleDbDataReader

            leitor = ocmd.ExecuteReader

            ' If no row matches, reading biotipo throws, and the empty Catch leaves abc as "". No
            ' block below then runs, so the dialog opens with blank labels and no radio button
            ' checked.
            leitor.Read()

            abc = leitor("biotipo")

        Catch exc As Exception
        End Try

        ddd.Label6.Text = ""
        ddd.Label7.Text = ""
        ddd.Label8.Text = ""

        If abc = "I" Then


            ddd.RadioButton1.Checked = True
            ddd.PictureBox1.Image = My.Resources.contitucionalTIPO1
            ddd.PictureBox2.Image = My.Resources.quatroelementostipo1
            ddd.Label6.Text = "Tipo I - Neo sanguíneo - Ponto de choque: Tonificar F8"
            ddd.Label7.Text = "Hiperfunção : Pulmão - Intestino grosso"
            ddd.Label8.Text = "Hipofunção: Fígado - Vesícula biliar"
            ddd.quatroe.Visible = True
            ddd.cincoe.Visible = True
        End If

        If abc = "II" Then


            ddd.RadioButton2.Checked = True
            ddd.PictureBox1.Image = My.Resources.contitucionalTIPO2
            ddd.PictureBox2.Image = My.Resources.quatroelementostipo2
            ddd.Label6.Text = "Tipo II - Neo colérico - Ponto de choque: Tonificar R7"
            ddd.Label7.Text = "Hiperfunção : Coração - Intestino delgado"
            ddd.Label8.Text = "Hipofunção: Rim - Bexiga"
            ddd.quatroe.Visible = True
            ddd.cincoe.Visible = True
        End If

        If abc = "III" Then


            ddd.RadioButton3.Checked = True
            ddd.PictureBox1.Image = My.Resources.contitucionalTIPO3
            ddd.PictureBox2.Image = My.Resources.quatroelementostipo3
            ddd.Label6.Text = "Tipo III - Neo melancólico - Ponto de choque: Sedar F2"
            ddd.Label7.Text = "Hiperfunção : Fígado - Vesícula biliar"
            ddd.Label8.Text = "Hipofunção: Pulmão - Intestino grosso"
            ddd.quatroe.Visible = True
            ddd.cincoe.Visible = True
        End If

        If abc = "IV" Then


            ddd.RadioButton4.Checked = True
            ddd.PictureBox1.Image = My.Resources.contitucionalTIPO4
            ddd.PictureBox2.Image = My.Resources.quatroelementostipo4
            ddd.Label6.Text = "Tipo IV - Neo fleugmático - Ponto de choque: Sedar R1"
            ddd.Label7.Text = "Hiperfunção : Rim - Bexiga"
            ddd.Label8.Text = "Hipofunção: Coração - Intestino delgado"
            ddd.quatroe.Visible = True
            ddd.cincoe.Visible = True

        End If


        ' ShowDialog blocks, so the merge below sees acres only after the dialog has closed.
        ddd.ShowDialog()
        Dim n As Double = 0

        ' Empty slots are filled in order from bum. For example, if acres(0) and acres(1) are set
        ' and bum holds a, "", c, then slot 2 gets a, slot 3 gets "" and slot 4 gets c.
        For i = 0 To 99
            If (acres(i) = "") Then
                acres(i) = bum1(n)
                acres1(i) = bum2(n)
                acres2(i) = bum3(n)
                n = n + 1
            End If
        Next
        Dim unico As Integer
        ' Only non-empty slots become rows, so dropped constitutional rows and unused slots leave
        ' the list.
        For unico = 0 To 99
            If (acres(unico) <> "") Then
                Dim itu As ListViewItem = pontostratado.Items.Add(acres(unico))

                itu.SubItems.Add(acres1(unico))
                itu.SubItems.Add(acres2(unico))
            End If
        Next
        oDB.Close()
        Eliminar(pontostratado)
        NUMBRO()
        ' CODIGO TRATAMENTO DA CONSTITUCIONAL

    End Sub

    Private Sub RibbonButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton1.Click

        ' The list is rebuilt through the same Eliminar and NUMBRO calls that end the
        ' constitutional handler.
        CopyCheckedListViewRows(Me.tratamento, vbTab)
        Eliminar(pontostratado)
        NUMBRO()
    End Sub

End Class
End Namespace
