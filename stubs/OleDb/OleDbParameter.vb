' Stand-in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType.
' The names are kept but not used: OleDb binds parameters by position.

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Date] = 7
    End Enum

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection

        Private lista As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            lista.Add(p)
            Return p
        End Function

        ''' <summary>
        ''' Ignores oleDbType; the real Add gives the new parameter that type.
        ''' </summary>
        Public Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return AddWithValue(parameterName, Nothing)
        End Function

        Friend ReadOnly Property Count As Integer
            Get
                Return lista.Count
            End Get
        End Property

        Default Friend ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return lista(index)
            End Get
        End Property

    End Class

End Namespace
