' Part of the SQL Server stand-in (stubs/SqlServer): value conversions as SQL Server makes them, and the
' SQLite functions and collations that the translated SQL calls (tsadd, tsconv, tspart, ...).
Imports System.Globalization
Imports Mono.Data.Sqlite

''' <summary>
''' Converts values between SQLite's storage and T-SQL types and supplies the collations and scalar
''' functions that the translated SQL names; the functions report errors through PendingError rather
''' than throwing.
''' </summary>
Friend Module Conv
    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ''' <summary>Set by a SQLite function that hit a conversion error; the engine raises it after the statement.</summary>
    <ThreadStatic> Public PendingError As String
    ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm",
        "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss", "MMM d yyyy h:mmtt", "MMM d yyyy", "d MMM yyyy HH:mm:ss:fff", "d MMM yyyy HH:mm:ss", "d MMM yyyy",
        "M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "HH:mm:ss"}

    Function IsNull(o As Object) As Boolean
        Return o Is Nothing OrElse TypeOf o Is DBNull
    End Function

    Function TryDate(o As Object, ByRef d As DateTime) As Boolean
        If TypeOf o Is DateTime Then d = CDate(o) : Return True
        If Not TypeOf o Is String Then Return False
        Dim s = CStr(o).Trim()
        If s = "" Then d = New DateTime(1900, 1, 1) : Return True
        Return DateTime.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d)
    End Function
    Function DateText(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
    End Function
    ''' <summary>The one stored form of a date: 'yyyy-mm-dd hh:mm:ss'; other text is left as it is.</summary>
    Function NormDate(s As String) As String
        If s Is Nothing Then Return Nothing
        If s.Length = 19 AndAlso s(4) = "-"c AndAlso s(10) = " "c Then Return s
        If s.Length = 10 AndAlso s(4) = "-"c AndAlso s(7) = "-"c Then Return s & " 00:00:00"
        Dim d As DateTime
        Return If(s <> "" AndAlso TryDate(s, d), DateText(d), s)
    End Function

    Function ToDbl(o As Object) As Double
        If TypeOf o Is String Then
            Dim s = CStr(o).Trim(), d As Double
            If s = "" Then Return 0
            If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
            Throw New TsError("Error converting data type varchar to numeric.", 8114)
        End If
        If TypeOf o Is Boolean Then Return If(CBool(o), 1, 0)
        Return Convert.ToDouble(o, Inv)
    End Function
    Function ToDec(o As Object) As Decimal
        If TypeOf o Is Decimal Then Return CDec(o)
        If TypeOf o Is Long OrElse TypeOf o Is Integer Then Return Convert.ToDecimal(o)
        Dim d = ToDbl(o)
        ' Overflow is raised above about 7.9E+27, the .NET Decimal limit, whereas SQL Server's
        ' decimal holds up to 38 digits.
        If Double.IsNaN(d) OrElse Double.IsInfinity(d) OrElse Math.Abs(d) > 7.9E+27 Then Throw New TsError("Arithmetic overflow error converting to numeric.", 8115)
        Return CDec(d)
    End Function
    Function NumText(o As Object) As String
        If TypeOf o Is Double Then Return CDec(CDbl(o)).ToString(Inv)
        If TypeOf o Is DateTime Then Return DateText(CDate(o))
        If TypeOf o Is Boolean Then Return If(CBool(o), "1", "0")
        If TypeOf o Is Byte() Then Return BitConverter.ToString(CType(o, Byte())).Replace("-", "")
        Return Convert.ToString(o, Inv)
    End Function

    ''' <summary>Converts a value to a T-SQL type, as assignment or CONVERT does; returns String, Long, Double or Nothing (SQLite's values).</summary>
    Function Coerce(o As Object, t As TsType, Optional style As Integer = -1) As Object
        If IsNull(o) Then Return Nothing
        If t Is Nothing Then
            If TypeOf o Is Decimal OrElse TypeOf o Is Single Then Return CDbl(o)
            If TypeOf o Is Integer OrElse TypeOf o Is Short OrElse TypeOf o Is Byte Then Return CLng(o)
            If TypeOf o Is Boolean Then Return If(CBool(o), 1L, 0L)
            If TypeOf o Is DateTime Then Return DateText(CDate(o))
            Return o
        End If
        If t.IsChar Then
            Dim s As String, d As DateTime
            If TypeOf o Is String Then
                s = CStr(o)
                If style >= 0 AndAlso TryDate(s, d) Then s = DateStyle(d, style)
            ElseIf TypeOf o Is DateTime Then
                s = If(style >= 0, DateStyle(CDate(o), style), DateText(CDate(o)))
            Else
                s = NumText(o)
            End If
            ' A char type written without a length is never cut here, while SQL Server's CAST and
            ' CONVERT to varchar without a length cut at 30 characters.
            If t.Len > 0 AndAlso s.Length > t.Len Then s = s.Substring(0, t.Len)
            Return s
        End If
        If t.IsDate Then
            Dim d As DateTime
            If TypeOf o Is Long OrElse TypeOf o Is Double OrElse TypeOf o Is Integer Then
                d = New DateTime(1900, 1, 1).AddDays(Convert.ToDouble(o))
            ElseIf Not TryDate(o, d) Then
                Throw New TsError("Conversion failed when converting date and/or time from character string.", 241)
            End If
            ' A DATE keeps ' 00:00:00' in its text, whereas SQL Server writes a date as
            ' 'yyyy-mm-dd'.
            If t.Name = "DATE" Then d = d.Date
            Return DateText(d)
        End If
        If t.IsInt Then
            If t.Name = "BIT" Then
                If TypeOf o Is String AndAlso (CStr(o).Equals("true", StringComparison.OrdinalIgnoreCase)) Then Return 1L
                If TypeOf o Is String AndAlso (CStr(o).Equals("false", StringComparison.OrdinalIgnoreCase)) Then Return 0L
                Return If(ToDbl(o) <> 0, 1L, 0L)
            End If
            If TypeOf o Is Long Then Return o
            If TypeOf o Is String Then
                Dim s = CStr(o).Trim(), l As Long
                If s = "" Then Return 0L
                If Long.TryParse(s, NumberStyles.Integer, Inv, l) Then Return l
                Throw New TsError("Conversion failed when converting the varchar value '" & CStr(o) & "' to data type int.", 245)
            End If
            Return CLng(Math.Truncate(ToDbl(o)))
        End If
        If t.Name = "DECIMAL" Then Return CDbl(Math.Round(ToDec(o), Math.Min(t.S, 28), MidpointRounding.AwayFromZero))
        Return ToDbl(o)
    End Function

    ReadOnly Mon As String() = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}
    Function DateStyle(d As DateTime, style As Integer) As String
        Select Case style
            Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
            Case 20 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            Case 13, 113 : Return d.ToString("dd ", Inv) & Mon(d.Month - 1) & d.ToString(" yyyy HH:mm:ss:fff", Inv)
            ' Every style other than 103, 20, 13 and 113 falls back to the default 'mon dd yyyy
            ' hh:miAM' form, so styles such as 101 or 112 do not give SQL Server's output.
            Case Else
                Dim h = d.Hour Mod 12
                Return Mon(d.Month - 1) & " " & d.Day.ToString().PadLeft(2) & " " & d.Year & " " & If(h = 0, 12, h).ToString().PadLeft(2) & ":" & d.Minute.ToString("00") & If(d.Hour < 12, "AM", "PM")
        End Select
    End Function

    ''' <summary>A value read from SQLite, as the client gets it for a column of type t.</summary>
    Function ToClient(o As Object, t As TsType) As Object
        If IsNull(o) Then Return Nothing
        Try
            Select Case t.ClientName()
                Case "int" : Return CInt(Coerce(o, t))
                Case "smallint" : Return CShort(Coerce(o, t))
                Case "tinyint" : Return CByte(Coerce(o, t))
                Case "bigint" : Return CLng(Coerce(o, t))
                Case "bit" : Return CLng(Coerce(o, t)) <> 0
                Case "float" : Return ToDbl(o)
                Case "decimal"
                    If TypeOf o Is String AndAlso CStr(o).Trim() = "" Then Return Nothing
                    Dim sc = Math.Min(t.S, 28)
                    Return Math.Round(ToDec(o), sc, MidpointRounding.AwayFromZero) + New Decimal(0, 0, 0, False, CByte(sc))
                Case "datetime"
                    Dim d As DateTime
                    Return If(TryDate(o, d), CObj(d), Nothing)
                Case Else : Return If(TypeOf o Is String, o, NumText(o))
            End Select
        Catch ex As Exception
            ' A value that fails to convert reaches the client as NULL, where SQL Server raises a
            ' conversion error.
            Return Nothing
        End Try
    End Function
End Module

' ---- collations ----
<SqliteFunction(Name:="TSQL", FuncType:=FunctionType.Collation)>
Friend Class TsqlCollation
    Inherits SqliteFunction
    Public Overrides Function Compare(a As String, b As String) As Integer
        Return String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
    End Function
End Class

<SqliteFunction(Name:="TSDATE", FuncType:=FunctionType.Collation)>
Friend Class TsDateCollation
    Inherits SqliteFunction
    Public Overrides Function Compare(a As String, b As String) As Integer
        Return String.CompareOrdinal(NormDate(a), NormDate(b))
    End Function
End Class

' ---- scalar functions; errors are handed back through Conv.PendingError (an exception must not cross SQLite) ----
Friend MustInherit Class TsFunc
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Try
            For i = 0 To args.Length - 1
                If TypeOf args(i) Is DBNull Then args(i) = Nothing
            Next
            Dim r = Run(args)
            Return If(r, DBNull.Value)
        Catch ex As Exception
            If PendingError Is Nothing Then PendingError = ex.Message
            Return DBNull.Value
        End Try
    End Function
    Protected MustOverride Function Run(a() As Object) As Object
End Class

<SqliteFunction(Name:="tsadd", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FnAdd
    Inherits TsFunc
    Protected Overrides Function Run(a() As Object) As Object
        If a(0) Is Nothing OrElse a(1) Is Nothing Then Return Nothing
        Dim s0 = TypeOf a(0) Is String, s1 = TypeOf a(1) Is String
        If s0 AndAlso s1 Then Return CStr(a(0)) & CStr(a(1))
        If TypeOf a(0) Is Byte() OrElse TypeOf a(1) Is Byte() Then Return NumText(a(0)) & NumText(a(1))
        If TypeOf a(0) Is Long AndAlso TypeOf a(1) Is Long Then Return CLng(a(0)) + CLng(a(1))
        If s0 OrElse s1 Then
            Dim s = CStr(If(s0, a(0), a(1))), d As Double
            If Not Double.TryParse(s.Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then
                Dim dt As DateTime
                ' A numeric string is added as a double and a date string gets days added, while
                ' SQL Server converts the varchar to int and fails on '1.5' or a date.
                If TryDate(s, dt) Then Return DateText(dt.AddDays(ToDbl(If(s0, a(1), a(0)))))
                Throw New TsError("Conversion failed when converting the varchar value '" & s & "' to data type int.", 245)
            End If
        End If
        Return ToDbl(a(0)) + ToDbl(a(1))
    End Function
End Class

<SqliteFunction(Name:="tsconv", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend Class FnConv
    Inherits TsFunc
    Shared ReadOnly Types As New Concurrent.ConcurrentDictionary(Of String, TsType)
    Protected Overrides Function Run(a() As Object) As Object
        Dim spec = CStr(a(0)), at = spec.IndexOf("@"c)
        Dim t = Types.GetOrAdd(If(at < 0, spec, spec.Substring(0, at)), Function(k) TsType.FromSpec(k))
        If at > 0 AndAlso (TypeOf a(1) Is Double OrElse TypeOf a(1) Is Long) Then a(1) = Math.Round(ToDec(a(1)), CInt(spec.Substring(at + 1)), MidpointRounding.AwayFromZero).ToString("F" & spec.Substring(at + 1), CultureInfo.InvariantCulture)
        Return Coerce(a(1), t, If(a(2) Is Nothing, -1, CInt(ToDbl(a(2)))))
    End Function
End Class

<SqliteFunction(Name:="tsnow", Arguments:=0, FuncType:=FunctionType.Scalar)>
Friend Class FnNow
    Inherits TsFunc
    Protected Overrides Function Run(a() As Object) As Object
        Return DateText(DateTime.Now)
    End Function
End Class

<SqliteFunction(Name:="tspart", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FnPart
    Inherits TsFunc
    Protected Overrides Function Run(a() As Object) As Object
        Dim d As DateTime
        If a(1) Is Nothing Then Return Nothing
        If Not TryDate(a(1), d) Then Throw New TsError("Conversion failed when converting date and/or time from character string.", 241)
        Select Case CStr(a(0))
            Case "YEAR" : Return CLng(d.Year)
            Case "MONTH" : Return CLng(d.Month)
        End Select
        Throw New TsError("Invalid date part " & CStr(a(0)) & ".")
    End Function
End Class

<SqliteFunction(Name:="tsdateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend Class FnDateAdd
    Inherits TsFunc
    Protected Overrides Function Run(a() As Object) As Object
        Dim d As DateTime
        If a(1) Is Nothing OrElse a(2) Is Nothing Then Return Nothing
        If Not TryDate(a(2), d) Then Throw New TsError("Conversion failed when converting date and/or time from character string.", 241)
        Dim n = CInt(Math.Truncate(ToDbl(a(1))))
        Select Case CStr(a(0))
            Case "MONTH" : d = d.AddMonths(n)
            ' Every part other than MONTH adds days, unlike SQL Server's DATEADD, which adds
            ' years, hours and the rest.
            Case Else : d = d.AddDays(n)
        End Select
        Return DateText(d)
    End Function
End Class

<SqliteFunction(Name:="tsdatediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend Class FnDateDiff
    Inherits TsFunc
    Protected Overrides Function Run(a() As Object) As Object
        Dim d1, d2 As DateTime
        If a(1) Is Nothing OrElse a(2) Is Nothing Then Return Nothing
        If Not TryDate(a(1), d1) OrElse Not TryDate(a(2), d2) Then Throw New TsError("Conversion failed when converting date and/or time from character string.", 241)
        ' The date part is ignored and whole days are always counted, where SQL Server's DATEDIFF
        ' counts boundaries of the given part.
        Return CLng((d2.Date - d1.Date).TotalDays)
    End Function
End Class

<SqliteFunction(Name:="tsright", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FnRight
    Inherits TsFunc
    Protected Overrides Function Run(a() As Object) As Object
        If a(0) Is Nothing OrElse a(1) Is Nothing Then Return Nothing
        Dim s = If(TypeOf a(0) Is String, CStr(a(0)), NumText(a(0))), n = CInt(ToDbl(a(1)))
        Return If(n >= s.Length, s, s.Substring(s.Length - Math.Max(n, 0)))
    End Function
End Class

<SqliteFunction(Name:="tsround", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FnRound
    Inherits TsFunc
    Protected Overrides Function Run(a() As Object) As Object
        If a(0) Is Nothing OrElse a(1) Is Nothing Then Return Nothing
        Dim n = CInt(ToDbl(a(1))), v = ToDec(a(0))
        v = Math.Round(v, Math.Min(n, 28), MidpointRounding.AwayFromZero)
        Return If(TypeOf a(0) Is Long, CObj(CLng(v)), CObj(CDbl(v)))
    End Function
End Class

<SqliteFunction(Name:="tsudf", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Friend Class FnUdf
    Inherits TsFunc
    Protected Overrides Function Run(a() As Object) As Object
        Return SqlSession.Current.CallUdf(CStr(a(0)), a.Skip(1).ToArray())
    End Function
End Class
