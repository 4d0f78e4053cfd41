<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Meridiano
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim iDSelect As String = ""
    Dim clina As Double
    Public NOMECOMBO As String = ""

    ''' <summary>
    ''' InitializeComponent must run before anything touches a control here, because every
    ''' WithEvents field is Nothing until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing check keeps managed objects untouched when this is reached from the
        ' finalizer, and components stays Nothing if the designer created no components that need
        ' disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form's window handle and child controls are
        ' still released.
        MyBase.Dispose(disposing)
    End Sub
End Class
