' Declares form1's designer controls and a large set of form-level working fields, and draws the
' page header when PrintDocument1 prints. The PrintPage handler runs once per printed page. On
' each run it builds its fonts and blanks m1, m3 and m4 when they hold only placeholder text. It
' then draws the logo file named by desenhu if that file exists, writes cabeca1 to cabeca3 beside
' it, and disposes its fonts and pen. Begin_Print sets the page counter PaginaAtual to 1.
Imports CloudToolkitN6
Imports mRibbon
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Drawing.Printing
Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Declaring these controls WithEvents is what allows Handles clauses in the class to bind to
    ''' their events; the instances themselves are created by InitializeComponent.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents CloudStartMenuButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents CloudStartMenuButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Public WithEvents CloudStartMenuButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents CloudStartMenuButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog2 As System.Windows.Forms.PrintDialog
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents RibbonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label

    Dim paradiminuir As Integer = 0
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 61 strings, indexed 0 to 60.
    ''' </summary>
    Dim acabou(60) As String

    Dim unun As String = ""
    Dim re As String = "Relógio cósmico: "
    Dim dididi As String = ""
    ''' <summary>
    ''' Each of the three arrays holds 101 strings, indexed 0 to 100, and every element starts as
    ''' Nothing.
    ''' </summary>
    Dim bum1(100), bum2(100), bum3(100) As String

    Dim iDSelect As String = ""
    ''' <summary>
    ''' The Double fields below come in triples named with the suffixes mais, menos and a, and every
    ''' one of them starts at zero.
    ''' </summary>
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
    ''' <summary>
    ''' These string fields come in pairs with the suffixes ma and me, and each pair starts empty.
    ''' </summary>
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
    ''' <summary>
    ''' These fields start as a single space rather than an empty string, so Len on them returns 1
    ''' until they are reassigned.
    ''' </summary>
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
    ''' Both values are captured once, when the form is constructed, and are not refreshed
    ''' afterwards. The minute string is converted implicitly to a Double, so "07" becomes 7.
    ''' </summary>
    Dim HoraAtual As String = Format(DateTime.Now, "HH")
    Dim MinutoAtual As Double = Format(DateTime.Now, "mm")
    Dim centr As Double = 0
    Dim linha As Integer = 0
    Dim tamanhoString As SizeF
    Dim x As Integer
    Dim ribb As Double = 2014.3
    Dim RelatorioTitulo As String = " "
    Dim RelatorioTitulo2 As String = " "
    ''' <summary>
    ''' This field is Nothing until Begin_Print assigns it a value.
    ''' </summary>
    Dim PaginaAtual As String

    ''' <summary>
    ''' InitializeComponent must run before any of the controls declared above are touched, because
    ''' it is what creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The integer 1 is converted implicitly and stored as the string "1".
    ''' </summary>
    Private Sub Begin_Print(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        PaginaAtual = 1
    End Sub

    ''' <summary>
    ''' All drawing in this handler goes through e.Graphics, in coordinates relative to the page.
    ''' Each font and the pen are created anew on every page and disposed at the end of the same
    ''' call.
    ''' </summary>
    Private Sub TESTEI(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim objFont As Font
        Dim objFontU As Font
        Dim objFont2 As Font,
        objFontR2 As Font, objFontT2 As Font, objFontA4 As Font, objFontAA As Font, objFontD As Font
        Dim iFloorPage As Integer
        Dim m_fltOffsetX As Single
        Dim m_fltOffsetY As Single
        Dim SizeX As String
        Dim y As Single
        Dim m_fltLeachtMargin As Single
        Dim m_fltTopMargin As Single
        Dim m_fltRightMargin As Single
        Dim m_fltBottomMargin As Single
        Dim p_stringFormat As StringFormat
        Dim m_myPen As Pen
        Dim m_intYLineCount As Single
        Dim linha As Integer

        Dim stringForm As New StringFormat
        stringForm.Trimming = StringTrimming.Word
        Dim caracteresString As String = RichTextBox1.Text

        m_fltTopMargin = 0
        m_fltOffsetY = 0
        iFloorPage = 0
        m_fltLeachtMargin = e.MarginBounds.Left
        ' y starts 100 units below the top margin; for example, a top margin of 100 gives y = 200.
        y = e.MarginBounds.Top + 100

        m_fltRightMargin = e.MarginBounds.Right
        m_fltBottomMargin = e.MarginBounds.Bottom
        SizeX = e.MarginBounds.Location.X.ToString

        m_fltOffsetX = e.MarginBounds.X
        p_stringFormat = New StringFormat
        p_stringFormat.Alignment = StringAlignment.Center
        m_myPen = New Pen(Color.Black, 1)
        m_intYLineCount = 0
        linha = 0
        ' x takes the page width minus the stored text width; for example, a page 850 wide with a
        ' stored width of 200 gives x = 650. The field x is overwritten on every page.
        x = CInt(e.PageBounds.Width - tamanhoString.Width)

        objFont = New Font("Arial", 9, FontStyle.Bold)
        objFontU = New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        objFontT2 = New Font("Arial", 10, FontStyle.Bold Or FontStyle.Strikeout)
        objFont2 = New Font("Arial", 15, FontStyle.Bold)
        objFontR2 = New Font("Arial", 15, FontStyle.Underline)
        objFontA4 = New Font("Arial", 12, FontStyle.Bold)
        objFontD = New Font("Arial", 8)
        objFontAA = New Font("Arial", 9)

        ' When m4 contains exactly this separator-only pattern with no other characters, it is
        ' cleared so that nothing is printed for it.
        If m4 = "   ,   ,   -" Then
            m4 = ""
        End If

        ' Trimming first means whitespace does not count toward the length. " a " trims to "a"
        ' (length 1) and is cleared, while "ab" is kept. A Nothing value trims to "" and is also
        ' cleared.
        If Len(Trim(m3)) < 2 Then
            m3 = ""
        End If

        ' Same rule as m4: when m1 holds only this exact separator pattern, it is emptied.
        If m1 = "(  )     -" Then
            m1 = ""
        End If

        iFloorPage = 0
        ' Both conditions are evaluated, because And does not short-circuit.
        If (System.IO.File.Exists(desenhu)) And (desenhu <> "") Then
            ' The Using block disposes the image after it is drawn, which releases the file that
            ' Image.FromFile keeps open. The image is drawn at its natural size, 20 units from the
            ' top of the page.
            Using logo As Image = Image.FromFile(desenhu.ToString)
                e.Graphics.DrawImage(logo, m_fltLeachtMargin, 20)
            End Using
        End If


        ' The three header lines sit 110 units right of the left margin, at y = 50, 70 and 90, so
        ' each line is 20 units below the previous one.
        e.Graphics.DrawString(cabeca1, objFont, Brushes.Black, m_fltLeachtMargin + 110, 50, New StringFormat)
        e.Graphics.DrawString(cabeca2, objFont, Brushes.Black, m_fltLeachtMargin + 110, 50 + 20, New StringFormat)
        e.Graphics.DrawString(cabeca3, objFont, Brushes.Black, m_fltLeachtMargin + 110, 50 + 40, New StringFormat)

        ' These objects are disposed on every page because a new set is created on every call.
        objFont.Dispose()
        objFontU.Dispose()
        objFontT2.Dispose()
        objFont2.Dispose()
        objFontR2.Dispose()
        objFontA4.Dispose()
        objFontD.Dispose()
        objFontAA.Dispose()
        m_myPen.Dispose()

    End Sub


End Class
End Namespace
