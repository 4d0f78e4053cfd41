''' <summary>
''' Answers the modal windows that a job opens (message boxes and dialogs), so that a test can drive a
''' handler that would wait for the user. Each one is recorded as "Type|Caption|Message" and closed with
''' the answer given for it (DialogResult.Yes for message boxes unless told otherwise).
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly Forms As New List(Of Form)
    Public Answer As DialogResult = DialogResult.Yes
    ''' <summary>Runs on each dialog before it is closed (fill its fields, press its buttons).</summary>
    Public OnShown As Action(Of Form)
    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private ReadOnly known As New HashSet(Of Form)
    Private failure As Exception

    Public Sub New()
        For Each f As Form In Application.OpenForms
            known.Add(f)
        Next
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        known.RemoveWhere(Function(f) Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If known.Contains(f) OrElse Not f.Visible OrElse Not f.Modal Then Continue For
            known.Add(f)
            Forms.Add(f)
            Dim message As String = ""
            Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If field IsNot Nothing Then message = CStr(field.GetValue(f))
            Seen.Add(f.GetType().Name & "|" & f.Text & "|" & message)
            Try
                If field Is Nothing AndAlso OnShown IsNot Nothing Then OnShown(f)
            Catch ex As Exception
                failure = If(failure, ex)
            End Try
            If f.Visible AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = If(field Is Nothing, DialogResult.Cancel, Answer)
        Next
    End Sub

    ''' <summary>The messages of the message boxes seen so far.</summary>
    Public Function Messages() As List(Of String)
        Return Seen.Where(Function(s) s.StartsWith("MessageBoxForm|")).Select(Function(s) s.Split("|"c)(2)).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception("OnShown failed", failure)
    End Sub
End Class
