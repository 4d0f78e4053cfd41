' Partial Windows Forms form: the constructor builds its controls, and Dispose releases the
' component container before the base form. Its fields are shared state, most of them zeroed
' Doubles or strings set to empty or a single space, plus the hour and minute read once when the
' form is created.
Partial Public Class Anamnese 'Inspector de meridianos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls exist only after InitializeComponent returns, so any setup that touches them must
    ''' come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit dispose (disposing True), and only if
            ' it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim paradiminuir As Integer = 0

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 61 elements, indices 0 to 60.
    ''' </summary>
    Dim acabou(60) As String
    Dim unun As String = "" ' relógio cósmico
    Dim re As String = "Relógio cósmico: "
    Dim dididi As String = ""
    ''' <summary>
    ''' Each of the three arrays has 101 elements, indices 0 to 100.
    ''' </summary>
    Dim bum1(100), bum2(100), bum3(100) As String
    Dim iDSelect As String = ""
    Dim yyang As Double = 0, yyin As Double = 0, cmais As Double = 0, cmenos As Double = 0, ca As Double = 0, _
    idmais As Double = 0, idmenos As Double = 0, ida As Double = 0
    Dim tamais As Double = 0, tamenos As Double = 0, taa As Double = 0, pcmais As Double = 0, pcmenos As Double = 0, _
    pca As Double = 0, emais As Double = 0, emenos As Double = 0, ea As Double = 0
    Dim bpmais As Double = 0, bpmenos As Double = 0, bpa As Double = 0, mamou As String = "QI", oo2 As String = "", mamada As String = "", _
    mamada2 As String = ""
    Dim pmais As Double = 0, pmenos As Double = 0, pa As Double = 0, igmais As Double = 0, igmenos As Double = 0, iga As Double = 0
    Dim rmais As Double = 0, rmenos As Double = 0, ra As Double = 0, bmais As Double = 0, bmenos As Double = 0, ba As Double = 0, _
    fmais As Double = 0, fmenos As Double = 0, fa As Double = 0
    Dim vbmais As Double = 0, vbmenos As Double = 0, vba As Double = 0


    Dim pppma As String = "", pppme As String = "", pcma As String = "", pcme As String = "", cma As String = "", cme As String = "", _
    bpma As String = "", bpme As String = "", fma As String = "", fme As String = "", rma As String = "", rme As String = ""
    Dim igma As String = "", igme As String = "", tama As String = "", tame As String = "", idma As String = "", idme As String = "", _
    ema As String = "", eme As String = "", vbma As String = "", vbme As String = "", bma As String = ""
    Dim bme As String = ""
    Dim idid As String = " "
    Dim vbvb As String = " "
    Dim bb As String = " "
    Dim cc As String = " "
    Dim ff As String = " "
    Dim rr As String = " "
    Dim igig As String = " "
    Dim ee As String = " "
    Dim tata As String = " "
    Dim pp As String = " "
    Dim bpbp As String = " "
    Dim pcpc As String = " "

    Dim pisca As Double = 0
    ''' <summary>
    ''' Field initialisers run when the instance is built, so a form created at 14:05 keeps "14"
    ''' here and is never refreshed.
    ''' </summary>
    Dim HoraAtual As String = Format(Now, "HH")
    ''' <summary>
    ''' Format gives text such as "05", which is implicitly converted to the Double 5.
    ''' </summary>
    Dim MinutoAtual As Double = Format(Now, "mm")
    Dim centr As Double = 0
    Dim linha As Integer = 0

    Dim RelatorioTitulo As String = " "
    Dim RelatorioTitulo2 As String = " "


End Class
