' Part of the System.Data.OleDb stand-in: text compared as Jet compares it. NOCASE and LIKE
' ignore case for accented letters too (joão = JOÃO), and JETDATE orders the culture date
' text that the code writes by date.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class JetTexto

        Private Shared registrado As Boolean = False

        Friend Shared Sub Registrar()
            If registrado Then Return
            SqliteFunction.RegisterFunction(GetType(JetNocase))
            SqliteFunction.RegisterFunction(GetType(JetLike))
            SqliteFunction.RegisterFunction(GetType(JetDate))
            registrado = True
        End Sub

    End Class

    <SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
    Friend Class JetNocase
        Inherits SqliteFunction
        Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
            Return String.Compare(param1, param2, StringComparison.CurrentCultureIgnoreCase)
        End Function
    End Class

    ' x LIKE y calls like(y, x); % and _ are the wildcards.
    <SqliteFunction(Name:="LIKE", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLike
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) OrElse IsDBNull(args(1)) Then Return DBNull.Value
            Dim modelo As String = "^" & Regex.Escape(CStr(args(0))).Replace("%", ".*").Replace("_", ".") & "$"
            Return If(Regex.IsMatch(CStr(args(1)), modelo, RegexOptions.IgnoreCase Or RegexOptions.Singleline), 1, 0)
        End Function
    End Class

    <SqliteFunction(Name:="JETDATE", FuncType:=FunctionType.Collation)>
    Friend Class JetDate
        Inherits SqliteFunction
        Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
            Dim d1, d2 As Date
            If Date.TryParse(param1, d1) AndAlso Date.TryParse(param2, d2) Then Return Date.Compare(d1, d2)
            Return String.CompareOrdinal(param1, param2)
        End Function
    End Class

End Namespace
