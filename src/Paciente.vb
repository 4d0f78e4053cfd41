' Declares the controls and working state of a Windows Forms window: text boxes, masked inputs, a
' date picker, a two-column list view, context menus, a tooltip, printing components, and
' third-party header, combo and menu controls. Every control field is Friend WithEvents, so the
' class's other partial code can attach handlers with Handles clauses. The constructor runs
' InitializeComponent before anything else, and in the designer pattern that is the call that
' creates and places these controls. Dispose frees the components container and then always passes
' on to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Paciente
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend opens these controls to other code in the same assembly. WithEvents moves any
    ''' Handles-bound handlers to the new object whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents descricao As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents codigu As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Typed as a DateTimePicker, so its content is read as a DateTime from its Value property, not
    ''' as masked text like the MaskedTextBox fields.
    ''' </summary>
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The preview and print dialogs do nothing alone: each one works by being given a
    ''' PrintDocument whose events draw the pages.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Ed As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents CloudHeader3 As CloudToolkitN6.CloudHeader
    Friend WithEvents KryptonHeader2 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ComboBox1 As Qios.DevSuite.Components.QComboBox
    Friend WithEvents QMainMenu1 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents QMenuItem1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem2 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem5 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem6 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem3 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem4 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem7 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem8 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem9 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Form1 As System.Windows.Forms.Form

    ''' <summary>
    ''' A plain Dim at class level is Private. These strings are initialized here rather than left
    ''' as Nothing, so string calls on them do not throw before their first assignment.
    ''' </summary>
    Dim iDSelect As String = ""
    Dim fulanu As String = ""
    Dim povinho As String = ""

    Dim numbromateria As Double
    Private checkPrint As Integer
    ''' <summary>
    ''' This is a second PrintDocument, built when the form is constructed and separate from the
    ''' designer's PrintDocument1. WithEvents lets its printing events be handled through Handles
    ''' pdoc.
    ''' </summary>
    Private WithEvents pdoc As New Drawing.Printing.PrintDocument
    Private numeroPagina As Integer

    ''' <summary>
    ''' InitializeComponent must run first: until it does, the designer-declared control fields are
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form's Dispose still runs if freeing the
        ' components throws.
        Try
            ' When disposing is False, the call comes from finalization and managed objects must
            ' not be touched. The container is Nothing if the designer never added a component to
            ' it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
