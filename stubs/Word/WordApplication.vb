' Stand-in for Microsoft Word's automation object "Word.Application" (a host program, which
' can't be had here). CreateObject finds it by its ProgId. It keeps only what Paciente.Imprimir
' calls: Visible, Documents.Open, ActiveDocument.PrintOut and Quit. Open loads the file into a
' RichTextBoxPrintCtrl and PrintOut prints its text on the default printer, page after page, as
' the program's text viewers print.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Namespace Global.Word

    <ProgId("Word.Application")>
    Public Class Application

        Public Property Visible As Boolean
        Public Property ActiveDocument As Document

        Public ReadOnly Property Documents As Documents
            Get
                Return New Documents(Me)
            End Get
        End Property

        Public Sub Quit()
            ActiveDocument = Nothing
        End Sub
    End Class

    Public Class Documents
        Private ReadOnly word As Application

        Friend Sub New(ByVal word As Application)
            Me.word = word
        End Sub

        Public Function Open(ByVal FileName As String) As Document
            word.ActiveDocument = New Document(FileName)
            Return word.ActiveDocument
        End Function
    End Class

    Public Class Document
        Private ReadOnly texto As New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Private checkPrint As Integer

        Friend Sub New(ByVal FileName As String)
            texto.LoadFile(FileName)
        End Sub

        Public Sub PrintOut()
            Using pd As New PrintDocument()
                checkPrint = 0
                AddHandler pd.PrintPage, AddressOf PrintPage
                pd.Print()
            End Using
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            checkPrint = texto.Print(checkPrint, texto.TextLength, e)
            e.HasMorePages = checkPrint < texto.TextLength
        End Sub
    End Class

End Namespace
