Imports System.Reflection

''' <summary>Raises a control's event as the user's action does, through its protected On[Event] method.</summary>
Public Module Ui
    Public Sub Raise(target As Object, eventName As String, Optional args As EventArgs = Nothing)
        Dim m = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
            First(Function(x) x.Name = "On" & eventName AndAlso x.GetParameters().Length = 1)
        m.Invoke(target, {If(args, EventArgs.Empty)})
    End Sub
End Module
