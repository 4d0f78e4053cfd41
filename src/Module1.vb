Imports System.Data.OleDb
Imports System.Management
Module Module1

    ''' <summary>
    ''' Single connection shared by every command here; AbrirBanco must open it before
    ''' ExecutarComando, ExecutarCo or CarregarDataSet run.
    ''' </summary>
    Public oDB As New OleDbConnection

    Public oie As String = "FENLALOR - Aulas"
    Public bdado As String = ""
    Public sicrano As String = ""
    Public dequem As Integer = 0
    Public soumdia As String = ""
    Public abertop As String = "N"
    Public fulanu As String = ""
    Public tirou As Double = 0
    Public rapidinho As String = "N"

    ''' <summary>
    ''' VB array bounds are upper indices, so pri holds 61 entries (0 to 60) and tira holds 101.
    ''' </summary>
    Public pri(60) As String
    Public tira(100) As String
    Public acres(100) As String
    Public acres1(100) As String
    Public acres2(100) As String
    Public orgaoyang(14) As String
    Public orgaoyin(14) As String
    Public orgaomais(14) As String
    Public orgaomenos(14) As String
    Public orgaotodos(26) As String
    Public orgaotodosnumero(26) As String
    Public pon(100) As String

    ''' <summary>
    ''' Read once when the module is first used; it is the folder of the executable.
    ''' </summary>
    Public dirr As String = Application.StartupPath.ToString
    Public dirs As String = dirr
    Public dir As String = dirs
    Public hds As String = (dirs)

    Public texxt As String
    Public voltei As String
    Public atualico As String
    Public puta As String
    Public quivu As String

    Public nomeagenda As String
    Public dataagenda As String
    Public oDataRow As System.Data.DataRow
    Public oDataTable As System.Data.DataTable

    Public cabeca1 As String
    Public cabeca2 As String
    Public cabeca3 As String
    Public rodinha As String
    Public desenhu As String
    Public aulia As String
    Public chato1 As String
    Public disminui As String
    Public constitu As String
    Public codigu1 As String
    Public maisaula As String
    Public serialico As String
    Public mostraponto As String
    Public parouno As String
    Public tudu1 As String
    Public contei2 As Double
    Public pontus As String
    Public codcod As String
    Public coisona As String
    Public t1 As String
    Public t2 As String
    Public t3 As String
    Public t8 As String
    Public t10 As String
    Public t7 As String
    Public m3 As String
    Public t9 As String
    Public m1 As String
    Public m2 As String
    Public t4 As String
    Public t5 As String
    Public t6 As String
    Public m4 As String
    Public c1 As String
    Public turmia As String
    Public numbro As String
    Public fafa As String
    Public achei As String
    Public nomeu As String
    Public nomeu1 As String
    Public nomeu2 As String
    Public nomeu3 As String
    Public nomeu4 As String
    Public editando As String
    Public editandotexto As String
    Public file_name1 As String
    Public quitovendo As String
    ' função Para fazer insert, update, delete etc.
    Public Sub ExecutarComando(ByVal sSQL As String)

        Dim oCommand As OleDbCommand = oDB.CreateCommand()

        Try

            With oCommand
                .CommandText = sSQL

                .CommandType = System.Data.CommandType.Text
                .ExecuteNonQuery()
            End With
        Catch oErr As Exception
            ' The error is shown and swallowed, so the caller cannot tell whether the command ran.
            MessageBox.Show(oErr.Message + vbCrLf + _
            "Se o problema continuar entre em contato com o departamento responsável.", _
            "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same as ExecutarComando except for the message box title.
    ''' </summary>
    Public Sub ExecutarCo(ByVal s1SQL As String)

        Dim oCommand As OleDbCommand = oDB.CreateCommand()

        Try

            With oCommand
                .CommandText = s1SQL
                .CommandType = System.Data.CommandType.Text
                .ExecuteNonQuery()
            End With
        Catch oErr As Exception
            MessageBox.Show(oErr.Message + vbCrLf + _
            "Se o problema continuar entre em contato com o departamento responsável.", _
            "Instituto Modelo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Função para efetuar as consultas
    'Passa-se como parametro o comando SQl
    Public Sub CarregarDataSet(ByVal sSQL As String)

        Dim oDataSet As New DataSet()
        Dim oDataAdapter As OleDbDataAdapter
        Dim oCommand As OleDbCommand
        oCommand = New OleDbCommand()

        'Criando objetos
        oDataAdapter = New OleDbDataAdapter()

        Try
            With oDataAdapter

                ' The result table is named Tabela1 instead of the default Table.
                .TableMappings.Add("Table", "Tabela1")
                oCommand = New OleDbCommand(sSQL, oDB)
                oCommand.CommandType = CommandType.Text

                .SelectCommand = oCommand
                'Carrego os dados do Data Adapter em meu Dataset.
                .Fill(oDataSet)

                'Libera recursos utilizados
                .Dispose()

            End With
            'Aceita todos os registros no Dataset.
            oDataSet.AcceptChanges()

            ' oDataTable is only replaced when the query succeeds; after an error it still holds
            ' the previous result, which may not match the last SQL.
            oDataTable = oDataSet.Tables(0)
            oDataSet.Dispose()

        Catch oErr As Exception
            MessageBox.Show(oErr.Message + vbCrLf + _
            "Se o problema continuar entre em contato com o departamento responsável.", _
            "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Public Sub AbrirBanco()
        'Criando objetos
        Dim oDataAdapter As New OleDbDataAdapter()
        Dim oCommand As OleDbCommand
        oCommand = New OleDbCommand()

        ' The database file abcd1.mdb must sit in the program folder; the Jet 4.0 provider is
        ' 32-bit only, so the process has to run as 32-bit.
        oDB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data source=" + dirr + "\abcd1.mdb"
        ' Open is not guarded, so calling AbrirBanco again while the connection is open throws,
        ' and that error reaches the caller.
        oDB.Open()
    End Sub

    ''' <summary>
    ''' The text of a point in config, named after its code, found whatever the case of its name
    ''' (the lists write BP1, the file may be bp1.rtf); "" when the point has none.
    ''' </summary>
    Public Function textoDoPonto(ByVal codigo As String) As String
        For Each arquivo As String In IO.Directory.GetFiles(dir & "\config")
            If String.Compare(IO.Path.GetFileName(arquivo), codigo & ".rtf", True) = 0 Then Return arquivo
        Next
        Return ""
    End Function

End Module
