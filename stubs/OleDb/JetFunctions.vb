' Stands in for the Jet SQL functions the program's SQL calls (Str, Len), registered as SQLite functions.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module JetFunctions
        Friend Sub Register()
            SqliteFunction.RegisterFunction(GetType(JetStr))
            SqliteFunction.RegisterFunction(GetType(JetLen))
        End Sub
    End Module

    ' Jet Str(n): the number as text, with a leading space when it is not negative.
    <SqliteFunction(Name:="STR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Dim n As Double = Convert.ToDouble(args(0), CultureInfo.InvariantCulture)
            Return If(n < 0, "", " ") & n.ToString(CultureInfo.InvariantCulture)
        End Function
    End Class

    ' Jet Len(s): the length of the text.
    <SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetLen
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Convert.ToString(args(0), CultureInfo.InvariantCulture).Length
        End Function
    End Class

End Namespace
