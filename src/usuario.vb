Imports System.Data.OleDb
Imports System.Net
Imports System.IO
Imports System.IO.Path
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Management
Imports System.Text
Imports Microsoft.Win32
Imports System.Security.Principal

Public Class usuario
    Public senha 'declarei para não apresentar vermelho
    Public senhaatul 'declarei para não apresentar vermelho
    Public podesim 'declarei para não apresentar vermelho
    Public pompi 'declarei para não apresentar vermelho
    Private peixe As String
    ''' <summary>
    ''' Path of the senha.sen file inside the folder held in dirr, with surrounding spaces trimmed
    ''' from dirr.
    ''' </summary>
    Dim FILE_NAME As String = Trim(dirr) & "\senha.sen"
    Private TextLine As String
    Private arquivo As System.IO.StreamReader
    Private banana As String
    Private colheita As String
    Private bebi As String
    Private lesma As String
    Private pppp As String
    Private coelho As String
    Private eagora As String
    Private bichinhu As String
    Private bibi As Double
    Private v1 As Double
    Private v2 As Double
    Private v3 As Double
    ''' <summary>
    ''' The drive is named by the first two characters of dirr, so a value such as "C:\App" gives
    ''' drive "C:".
    ''' </summary>
    Private drvInfo As System.IO.DriveInfo = New System.IO.DriveInfo(Trim(dirr(0) & dirr(1)))
    Private v4 As Double
    Private pompom As String
    Private folha As Double
    Private semputa As String
    ''' <summary>
    ''' Creation time of that drive's root folder, turned into a string in the current culture's
    ''' date format when the form is built; Load reads digits from fixed positions of this string.
    ''' </summary>
    Private criacao As String = drvInfo.RootDirectory.CreationTime
    Private bibi2 As String = ""
    Private bibi4 As String = ""
    Private bibi3 As Double = 0
    Private duhd As String
    Private _fabricante As String
    Private _nome As String
    Private _MaxClock As String
    Private _IdProcessador As String
    Private _IdDevice As String
    Private _eu As String
    Private _oi As String
    Private _ai As String
    Private _ui As String
    Private ManagementObjectSearcher As System.Management.ManagementObjectSearcher
    Private ManagementObject As System.Management.ManagementObject
    Private CPUID As String
    Private SOSerialNumber As String

    Public ReadOnly Property idProcessador() As Object
        Get
            Return _IdProcessador
        End Get
    End Property

    Public ReadOnly Property iddevice() As Object
        Get
            Return _IdDevice
        End Get
    End Property

    Public ReadOnly Property MaxClock() As Object
        Get
            Return _MaxClock
        End Get
    End Property

    Public ReadOnly Property Fabricante() As Object
        Get
            Return _fabricante
        End Get
    End Property

    Public ReadOnly Property Nome() As Object
        Get
            Return _nome
        End Get
    End Property

    ''' <summary>
    ''' On Enter, swallows the key and sends TAB so focus moves to the next control. On Escape,
    ''' closes the form and then ends the whole application.
    ''' </summary>
    Private Sub usuario_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = System.Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If

        If e.KeyChar = System.Convert.ToChar(Keys.Escape) Then
            Me.Close()
            End
        End If

    End Sub

    Private Sub usuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any failing step (WMI query, DNS lookup, database read, string indexing) is skipped
        ' silently, so later steps run with whatever values the fields already hold.
        On Error Resume Next

        ' Each loop keeps only the last returned instance, so on a machine with several processors
        ' CPUID holds the last one's id.
        ManagementObjectSearcher = New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        For Each ManagementObject In ManagementObjectSearcher.Get()
            CPUID = ManagementObject("Processorid")
        Next

        ManagementObjectSearcher = New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        For Each ManagementObject In ManagementObjectSearcher.Get()
            SOSerialNumber = ManagementObject("SerialNumber")
        Next
        Dim bibiLocal As Double = 0

        Dim dir11 = dirr(0) & dirr(1) & dirr(2)


        bibiLocal = 0
        Dim hostEntry As IPHostEntry = Dns.GetHostEntry(Dns.GetHostName())
        Dim ip As IPAddress() = hostEntry.AddressList
        ' The connection is closed and reopened before use. The first row of the senha table is
        ' shown in TextBox3, so a code saved there earlier only needs Enter to be accepted. An
        ' empty table makes dr("sen") fail and the step is skipped.
        oDB.Close()
        AbrirBanco()

        Dim comando As OleDbCommand
        comando = New OleDbCommand("select * from senha", oDB)
        Dim dr As OleDbDataReader = comando.ExecuteReader()
        dr.Read()
        TextBox3.Text = dr("sen")

        bibi2 = Environment.MachineName

        ' Sums the character codes of the machine name into bibi, e.g. "AB" gives 65 + 66 = 131.
        ' bibi is a field, so the sum builds on whatever it already holds.
        For posicao As Double = 1 To Len(bibi2)
            bibi3 = (Asc(Mid$(bibi2, posicao, 1)))
            bibi += bibi3
        Next posicao

        Dim y As Integer = 1
        Dim psII2 As Double = Len(criacao)
        Dim qqq_disco As String = ""
        ' Picks characters 0, 1, 3, 4, 11, 12, 14 and 15 of the creation-time string; in a
        ' dd/MM/yyyy HH:mm:ss layout these are the day, month, hour and minute digits. Val reads
        ' digits only up to the first non-digit.
        qqq_disco = criacao.Chars(0) & criacao.Chars(1) & criacao.Chars(3) & criacao.Chars(4) & criacao.Chars(11) & criacao.Chars(12) & criacao.Chars(14) & criacao.Chars(15)
        'dbNumeric: de -2^31 (-2.147.483.648) a 2^31-1 (2.147.483.647)
        Dim nome_disco As Double = Val(qqq_disco)

        ' A second number from the same positions in another order, with character 1 used twice.
        Dim nome_disco2 As Double = Val(criacao.Chars(1) & criacao.Chars(3) & criacao.Chars(1) & criacao.Chars(4) & criacao.Chars(11) & criacao.Chars(12) & criacao.Chars(15) & criacao.Chars(14))

        Dim DD_temp As Double = 0
        Dim VETOR_temp As Integer = 0
        ' DD_temp ends as the sum of the character codes of the creation-time string, with any
        ' code above 255 reduced by 256.
        For x As Double = 1 To Len(criacao)
            VETOR_temp = Asc(Mid(criacao, x, 1))
            If VETOR_temp > 255 Then VETOR_temp = VETOR_temp - 256
            If y < Len(psII2) Then
                y = y + 1
            Else
                y = 1
            End If
            DD_temp = DD_temp + VETOR_temp
        Next x

        Dim i1 As Integer = 1
        Dim psII3 As Double = Len(_nome)
        Dim DD_temp2 As Double = 0
        Dim VETOR_temp2 As Integer = 0
        For x As Double = 1 To Len(_nome)
            VETOR_temp2 = Asc(Mid(_nome, x, 1))
            If VETOR_temp2 > 255 Then VETOR_temp2 = VETOR_temp2 - 256
            If i1 < Len(psII3) Then
                i1 = i1 + 1
            Else
                i1 = 1
            End If
            DD_temp2 = DD_temp2 + VETOR_temp2
        Next x

        ' The body runs once per local IP address and gives the same result each time, so only the
        ' last pass matters. With no addresses the strings below stay unset.
        For intX As Integer = 0 To ip.GetUpperBound(0)

            eagora = WindowsIdentity.GetCurrent().AuthenticationType

            ' Worked example for a machine name "AB" (bibi = 131): peixe = Int(9039) / 3 = 3013
            ' and bichinhu = Int(8253 / 5.64) = 1463.
            lesma = Int((((Len(Environment.MachineName)) * 1361) + nome_disco) / 5.16)
            peixe = Int(bibi * 69) / 3
            banana = Int((DD_temp * 38) / 1.43 + nome_disco2)
            colheita = Int((((Len(WindowsIdentity.GetCurrent().Name)) * 550) + nome_disco) / 3.56)
            bichinhu = Int(bibi * 63 / 5.64)
            ' The four parts go into shared variables so that the registration form can show them
            ' when the code typed in is wrong.
            nomeu = bichinhu & " - " & peixe & " - " & banana & " - " & colheita

            nomeu1 = bichinhu
            nomeu2 = peixe
            nomeu3 = banana
            nomeu4 = colheita
            coelho = CDbl(lesma)

            folha = Int(lesma * 3 / 5)

        Next intX

        ' Each part is scaled by 100 and some are divided, e.g. bichinhu 1463 gives v1 = 146300 /
        ' 4 = 36575 and peixe 3013 gives v2 = 301300. pompom is then half of their sum, cut to a
        ' whole number.
        v1 = Int(bichinhu * 100) / 4
        v2 = Int(peixe * 100)
        v3 = Int(banana * 100) / 3
        v4 = Int(colheita * 100)
        pompom = Int((v1 + v2 + v3 + v4) / 2) 'esta ok


        ' pompom is a String, but VB adds it numerically to 321 and stores the result back as
        ' text. The expected code therefore depends on the machine name, the drive creation time
        ' and the user name length.
        pompom = pompom + 321
        If pompom = 0 Or Len(pompom) < 1 Then
            pompom = 2422 'esta ok
        End If
        Dim userName As String = System.Environment.UserName
        Dim domainName As String = System.Environment.UserDomainName
        Dim computerName As String = System.Environment.MachineName
    End Sub

    Private Function GetProcessorId() As String

        Dim sProcessorID As String = String.Empty
        Dim strQuery As New SelectQuery("Win32_processor")
        Dim searchProcessor As New System.Management.ManagementObjectSearcher(strQuery)
        Dim info As System.Management.ManagementObject
        For Each info In searchProcessor.Get()
            sProcessorID = info("processorId").ToString()
        Next
        Return sProcessorID

    End Function


    ''' <summary>
    ''' Allows only digits, backspace, '.' and ','. Escape closes just this form, and Enter checks
    ''' the typed code.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (Not Char.IsNumber(e.KeyChar)) And (e.KeyChar <> vbBack) And (e.KeyChar <> ".") And (e.KeyChar <> ",") Then
            e.Handled = True
        End If
        If e.KeyChar = System.Convert.ToChar(Keys.Escape) Then
            Me.Close()
        End If
        If e.KeyChar = System.Convert.ToChar(Keys.Enter) Then
            e.Handled = True

            ' The minute is not zero-padded, so at minute 5 the text compared is "12344321"
            ' followed by "5". A match opens the calculo dialog instead of checking pompom.
            Dim duh_ano As String = DateTime.Now.Minute
            If TextBox3.Text = "12344321" & duh_ano Then
                calculo.ShowDialog()
            Else
                'CALCULO...

                If pompom = 0 Or Len(pompom) < 1 Then
                    pompom = 2422 'esta ok
                End If

                ' String comparison with the code computed in Load. On a match the code is written
                ' into every senha row whose ta is not 987654, so the next start fills it in, and
                ' then MENU is shown modally before this form closes.
                If TextBox3.Text = pompom Then

                    oDB.Close()
                    AbrirBanco()
                    Dim resp As String = "N"


                    ' The result of this read is not used; errors here are caught so the update
                    ' below still runs.
                    Try
                        Dim comando As OleDbCommand
                        comando = New OleDbCommand("select * from senha", oDB)

                        Dim dr As OleDbDataReader
                        dr = comando.ExecuteReader()

                        dr.Read()

                    Catch ex As Exception

                    End Try

                    Dim textoSql As String = ""
                    textoSql = textoSql & " UPDATE senha "
                    textoSql = textoSql & " SET sen = '" & pompom & "' "
                    textoSql = textoSql & " WHERE ta <> 987654"

                    ExecutarComando(textoSql)
                    If resp = "S" Then
                        resp = "N"
                        oDB.Close()
                        AbrirBanco()
                    End If
                    Me.Hide()

                    Dim principal As New MENU
                    principal.ShowDialog()
                    Me.Close()
                End If
                ' Reached after MENU closes as well, but TextBox3 still holds the matching code
                ' then, so this branch runs only when the code was wrong.
                If TextBox3.Text <> pompom Then
                    Me.Hide()
                    Dim Registro01 As New Registro
                    oDB.Close()
                    AbrirBanco()
                    ' Copies the first USUARIO row into the registration form. A missing row or a
                    ' null field raises an error that the Catch swallows, so the fields after that
                    ' point stay blank.
                    Try
                        Dim comando As OleDbCommand
                        comando = New OleDbCommand("select * from USUARIO ", oDB)

                        Dim dr As OleDbDataReader
                        dr = comando.ExecuteReader()

                        dr.Read()

                        Registro01.TextBox1.Text = dr("NOME")
                        Registro01.DateTimePicker1.Text = dr("NASCIMENTO")
                        Registro01.TextBox2.Text = dr("ESTADOCIVIL")
                        Registro01.ComboBox1.Text = dr("SEXO")
                        Registro01.Textbox4.Text = dr("CPF")
                        Registro01.TextBox5.Text = dr("EMAIL")
                        Registro01.TextBox6.Text = dr("ENDERECO")
                        Registro01.TextBox7.Text = dr("NUMERO")
                        Registro01.TextBox8.Text = dr("BAIRRO")
                        Registro01.TextBox9.Text = dr("COMPLEMENTO")
                        Registro01.TextBox10.Text = dr("CIDADE")
                        Registro01.TextBox11.Text = dr("ESTADO")
                        Registro01.TextBox12.Text = dr("CEP")
                        Registro01.TextBox13.Text = dr("PROFISSAO")
                        Registro01.TextBox14.Text = dr("TELEFONE")
                    Catch ex As Exception

                    End Try


                    ' The four parts computed in Load are shown so the user can pass them on for a
                    ' matching code.
                    Registro01.TextBox31.Text = nomeu1
                    Registro01.TextBox32.Text = nomeu2
                    Registro01.TextBox33.Text = nomeu3
                    Registro01.TextBox34.Text = nomeu4
                    Registro01.ShowDialog()
                    Me.Close()
                End If


            End If
        End If
    End Sub
    Public Sub NeEw()
    End Sub
    Public Class clsComputerInfo
        ''' <summary>
        ''' Returns the processor id of the last processor the query yields, or an empty string when
        ''' none is returned.
        ''' </summary>
        Friend Function GetProcessorId() As String
            Dim sProcessorID As String = String.Empty
            Dim strQuery As New SelectQuery("Win32_processor")
            Dim searchProcessor As New ManagementObjectSearcher(strQuery)
            Dim info As ManagementObject
            For Each info In searchProcessor.Get()
                sProcessorID = info("processorId").ToString()
            Next
            Return sProcessorID
        End Function
        Friend Function GetMACAddress() As String
            ' Create  the ManagementClass
            Dim moClass As New ManagementClass("Win32_NetworkAdapterConfiguration")
            ' Create the ManagementObject-Collection from the ManagementClass
            Dim moCollection As ManagementObjectCollection = moClass.GetInstances()
            Dim strMACAddress As String = String.Empty
            ' Now we will enumarate the ManagementOject
            Dim moObject As ManagementObject
            ' Keeps the MAC address of the first adapter with IP enabled and skips the rest.
            ' Colons are stripped, so "00:11:22:33:44:55" becomes "001122334455".
            For Each moObject In moCollection
                If strMACAddress.Equals(String.Empty) Then
                    If CBool(moObject("IPEnabled")) Then
                        strMACAddress = moObject("MacAddress").ToString()
                    End If
                    moObject.Dispose()
                End If
                strMACAddress = strMACAddress.Replace(":", String.Empty)
            Next
            Return strMACAddress
        End Function
        ''' <summary>
        ''' Reads the serial of the given drive letter, "C" when none is passed; the letter becomes
        ''' a WMI key such as deviceid="C:".
        ''' </summary>
        Friend Function GetVolumeSerial(Optional ByVal strDriveLetter As String = "C") As String
            ' Create a Management Objects.
            Dim disk As New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", strDriveLetter))
            disk.[Get]()
            ' Retrieve the volume serial number from VolumeSerialNumber member of ManagementObject.
            Return disk("VolumeSerialNumber").ToString()
        End Function
        ''' <summary>
        ''' Like the processor lookup, the serial of the last base board returned wins, with an
        ''' empty string when none is returned.
        ''' </summary>
        Friend Function GetMotherBoardID() As String
            Dim sMotherBoardID As String = String.Empty
            Dim sQuery As New SelectQuery("Win32_BaseBoard")
            Dim search As New ManagementObjectSearcher(sQuery)
            Dim info As ManagementObject
            For Each info In search.Get()
                sMotherBoardID = info("SerialNumber").ToString()
            Next
            Return sMotherBoardID
        End Function
    End Class
End Class
