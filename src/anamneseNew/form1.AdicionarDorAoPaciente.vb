' Copies column values from the dortodas list into a new row of the dorpaciente list when dortodas
' is double-clicked, then passes dorpaciente to Eliminar.
Imports FENLALOR.anamneseNew
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Namespace anamneseNew
Partial Public Class form1
    Inherits KryptonForm

    Private Sub dortodas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Column positions are held as the strings "0" to "8" and passed to
        ' GetSelectedColumnItemsInListView; calling ToString on them yields the same text.
        Dim iNomeCompleto As String = "0"
        Dim iSexo As String = "1"
        Dim iDataNasc As String = "2"
        Dim iTelefone As String = "3"
        Dim iProfissao As String = "4"
        Dim iNomePai As String = "5"
        Dim iNomeMae As String = "6"
        Dim iEscolaridade As String = "7"
        Dim iNaturalidade As String = "8"

        With dorpaciente.Items
            ' Column 0 becomes the new item's text, and columns 1 to 8 follow as subitems in this
            ' order, so dorpaciente's columns must match this sequence.
            With .Add(GetSelectedColumnItemsInListView(dortodas, iNomeCompleto.ToString))
                .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, iSexo.ToString))
                .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, iDataNasc.ToString))
                .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, iTelefone.ToString))
                .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, iProfissao.ToString))
                .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, iNomePai.ToString))
                .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, iNomeMae.ToString))
                .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, iEscolaridade.ToString))
                .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, iNaturalidade.ToString))
                ' Runs only after all eight subitems are added, so Eliminar sees the completed
                ' row.
                Eliminar(dorpaciente)
            End With
        End With
    End Sub

End Class
End Namespace
