Imports System.Data.OleDb

''' <summary>
''' Finds the lessons of a subject: the subjects (aulas) are listed in viwPrincipal, a click lists
''' that subject's lessons (editar) in aulanumero. The chosen lesson opens in DadosAula (name and
''' date), in the editor (criandoED) or in the viewer (textoRtf). achei holds the subject's arquivo
''' and quivu the lesson's arquivoaula, as DadosAula expects.
''' </summary>
Public Class procuraAula
    ''' <summary>
    ''' Each action works from shared state set by earlier steps. Load reopens the shared connection
    ''' and lists the subjects. Clicking a subject stores its subject, class and key, then lists its
    ''' lessons. The buttons act only on a selected lesson, so a subject must be clicked first.
    ''' After DadosAula closes, the lesson list is reloaded from the database.
    ''' </summary>
    Dim materiaSel As String = ""
    ''' <summary>
    ''' Both stay empty until a subject row is clicked; they fill DadosAula's fields and the
    ''' captions of the editor and viewer.
    ''' </summary>
    Dim turmaSel As String = ""

    Private Sub procuraAula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing first makes AbrirBanco start from a closed connection whatever state an earlier
        ' form left it in.
        oDB.Close()
        AbrirBanco()
        embaixo.Text = ""
        PreencherViwPrincipal()
    End Sub

    Private Sub PreencherViwPrincipal()
        Dim oListItem As ListViewItem

        ' CarregarDataSet fills the shared oDataTable that the loop below reads; ordering by
        ' materia groups each subject's classes together.
        CarregarDataSet(" SELECT * FROM aulas ORDER BY materia ")
        viwPrincipal.Items.Clear()
        For Each oDataRow In oDataTable.Rows
            If (oDataRow IsNot DBNull.Value) Then
                ' Column order matters: viwPrincipal_Click reads turma at subitem 1 and arquivo at
                ' subitem 3.
                oListItem = viwPrincipal.Items.Add(oDataRow.Item("materia").ToString)
                oListItem.SubItems.Add(oDataRow.Item("turma").ToString)
                oListItem.SubItems.Add(oDataRow.Item("numerodeaula").ToString)
                oListItem.SubItems.Add(oDataRow.Item("arquivo").ToString)
            End If
        Next
    End Sub

    Private Sub viwPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viwPrincipal.Click
        ' A click on empty space selects nothing and keeps the previous subject.
        If viwPrincipal.SelectedItems.Count = 0 Then Exit Sub
        materiaSel = viwPrincipal.SelectedItems(0).Text
        turmaSel = viwPrincipal.SelectedItems(0).SubItems(1).Text
        ' achei becomes the key matched against editar.numeromateria in PreencherAulas.
        achei = viwPrincipal.SelectedItems(0).SubItems(3).Text
        PreencherAulas()
    End Sub

    Private Sub PreencherAulas()
        Dim listitem As ListViewItem

        aulanumero.Items.Clear()
        ' Any error while reading is swallowed, leaving the rows already added, and the total
        ' below counts only those.
        Try
            If oDB.State <> System.Data.ConnectionState.Open Then AbrirBanco()
            Dim comando As New OleDbCommand("SELECT * FROM editar WHERE numeromateria = ?", oDB)
            ' OLE DB binds "?" placeholders by position, so the parameter name is not used.
            comando.Parameters.AddWithValue("?", achei)
            Dim dr As OleDbDataReader = comando.ExecuteReader()
            While dr.Read()
                ' Same columns as DadosAula refills: numeroaula, nomeaula, arquivoaula,
                ' numeromateria, data.
                listitem = aulanumero.Items.Add(dr("numeroaula").ToString)
                listitem.SubItems.Add(dr("nomeaula").ToString)
                listitem.SubItems.Add(dr("arquivoaula").ToString)
                listitem.SubItems.Add(dr("numeromateria").ToString)
                listitem.SubItems.Add(dr("data").ToString)
            End While
        Catch ex As Exception

        End Try

        For Each LItem As ListViewItem In aulanumero.Items
            ' Even indexes are coloured light blue and odd ones white, so rows 0, 2, 4 are blue.
            If LItem.Index Mod 2 <> 0 Then
                LItem.BackColor = Color.White
            Else
                LItem.BackColor = Color.LightSkyBlue
            End If
        Next
        embaixo.Text = "TOTAL DE AULAS NA MATÉRIA: " & aulanumero.Items.Count
    End Sub

    ''' <summary>
    ''' Double-clicking a lesson does the same as this button.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, aulanumero.DoubleClick
        If aulanumero.SelectedItems.Count = 0 Then Exit Sub

        Dim aula As ListViewItem = aulanumero.SelectedItems(0)
        Dim dados As New DadosAula
        ' quivu must be set before ShowDialog, since DadosAula works on that lesson file.
        quivu = aula.SubItems(2).Text
        dados.TextBox1.Text = materiaSel
        dados.TextBox2.Text = turmaSel
        dados.TextBox4.Text = aula.Text
        dados.TextBox3.Text = aula.SubItems(1).Text
        Try
            ' If the date is empty or unparseable, CDate throws and the picker keeps its default
            ' value.
            dados.criadaA.Value = CDate(aula.SubItems(4).Text)
        Catch ex As Exception

        End Try
        dados.ShowDialog()

        PreencherAulas()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If aulanumero.SelectedItems.Count = 0 Then Exit Sub

        Dim aula As ListViewItem = aulanumero.SelectedItems(0)
        ' For a lesson file "a.rtf", the path is dir & "\estudo\a.rtf". If the file is missing,
        ' nothing opens and no message is shown.
        Dim local As String = dir + "\estudo\" + aula.SubItems(2).Text
        If System.IO.File.Exists(local) Then
            Dim abrir As New criandoED()
            ' The path and caption reach criandoED through the shared editando and quitovendo, set
            ' before the dialog opens.
            editando = local
            quitovendo = "Aula: " & materiaSel & " - " & aula.SubItems(1).Text & " " & aula.Text
            abrir.Ed.LoadFile(local, RichTextBoxStreamType.RichText)
            abrir.ShowDialog()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If aulanumero.SelectedItems.Count = 0 Then Exit Sub

        Dim aula As ListViewItem = aulanumero.SelectedItems(0)
        Dim local As String = dir + "\estudo\" + aula.SubItems(2).Text
        If System.IO.File.Exists(local) Then
            Dim abrir As New textoRtf()
            abrir.textor.LoadFile(local, RichTextBoxStreamType.RichText)
            abrir.faixa.Text = "Aula: " & materiaSel & " - " & aula.SubItems(1).Text & " " & aula.Text
            abrir.opcoes1.Enabled = False
            abrir.ShowDialog()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The shared connection is closed on exit; the next Load reopens it.
        oDB.Close()
        Me.Close()
    End Sub
End Class
