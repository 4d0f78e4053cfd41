' Declares part of the Anamnese form's controls, along with the state that is reset when a print
' job starts. Each control is held in a Friend WithEvents field, so handlers declared with Handles
' attach to whichever instance is assigned to that field. Begin_Print resets the shared
' PaginaAtual page counter before any page is printed.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports CloudToolkitN6
Imports mRibbon
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plain WinForms labels. WithEvents lets their Click and other events be handled by name in
    ''' other parts of the partial class.
    ''' </summary>
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    ''' <summary>
    ''' Qios ribbon types are fully qualified here because only CloudToolkitN6 and mRibbon are
    ''' imported.
    ''' </summary>
    Friend WithEvents QRibbonCaption1 As Qios.DevSuite.Components.Ribbon.QRibbonCaption
    Friend WithEvents QCompositeMarkupText1 As Qios.DevSuite.Components.QCompositeMarkupText
    ''' <summary>
    ''' Start-menu buttons from the CloudToolkitN6 Vista controls.
    ''' </summary>
    Friend WithEvents CloudStartMenuButton1 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton2 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton3 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton4 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton5 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    ''' <summary>
    ''' Ribbon buttons from the imported mRibbon library.
    ''' </summary>
    Friend WithEvents RibbonButton1 As mRibbon.RibbonButton
    Friend WithEvents RibbonButton2 As mRibbon.RibbonButton
    Friend WithEvents RibbonButton3 As mRibbon.RibbonButton
    Friend WithEvents RibbonButton4 As mRibbon.RibbonButton
    Friend WithEvents RibbonButton5 As mRibbon.RibbonButton
    Friend WithEvents RibbonButton6 As mRibbon.RibbonButton

#Region "MDIPRINT"

    ''' <summary>
    ''' Current page counter for printing. It is declared as a String, so a numeric assignment is
    ''' stored as its text: 1 becomes "1".
    ''' </summary>
    Private PaginaAtual As String
    ''' <summary>
    ''' The signature matches the PrintEventHandler delegate, so this can serve as a PrintDocument's
    ''' BeginPrint handler, which runs once per job before the first page.
    ''' </summary>
    Private Sub Begin_Print(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

        ' Resetting here makes every new print job, including a reprint, number its pages from 1
        ' rather than continue from the previous job's count.
        PaginaAtual = 1

    End Sub

#End Region

End Class
