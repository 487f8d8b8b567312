' Stand-in for SQL Server Compact's case-insensitive text comparison: NOCASE and LIKE over SQLite that also fold non-ASCII letters (Ä/ä).
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    <SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
    Friend Class SqlCeNocase
        Inherits SqliteFunction
        Public Overrides Function Compare(param1 As String, param2 As String) As Integer
            Return String.Compare(param1, param2, CultureInfo.InvariantCulture, CompareOptions.IgnoreCase)
        End Function
    End Class

    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class SqlCeLike
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If args.Any(Function(a) a Is Nothing OrElse TypeOf a Is DBNull) Then Return DBNull.Value
            Dim esc = If(args.Length > 2, Convert.ToString(args(2)), "")
            Dim muster As New Text.StringBuilder("^")
            Dim p = Convert.ToString(args(0), CultureInfo.InvariantCulture)
            Dim i = 0
            While i < p.Length
                Dim ch = p(i)
                ' Only the first character of the escape string counts and its length is never
                ' checked, whereas SQLite's built-in like raises an error unless ESCAPE is a
                ' single character.
                If esc <> "" AndAlso ch = esc(0) AndAlso i + 1 < p.Length Then
                    i += 1 : muster.Append(Regex.Escape(p(i)))
                ElseIf ch = "%"c Then
                    muster.Append(".*")
                ElseIf ch = "_"c Then
                    muster.Append(".")
                Else
                    muster.Append(Regex.Escape(ch))
                End If
                i += 1
            End While
            Return If(Regex.IsMatch(Convert.ToString(args(1), CultureInfo.InvariantCulture), muster.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant), 1, 0)
        End Function
    End Class

    <SqliteFunction(Name:="like", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class SqlCeLikeEscape
        Inherits SqlCeLike
    End Class

End Namespace
