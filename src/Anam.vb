' Declares the state and lifetime of a Windows Forms form whose other half comes from the
' designer. It holds string arrays, zero-initialized Double fields in groups of three, text
' fields, and a clock reading taken once per instance. The constructor builds the designer's
' controls. Dispose frees the designer's component container before tearing down the base form.
Imports System.Runtime.InteropServices
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim paradiminuir As Integer = 0
    ''' <summary>
    ''' In Visual Basic the bound is the highest index, so this array has 61 slots, indexes 0
    ''' through 60.
    ''' </summary>
    Dim acabou(60) As String
    Dim unun As String = ""

    Dim re As String = "Relógio cósmico: "
    Dim dididi As String = ""

    ''' <summary>
    ''' Each of these three arrays has 101 elements, indexed 0 to 100.
    ''' </summary>
    Dim bum1(100) As String
    Dim bum2(100) As String
    Dim bum3(100) As String

    Dim iDSelect As String = ""

    Dim yyang As Double = 0
    Dim yyin As Double = 0

    Dim cmais As Double = 0
    Dim cmenos As Double = 0
    Dim ca As Double = 0

    Dim idmais As Double = 0
    Dim idmenos As Double = 0
    Dim ida As Double = 0

    Dim tamais As Double = 0
    Dim tamenos As Double = 0
    Dim taa As Double = 0

    Dim pcmais As Double = 0
    Dim pcmenos As Double = 0
    Dim pca As Double = 0

    Dim emais As Double = 0
    Dim emenos As Double = 0
    Dim ea As Double = 0

    Dim bpmais As Double = 0
    Dim bpmenos As Double = 0
    Dim bpa As Double = 0

    Dim mamou As String = "QI"
    Dim oo2 As String = ""
    Dim mamada As String = ""
    Dim mamada2 As String = ""

    Dim pmais As Double = 0
    Dim pmenos As Double = 0
    Dim pa As Double = 0

    Dim igmais As Double = 0
    Dim igmenos As Double = 0
    Dim iga As Double = 0


    Dim rmais As Double = 0
    Dim rmenos As Double = 0
    Dim ra As Double = 0

    Dim bmais As Double = 0
    Dim bmenos As Double = 0
    Dim ba As Double = 0

    Dim fmais As Double = 0
    Dim fmenos As Double = 0
    Dim fa As Double = 0

    Dim vbmais As Double = 0
    Dim vbmenos As Double = 0
    Dim vba As Double = 0

    Dim pppma As String = ""
    Dim pppme As String = ""
    Dim pcma As String = ""
    Dim pcme As String = ""
    Dim cma As String = ""
    Dim cme As String = ""
    Dim bpma As String = ""
    Dim bpme As String = ""
    Dim fma As String = ""
    Dim fme As String = ""
    Dim rma As String = ""
    Dim rme As String = ""

    Dim igma As String = ""
    Dim igme As String = ""

    Dim tama As String = ""
    Dim tame As String = ""

    Dim idma As String = ""
    Dim idme As String = ""
    Dim ema As String = ""
    Dim eme As String = ""

    Dim vbma As String = ""
    Dim vbme As String = ""
    Dim bma As String = ""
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
    ''' This is evaluated once, when the form instance is created, and is not refreshed later. "HH"
    ''' gives a two-digit 24-hour hour kept as text, such as "09".
    ''' </summary>
    Dim HoraAtual As String = Format(Date.Now, "HH")
    ''' <summary>
    ''' The minute is formatted as two digits and then converted, so "05" becomes 5.0.
    ''' </summary>
    Dim MinutoAtual As Double = CDbl(Format(Date.Now, "mm"))
    Dim centr As Double = 0
    Dim linha As Integer = 0

    Dim RelatorioTitulo As String = " "
    Dim RelatorioTitulo2 As String = " "

    ''' <summary>
    ''' Field initializers, including the clock readings above, run before this body calls
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True.
            ' The Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes the base Form teardown run even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
