' Part of the Anam form that copies the selected row of a source list view into a patient list
' view when that row is double-clicked. There are two such paths: pain rows go from dortodas to
' dorpaciente, and symptom rows go from sintoma to sintomaspaciente. Each handler reads the source
' row's columns by position through GetSelectedColumnItemsInListView. It builds one new target
' item from those values and then passes the target list to Eliminar.
Imports System.Data.SqlClient
Imports Qios.DevSuite.Components
Imports System.Security.Cryptography
Imports System


Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Source list for the symptom handler. Declaring it WithEvents lets its events be bound with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents sintoma As System.Windows.Forms.ListView

    Private Sub Label187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label187.Click

    End Sub

    ''' <summary>
    ''' Copies source columns "0" through "8" of dortodas, in order. The first value becomes the new
    ''' item's text and each later value is appended as a subitem, so dorpaciente's columns line up
    ''' with the source positions. Swapping two calls swaps the matching target columns.
    ''' </summary>
    Private Sub dortodas_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Dor As String = "0"
        Dim Paciente As String = "1"
        Dim Corpo As String = "2"
        Dim Tema As String = "3"
        Dim NomeNaEscola As String = "4"
        Dim Item As String = "5"
        Dim Dif As String = "6"
        Dim Diagnostico As String = "7"
        Dim GrauDor As String = "8"

        ' Items.Add with a string both creates the row and sets column 0, so it has to run before
        ' any SubItems.Add call.
        Dim itemdor As System.Windows.Forms.ListViewItem = dorpaciente.Items.Add(Me.GetSelectedColumnItemsInListView(dortodas, Dor.ToString()))
        itemdor.SubItems.Add(Me.GetSelectedColumnItemsInListView(dortodas, Paciente.ToString()))
        itemdor.SubItems.Add(Me.GetSelectedColumnItemsInListView(dortodas, Corpo.ToString()))
        itemdor.SubItems.Add(Me.GetSelectedColumnItemsInListView(dortodas, Tema.ToString()))
        itemdor.SubItems.Add(Me.GetSelectedColumnItemsInListView(dortodas, NomeNaEscola.ToString()))
        itemdor.SubItems.Add(Me.GetSelectedColumnItemsInListView(dortodas, Item.ToString()))
        itemdor.SubItems.Add(Me.GetSelectedColumnItemsInListView(dortodas, Dif.ToString()))
        itemdor.SubItems.Add(Me.GetSelectedColumnItemsInListView(dortodas, Diagnostico.ToString()))
        itemdor.SubItems.Add(Me.GetSelectedColumnItemsInListView(dortodas, GrauDor.ToString()))


        ' Runs only after the new row is complete, so Eliminar sees the target list with the
        ' copied row in it.
        Eliminar(dorpaciente)
    End Sub

    Private Sub dortodas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Defines positions "0" to "17", but only "0" through "9" are read. The new sintomaspaciente
    ''' row therefore gets ten columns: its text plus nine subitems.
    ''' </summary>
    Private Sub sintoma_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Nome As String = "0"
        Dim Tipo As String = "1"
        Dim CodigoDoador As String = "2"
        Dim ClassificaoSanginea As String = "3"
        Dim DadosPessoais As String = "4"
        Dim Frenquencia As String = "5"
        Dim DoadoresAnteriores As String = "6"
        Dim Cidade As String = "7"
        Dim DataNascimento As String = "8"
        Dim Sexo As String = "9"
        Dim Idade As String = "10"
        Dim Grau As String = "11"
        Dim Caracteristicas As String = "12"
        Dim Peso As String = "13"
        Dim EstadoCivil As String = "14"
        Dim Local As String = "15"
        Dim Descricao As String = "16"
        Dim Intensidade As String = "17"

        Dim itemdoador As System.Windows.Forms.ListViewItem = sintomaspaciente.Items.Add(Me.GetSelectedColumnItemsInListView(sintoma, Nome.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, Tipo.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, CodigoDoador.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, ClassificaoSanginea.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, DadosPessoais.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, Frenquencia.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, DoadoresAnteriores.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, Cidade.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, DataNascimento.ToString()))
        itemdoador.SubItems.Add(Me.GetSelectedColumnItemsInListView(sintoma, Sexo.ToString()))

        ' Called on the target list after the row has been added, the same order the pain handler
        ' uses.
        Eliminar(sintomaspaciente)
    End Sub

    Private Sub sintoma_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Bound to the form's Load event through Handles MyBase.Load, and its body is empty.
    ''' </summary>
    Private Sub Anam_Load_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
