' Declares a Windows Forms window whose state is a set of menu items, two third-party ribbon
' caption and markup-text controls, and two private strings. The constructor builds the form's
' controls. Dispose releases the component container before handing off to the base form. The
' DesignerGenerated attribute marks the class as designer-maintained, so the declarations here
' mirror what the Windows Forms designer writes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class escolher
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these items are declared WithEvents, methods in this class can subscribe to their
    ''' events with Handles clauses. Assigning a new object to one of these fields moves those
    ''' subscriptions to the new object. Friend access lets other code in the same assembly reach
    ''' each item directly.
    ''' </summary>
    Friend WithEvents ClassificaçãoFuncionalDoCórtexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÁreasSensitivasDoCórtexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormaçãoReticularToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConexõesDaFormaçãoReticularEControlesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeurôniosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HipotálamoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiologiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The numbered ToolStripMenuItem fields keep the designer's default names, so a name does not
    ''' tell which menu position the item occupies.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaDigestórioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaImunológicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FisiologiaDoSistemaNervosoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaNervosoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaNervosoAutônomoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VitaminasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These two fields use types from an external component library rather than
    ''' System.Windows.Forms. They are still WithEvents, so their events can be handled the same way
    ''' as the menu items' events.
    ''' </summary>
    Friend WithEvents QRibbonCaption1 As Qios.DevSuite.Components.Ribbon.QRibbonCaption
    Friend WithEvents QCompositeMarkupText1 As Qios.DevSuite.Components.QCompositeMarkupText

    ''' <summary>
    ''' A class-level Dim is Private. Starting iDSelect at an empty string means it holds a String
    ''' before anything assigns it, so calling String methods on it cannot raise
    ''' NullReferenceException.
    ''' </summary>
    Dim iDSelect As String = ""
    ''' <summary>
    ''' texto has no initializer, so it is Nothing until assigned. VB's = comparison treats Nothing
    ''' like an empty string, but calling a method on it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Dim texto As String

    ''' <summary>
    ''' InitializeComponent runs before anything else in the constructor, so all the WithEvents
    ''' fields above exist and are wired before other code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call, not during finalization, so
        ' managed components are released only when that is still valid. The null check covers a
        ' form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whatever the flag and container state. It releases the form's window
        ' handle and its child controls, so it must not be skipped when this method is changed.
        MyBase.Dispose(disposing)
    End Sub

End Class
