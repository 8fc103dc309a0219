' Stands in for the Jet OLE DB provider (System.Data.OleDb): the Jet functions that the program's SQL
' calls, registered in SQLite for every connection the stand-in opens.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetFunctions
        ' Text read as Jet reads it: numbers and dates in the current culture ('1.234,50', '15/12/2026').
        Friend Shared Function Numero(ByVal v As Object) As Object
            If TypeOf v Is String Then
                Dim d As Double
                If Double.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                Return Nothing
            End If
            If v Is Nothing OrElse v Is DBNull.Value Then Return Nothing
            Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
        End Function

        Friend Shared Function Data(ByVal v As Object) As Object
            If v Is Nothing OrElse v Is DBNull.Value Then Return Nothing
            Return Date.Parse(CStr(v), CultureInfo.CurrentCulture)
        End Function

        Friend Shared Sub Registra()
            SqliteFunction.RegisterFunction(GetType(JetIsNull))
            SqliteFunction.RegisterFunction(GetType(JetYear))
            SqliteFunction.RegisterFunction(GetType(JetMonth))
            SqliteFunction.RegisterFunction(GetType(JetSum))
        End Sub
    End Class

    ' isnull(x): -1 (True) when x is Null.
    <SqliteFunction(Name:="isnull", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetIsNull
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return If(args(0) Is DBNull.Value, -1, 0)
        End Function
    End Class

    ' year(d), month(d) of a date.
    <SqliteFunction(Name:="year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetYear
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d As Object = JetFunctions.Data(args(0))
            Return If(d Is Nothing, DBNull.Value, CObj(CDate(d).Year))
        End Function
    End Class

    <SqliteFunction(Name:="month", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMonth
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d As Object = JetFunctions.Data(args(0))
            Return If(d Is Nothing, DBNull.Value, CObj(CDate(d).Month))
        End Function
    End Class

    ' sum(x) over texts holding numbers in the current culture, as Jet converts them; Null when nothing is summed.
    <SqliteFunction(Name:="sum", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Friend Class JetSum
        Inherits SqliteFunction
        Public Overrides Sub [Step](ByVal args() As Object, ByVal stepNumber As Integer, ByRef contextData As Object)
            Dim n As Object = JetFunctions.Numero(args(0))
            If n IsNot Nothing Then contextData = If(contextData Is Nothing, 0.0, CDbl(contextData)) + CDbl(n)
        End Sub

        Public Overrides Function Final(ByVal contextData As Object) As Object
            Return If(contextData Is Nothing, DBNull.Value, contextData)
        End Function
    End Class

End Namespace
