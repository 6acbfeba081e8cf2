' Stand-in for the Jet 4.0 SQL dialect: turns the statements the program writes into SQLite's, with
' Jet's functions registered (SqliteFunction) under names SQLite does not reserve.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Friend Module JetSql
        ' The one text form dates are stored in, so that they compare as text and read back as DateTime.
        Function JetDate(ByVal d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ' Outside quoted literals: #m/d/yyyy# dates, DELETE * FROM, & concatenation and Jet's functions
        ' (left( and right( are keywords in SQLite). Splitting at quotes leaves the outside at even places.
        Function ToSqlite(ByVal sql As String) As String
            Dim parts() As String = sql.Split("'"c)
            For i As Integer = 0 To parts.Length - 1 Step 2
                parts(i) = Regex.Replace(parts(i), "#(\d{1,2})/(\d{1,2})/(\d{4})#", Function(m) "'" & JetDate(New Date(m.Groups(3).Value, m.Groups(1).Value, m.Groups(2).Value)) & "'")
                parts(i) = Regex.Replace(parts(i), "DELETE\s+\*\s+FROM", "DELETE FROM", RegexOptions.IgnoreCase)
                parts(i) = Regex.Replace(parts(i).Replace("&", "||"), "\b(left|right|mid|len|instr|last|isnull|format|dateserial)\s*\(", "jet_$1(", RegexOptions.IgnoreCase)
            Next
            Return String.Join("'", parts)
        End Function
    End Module

    <SqliteFunction(Name:="jet_left", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class JetLeft
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return If(IsDBNull(args(0)), args(0), Strings.Left(args(0), args(1)))
        End Function
    End Class

    <SqliteFunction(Name:="jet_right", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class JetRight
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return If(IsDBNull(args(0)), args(0), Strings.Right(args(0), args(1)))
        End Function
    End Class

    <SqliteFunction(Name:="jet_mid", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class JetMid
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) Then Return args(0)
            Return If(args.Length = 2, Mid(args(0), args(1)), Mid(args(0), args(1), args(2)))
        End Function
    End Class

    <SqliteFunction(Name:="jet_len", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class JetLen
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return If(IsDBNull(args(0)), args(0), Len(CStr(args(0))))
        End Function
    End Class

    ' instr([start,] text, sought): Jet compares text without case, Cyrillic included.
    <SqliteFunction(Name:="jet_instr", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class JetInstr
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim a() As Object = If(args.Length = 2, New Object() {1, args(0), args(1)}, args)
            If IsDBNull(a(1)) Or IsDBNull(a(2)) Then Return DBNull.Value
            Return InStr(a(0), CStr(a(1)), CStr(a(2)), CompareMethod.Text)
        End Function
    End Class

    ' Jet's Last(): the value of the last row in table order.
    <SqliteFunction(Name:="jet_last", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Public Class JetLast
        Inherits SqliteFunction
        Public Overrides Sub [Step](ByVal args() As Object, ByVal stepNumber As Integer, ByRef contextData As Object)
            contextData = args(0)
        End Sub
        Public Overrides Function Final(ByVal contextData As Object) As Object
            Return If(contextData, DBNull.Value)
        End Function
    End Class

    <SqliteFunction(Name:="jet_isnull", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class JetIsNull
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return CInt(IsDBNull(args(0)))
        End Function
    End Class

    ' format(v,'dd.mm.yyyy') is written only where the result lands in a DATETIME column, so it gives
    ' that day in the stored date form.
    <SqliteFunction(Name:="jet_format", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class JetFormat
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return JetDate(CDate(args(0)).Date)
        End Function
    End Class

    ' DateSerial rolls months and days over, as in VB.
    <SqliteFunction(Name:="jet_dateserial", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Public Class JetDateSerial
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return JetDate(DateSerial(args(0), args(1), args(2)))
        End Function
    End Class
End Namespace
