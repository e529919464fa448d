' Stand-in for the Jet SQL functions of the Windows-only Microsoft Jet OLE DB provider that SQLite
' lacks (Nz, Year, Month, Format, Date(), Now(), Like with * ? wildcards), registered on every
' connection the stand-in OleDbConnection opens.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend MustInherit Class JetFunction
        Inherits SqliteFunction

        ' Dates are stored and bound as 'yyyy-MM-dd HH:mm:ss' text.
        Protected Shared Function AsDate(v As Object) As Date
            If TypeOf v Is String Then Return Date.ParseExact(CStr(v), {JetSql.DateFormat, "yyyy-MM-dd"}, CultureInfo.InvariantCulture, DateTimeStyles.None)
            Return CDate(v)
        End Function
    End Class

    <SqliteFunction(Name:="NZ", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class JetNz
        Inherits JetFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return If(Not IsDBNull(a(0)), a(0), If(a.Length > 1, a(1), ""))
        End Function
    End Class

    <SqliteFunction(Name:="YEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetYear
        Inherits JetFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return If(IsDBNull(a(0)), a(0), AsDate(a(0)).Year)
        End Function
    End Class

    <SqliteFunction(Name:="MONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMonth
        Inherits JetFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return If(IsDBNull(a(0)), a(0), AsDate(a(0)).Month)
        End Function
    End Class

    <SqliteFunction(Name:="DATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class JetDate
        Inherits JetFunction
        Public Overrides Function Invoke(a() As Object) As Object
            ' Gives today at midnight as text in DateFormat, whereas Jet's Date() gives a Date
            ' value, so comparisons with stored dates happen on strings.
            Return Date.Today.ToString(JetSql.DateFormat, CultureInfo.InvariantCulture)
        End Function
    End Class

    <SqliteFunction(Name:="NOW", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class JetNow
        Inherits JetFunction
        Public Overrides Function Invoke(a() As Object) As Object
            Return Date.Now.ToString(JetSql.DateFormat, CultureInfo.InvariantCulture)
        End Function
    End Class

    ' Format(value, style): dates with Access's m (month) and n (minute); numbers as VB's Format.
    <SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetFormat
        Inherits JetFunction
        Public Overrides Function Invoke(a() As Object) As Object
            If IsDBNull(a(0)) Then Return a(0)
            Dim d As Date
            If TypeOf a(0) Is String AndAlso Date.TryParseExact(CStr(a(0)), {JetSql.DateFormat, "yyyy-MM-dd"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                Return d.ToString(CStr(a(1)).Replace("m", "M").Replace("n", "m"))
            End If
            Return Format(a(0), CStr(a(1)))
        End Function
    End Class

    ' X LIKE Y calls like(Y, X): Jet's * ? [..] [!..] (and ANSI % _) wildcards, case-insensitive.
    <SqliteFunction(Name:="LIKE", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLike
        Inherits JetFunction
        Public Overrides Function Invoke(a() As Object) As Object
            If IsDBNull(a(0)) OrElse IsDBNull(a(1)) Then Return DBNull.Value
            Dim p = CStr(a(0)), re As New Text.StringBuilder("^")
            Dim i = 0
            While i < p.Length
                Dim j = If(p(i) = "["c, p.IndexOf("]"c, i + 1), -1)
                If p(i) = "*"c OrElse p(i) = "%"c Then
                    re.Append(".*")
                ElseIf p(i) = "?"c OrElse p(i) = "_"c Then
                    re.Append(".")
                ElseIf j > i Then
                    Dim cls = p.Substring(i + 1, j - i - 1).Replace("\", "\\")
                    re.Append("[" & If(cls.StartsWith("!"), "^" & cls.Substring(1), cls) & "]")
                    i = j
                Else
                    re.Append(Regex.Escape(p(i)))
                End If
                i += 1
            End While
            Return If(Regex.IsMatch(CStr(a(1)), re.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline), 1, 0)
        End Function
    End Class

End Namespace
