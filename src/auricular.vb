' Designer-generated half of a Windows Forms form that declares the form's controls (panels, radio
' buttons, labels, a group box, list column headers and a tooltip) as fields. The constructor
' calls InitializeComponent, and Dispose releases the component container before handing off to
' the base form. The one non-designer field, Iit, holds a single list item at form scope.
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports CloudToolkitN6

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class auricular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any other code touches the control fields, because those
    ''' fields are Nothing until something assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees MyBase.Dispose runs even if disposing the container throws.
        Try
            ' When disposing is False, the call comes from finalization, so managed components
            ' must not be touched. The container is also Nothing when no component was ever
            ' registered in it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any handler declared with Handles on one of these fields is attached
    ''' automatically each time a control is assigned to it.
    ''' </summary>
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton80 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton81 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton82 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton83 As System.Windows.Forms.RadioButton
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton85 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton86 As System.Windows.Forms.RadioButton
    Friend WithEvents quanttrat As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this a private field, so the item outlives any single method call
    ''' and is Nothing until assigned.
    ''' </summary>
    Dim Iit As ListViewItem
End Class
