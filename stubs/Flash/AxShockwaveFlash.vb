' Stand-in for AxShockwaveFlashObjects.AxShockwaveFlash, the ActiveX wrapper of the Flash player.
' That player (a renderer) can't be had here, so this is a plain control that keeps Movie and
' OcxState and plays nothing.
Imports System.ComponentModel

Namespace Global.AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Public Property Movie As String = ""
        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
