' Declares the fields of a designer-generated partial form that derives from KryptonForm, and
' disposes its component container before the base form cleans up.
Imports System.Resources
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit
Imports Sorrow.ScreenCapture
Imports CloudToolkitN6

Namespace KryptonFormExamples
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class form1
    Inherits KryptonForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private toolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Private kryptonCheckSetPalettes As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Private kryptonCheckSetStyles As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Private kryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    ''' <summary>
    ''' WithEvents lets these menu items and labels be wired to handlers through Handles clauses in
    ''' the partial class.
    ''' </summary>
    Friend WithEvents QMenuItem129 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents QMenuItem130 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem131 As Qios.DevSuite.Components.QMenuItem

    Public arquivo As String
    Public arquivoeditor As String

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, not finalization, and the null
        ' check covers forms with no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, so KryptonForm releases its own resources in both disposal paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
