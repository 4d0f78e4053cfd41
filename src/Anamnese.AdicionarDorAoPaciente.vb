' Copies the selected entry of dortodas into dorpaciente as one new nine-cell row, reading each
' column through GetSelectedColumnItemsInListView, then passes dorpaciente to Eliminar.
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Imports System.Data.SqlClient

Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    Private Sub dortodas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim idpaciente As String
        Dim nome As String
        Dim [dim] As String
        Dim tipo As String
        Dim data As String
        Dim hora As String
        Dim porque As String
        Dim local As String
        Dim outros As String

        ' Column indexes 0 to 8 are held as strings and read in this order, so the new row keeps
        ' dortodas' column order.
        idpaciente = "0"
        nome = "1"
        [dim] = "2"
        tipo = "3"
        data = "4"
        hora = "5"
        porque = "6"
        local = "7"
        outros = "8"

        ' Column 0 becomes the item's text and columns 1 to 8 its subitems.
        With dorpaciente.Items.Add(GetSelectedColumnItemsInListView(dortodas, idpaciente.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, nome.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, [dim].ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, tipo.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, data.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, hora.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, porque.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, local.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(dortodas, outros.ToString))
        End With
        ' Eliminar runs after the row is added, so dorpaciente already includes it.
        Call Eliminar(dorpaciente)
    End Sub
End Class
