' Part of the SQL Server stand-in (stands in for Microsoft SQL Server's TDS wire format): byte
' reader and writer, and the TYPE_INFO / value encoding of the data types SqlClient sends and reads.
Imports System.Globalization
Imports System.IO
Imports System.Numerics
Imports System.Text

''' <summary>
''' Encodes and decodes the TDS wire format for the connection. TdsReader and TdsWriter move
''' little-endian integers and UTF-16 strings through a byte array or stream. TdsType reads a
''' parameter's TYPE_INFO and value and writes output values, and TdsResults turns engine rows into
''' COLMETADATA and ROW tokens, typing each column from the engine's type name and the values it
''' holds.
''' </summary>
Friend Class TdsReader
    Public Data As Byte(), Pos As Integer
    Sub New(data As Byte(), Optional pos As Integer = 0)
        Me.Data = data : Me.Pos = pos
    End Sub
    ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property
    Function U8() As Byte
        Pos += 1 : Return Data(Pos - 1)
    End Function
    Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function
    Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Function U32() As UInteger
        Pos += 4 : Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function
    Function I64() As Long
        Pos += 8 : Return BitConverter.ToInt64(Data, Pos - 8)
    End Function
    Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n) : Pos += n : Return b
    End Function
    Function UStr(chars As Integer) As String
        Pos += chars * 2 : Return Encoding.Unicode.GetString(Data, Pos - chars * 2, chars * 2)
    End Function
    Function BVarChar() As String
        Return UStr(U8())
    End Function
    ''' <summary>Skips ALL_HEADERS (TDS 7.2+) at the start of a batch, RPC or transaction request.</summary>
    Sub SkipAllHeaders()
        If Data.Length >= 4 Then
            Dim n = BitConverter.ToInt32(Data, Pos)
            If n >= 4 AndAlso n <= Data.Length - Pos Then Pos += n
        End If
    End Sub
End Class

Friend Class TdsWriter
    Public ReadOnly Buf As New MemoryStream
    Sub U8(v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub
    Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Sub I32(v As Integer)
        Raw(BitConverter.GetBytes(v))
    End Sub
    Sub I64(v As Long)
        Raw(BitConverter.GetBytes(v))
    End Sub
    Sub Raw(b As Byte())
        Buf.Write(b, 0, b.Length)
    End Sub
    Sub UStr(s As String)
        Raw(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub BVarChar(s As String)
        s = If(s, "") : U8(s.Length) : UStr(s)
    End Sub
    Sub USVarChar(s As String)
        s = If(s, "") : U16(s.Length) : UStr(s)
    End Sub
    ''' <summary>Starts a token with a USHORT length; EndToken fills the length in.</summary>
    Function BeginToken(tok As Integer) As Long
        U8(tok) : U16(0) : Return Buf.Position
    End Function
    Sub EndToken(start As Long)
        Dim n = CInt(Buf.Position - start)
        Buf.Position = start - 2 : U16(n) : Buf.Position = Buf.Length
    End Sub
    Function ToArray() As Byte()
        Return Buf.ToArray()
    End Function
End Class

''' <summary>One TDS data type (TYPE_INFO): code, max length, precision/scale, collation.</summary>
Friend Class TdsType
    Public Code As Byte, MaxLen As Integer, Prec As Byte, Scale As Byte
    ''' <summary>SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, CI/AI flags, sort id 52 (code page 1252).</summary>
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)
    ' Fixed-length types and the nullable type each reads as.
    Private Shared ReadOnly Fixed As New Dictionary(Of Byte, Integer()) From {
        {&H30, {&H26, 1}}, {&H34, {&H26, 2}}, {&H38, {&H26, 4}}, {&H7F, {&H26, 8}}, {&H32, {&H68, 1}},
        {&H3E, {&H6D, 8}}, {&H3B, {&H6D, 4}}, {&H3D, {&H6F, 8}}, {&H3A, {&H6F, 4}}, {&H3C, {&H6E, 8}}, {&H7A, {&H6E, 4}}}

    Sub New(code As Byte, maxLen As Integer, Optional prec As Byte = 0, Optional scale As Byte = 0)
        Me.Code = code : Me.MaxLen = maxLen : Me.Prec = prec : Me.Scale = scale
    End Sub

    ReadOnly Property IsChars As Boolean
        Get
            Return Code = &HE7 OrElse Code = &HA7 OrElse Code = &HEF OrElse Code = &HAF OrElse Code = &H63 OrElse Code = &H23
        End Get
    End Property
    ReadOnly Property IsUnicode As Boolean
        Get
            Return Code = &HE7 OrElse Code = &HEF OrElse Code = &H63
        End Get
    End Property
    ReadOnly Property IsShortLen As Boolean
        Get
            Return Code = &HE7 OrElse Code = &HA7 OrElse Code = &HEF OrElse Code = &HAF OrElse Code = &HA5 OrElse Code = &HAD
        End Get
    End Property
    ReadOnly Property IsLongLen As Boolean
        Get
            Return Code = &H63 OrElse Code = &H23 OrElse Code = &H22
        End Get
    End Property
    ReadOnly Property IsPlp As Boolean
        Get
            Return IsShortLen AndAlso MaxLen = &HFFFF
        End Get
    End Property

    ''' <summary>Type name for QueryParam.SqlType.</summary>
    Function SqlName() As String
        Select Case Code
            Case &H26 : Return If(MaxLen = 1, "tinyint", If(MaxLen = 2, "smallint", If(MaxLen = 8, "bigint", "int")))
            Case &H68 : Return "bit"
            Case &H6A, &H6C : Return "decimal"
            Case &H6D : Return If(MaxLen = 4, "real", "float")
            Case &H6F : Return If(MaxLen = 4, "smalldatetime", "datetime")
            Case &H6E : Return If(MaxLen = 4, "smallmoney", "money")
            Case &HE7 : Return "nvarchar"
            Case &HA7 : Return "varchar"
            Case &HEF : Return "nchar"
            Case &HAF : Return "char"
            Case &HA5 : Return "varbinary"
            Case &HAD : Return "binary"
            Case &H63 : Return "ntext"
            Case &H23 : Return "text"
            Case &H22 : Return "image"
            Case &H24 : Return "uniqueidentifier"
            Case &H28 : Return "date"
            Case &H2A : Return "datetime2"
            Case &H29 : Return "time"
        End Select
        Return "sql_variant"
    End Function

    ''' <summary>The type a result column is sent as, from the engine's type name.</summary>
    Shared Function FromName(name As String, prec As Byte, scale As Byte) As TdsType
        Select Case If(name, "").ToLowerInvariant()
            Case "int", "integer" : Return New TdsType(&H26, 4)
            Case "bigint" : Return New TdsType(&H26, 8)
            Case "smallint" : Return New TdsType(&H26, 2)
            Case "tinyint" : Return New TdsType(&H26, 1)
            Case "bit" : Return New TdsType(&H68, 1)
            ' Money, smallmoney and numeric columns all go out as decimal, with precision 18 when
            ' none is given, where SQL Server sends each declared type.
            Case "decimal", "numeric", "money", "smallmoney" : Return New TdsType(&H6A, 17, If(prec = 0, CByte(18), prec), scale)
            ' Real columns are sent as 8-byte float.
            Case "float", "real" : Return New TdsType(&H6D, 8)
            ' Date, datetime2 and smalldatetime columns are sent as datetime, so clients get that
            ' type and its 1/300-second resolution instead of the declared one.
            Case "datetime", "smalldatetime", "date", "datetime2" : Return New TdsType(&H6F, 8)
            ' All binary columns, image included, are described as varbinary(8000).
            Case "varbinary", "binary", "image" : Return New TdsType(&HA5, 8000)
        End Select
        ' Any other type name, uniqueidentifier and time included, is sent as nvarchar(8000).
        Return New TdsType(&HE7, 8000)
    End Function

    Shared Function Read(r As TdsReader) As TdsType
        Dim code = r.U8()
        Dim f As Integer() = Nothing
        If Fixed.TryGetValue(code, f) Then Return New TdsType(CByte(f(0)), f(1)) With {.FixedLen = True}
        Dim t As New TdsType(code, 0)
        Select Case code
            Case &H6A, &H6C : t.MaxLen = r.U8() : t.Prec = r.U8() : t.Scale = r.U8()
            Case &H28 : t.MaxLen = 3
            Case &H2A, &H29 : t.Scale = r.U8()
            ' A datetimeoffset parameter's value is read, but it has no case in Decode, so it
            ' reaches the engine as raw bytes rather than a date.
            Case &H2B : t.Scale = r.U8()
            Case Else
                If t.IsShortLen Then
                    t.MaxLen = r.U16()
                ElseIf t.IsLongLen Then
                    t.MaxLen = r.I32()
                Else
                    t.MaxLen = r.U8()
                End If
                ' The collation the client sends is skipped; non-Unicode text is always decoded as
                ' code page 1252, and every character type is written back with the fixed Latin1
                ' collation.
                If t.IsChars Then r.Bytes(5)
        End Select
        Return t
    End Function
    Public FixedLen As Boolean

    Sub Write(w As TdsWriter)
        w.U8(Code)
        Select Case Code
            Case &H6A, &H6C : w.U8(17) : w.U8(Prec) : w.U8(Scale)
            Case &H28
            Case &H2A, &H29, &H2B : w.U8(Scale)
            Case Else
                If IsShortLen Then
                    w.U16(MaxLen)
                ElseIf IsLongLen Then
                    w.I32(MaxLen)
                Else
                    w.U8(MaxLen)
                End If
                If IsChars Then w.Raw(Collation)
        End Select
    End Sub

    Function ReadValue(r As TdsReader) As Object
        Dim data As Byte()
        If IsPlp Then
            Dim total = r.I64()
            If total = -1 Then Return Nothing
            Dim ms As New MemoryStream
            Do
                Dim n = r.I32()
                If n = 0 Then Exit Do
                ms.Write(r.Data, r.Pos, n) : r.Pos += n
            Loop
            data = ms.ToArray()
        ElseIf IsShortLen Then
            Dim n = r.U16()
            If n = &HFFFF Then Return Nothing
            data = r.Bytes(n)
        ElseIf IsLongLen Then
            Dim n = r.I32()
            If n = -1 Then Return Nothing
            data = r.Bytes(n)
        Else
            Dim n = If(FixedLen, MaxLen, r.U8())
            If n = 0 Then Return Nothing
            data = r.Bytes(n)
        End If
        Return Decode(data)
    End Function

    Private Function Decode(b As Byte()) As Object
        Select Case Code
            Case &H26
                Select Case b.Length
                    Case 1 : Return CInt(b(0))
                    Case 2 : Return CInt(BitConverter.ToInt16(b, 0))
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H68 : Return b(0) <> 0
            Case &H6D : Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H6E
                If b.Length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case &H6A, &H6C
                Dim mag(16) As Byte
                Array.Copy(b, 1, mag, 0, b.Length - 1)
                Dim bits = Decimal.GetBits(CType(New BigInteger(mag), Decimal))
                Return New Decimal(bits(0), bits(1), bits(2), b(0) = 0, Scale)
            Case &H6F
                If b.Length = 4 Then Return Base1900.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return Base1900.AddDays(BitConverter.ToInt32(b, 0)).AddTicks(CLng(Math.Round(BitConverter.ToUInt32(b, 4) * 100000.0 / 3)))
            Case &H28 : Return DateTime.MinValue.AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16))
            Case &H2A, &H29
                Dim tl = b.Length - If(Code = &H2A, 3, 0)
                Dim t As Long = 0
                For i = tl - 1 To 0 Step -1 : t = (t << 8) Or b(i) : Next
                t *= CLng(Math.Pow(10, 7 - Scale))
                If Code = &H29 Then Return New DateTime(t)
                Return DateTime.MinValue.AddDays(b(tl) Or (CInt(b(tl + 1)) << 8) Or (CInt(b(tl + 2)) << 16)).AddTicks(t)
            Case &H24 : Return New Guid(b).ToString()
            Case &HA5, &HAD, &H22 : Return b
        End Select
        If IsChars Then Return If(IsUnicode, Encoding.Unicode.GetString(b), Ansi.GetString(b))
        Return b
    End Function

    ''' <summary>Converts an engine value to what WriteValue needs for this type; throws when it does not fit.</summary>
    Function Convert(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        Select Case Code
            Case &H26
                Dim l = If(TypeOf v Is String, Long.Parse(CStr(v).Trim(), Inv), If(TypeOf v Is Boolean, If(CBool(v), 1L, 0L), System.Convert.ToInt64(v, Inv)))
                Dim lim = If(MaxLen = 1, 255L, If(MaxLen = 2, 32767L, If(MaxLen = 4, Integer.MaxValue, Long.MaxValue)))
                If l > lim OrElse l < If(MaxLen = 1, 0L, -lim - 1) Then Throw New OverflowException()
                Return l
            Case &H68
                If TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If s = "1" OrElse s = "0" Then Return s = "1"
                    Return Boolean.Parse(s)
                End If
                Return System.Convert.ToBoolean(v, Inv)
            Case &H6A, &H6C, &H6E
                If TypeOf v Is String Then Return Decimal.Parse(CStr(v).Trim(), NumberStyles.Float, Inv)
                If TypeOf v Is DateTime Then Throw New InvalidCastException()
                Return System.Convert.ToDecimal(v, Inv)
            Case &H6D
                If TypeOf v Is String Then Return Double.Parse(CStr(v).Trim(), NumberStyles.Float, Inv)
                If TypeOf v Is DateTime Then Throw New InvalidCastException()
                Return System.Convert.ToDouble(v, Inv)
            Case &H6F, &H28, &H2A
                If TypeOf v Is String Then Return DateTime.Parse(CStr(v), Inv)
                Return CType(v, DateTime)
            Case &HA5, &HAD, &H22
                If TypeOf v Is Byte() Then Return v
                Throw New InvalidCastException()
            Case &H24 : Return Guid.Parse(v.ToString())
        End Select
        Return ToText(v)
    End Function

    Shared Function ToText(v As Object) As String
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
        Return System.Convert.ToString(v, Inv)
    End Function

    ''' <summary>Writes a value already passed through Convert (Nothing = NULL).</summary>
    Sub WriteValue(w As TdsWriter, v As Object)
        If IsChars OrElse Code = &HA5 OrElse Code = &HAD Then
            Dim b As Byte() = If(v Is Nothing, Nothing, If(TypeOf v Is Byte(), DirectCast(v, Byte()), If(IsUnicode, Encoding.Unicode, Ansi).GetBytes(CStr(v))))
            If IsPlp Then
                If b Is Nothing Then w.I64(-1) : Return
                w.I64(b.Length)
                If b.Length > 0 Then w.I32(b.Length) : w.Raw(b)
                w.I32(0)
            ElseIf b Is Nothing Then
                w.U16(&HFFFF)
            Else
                w.U16(b.Length) : w.Raw(b)
            End If
            Return
        End If
        If v Is Nothing Then w.U8(0) : Return
        Select Case Code
            Case &H26
                w.U8(MaxLen)
                Dim l = CLng(v)
                For i = 0 To MaxLen - 1 : w.U8(CInt((l >> (8 * i)) And &HFF)) : Next
            Case &H68 : w.U8(1) : w.U8(If(CBool(v), 1, 0))
            Case &H6D
                If MaxLen = 4 Then w.U8(4) : w.Raw(BitConverter.GetBytes(CSng(v))) Else w.U8(8) : w.Raw(BitConverter.GetBytes(CDbl(v)))
            Case &H6E
                Dim m = CLng(Math.Round(CDec(v) * 10000D))
                If MaxLen = 4 Then
                    w.U8(4) : w.I32(CInt(m))
                Else
                    w.U8(8) : w.I32(CInt(m >> 32)) : w.I32(CInt(m And &HFFFFFFFFL))
                End If
            Case &H6A, &H6C
                Dim d = Math.Round(CDec(v), Math.Min(CInt(Scale), 28), MidpointRounding.AwayFromZero)
                Dim bits = Decimal.GetBits(d)
                Dim mag = (New BigInteger(CUInt(bits(2) And &HFFFFFFFFL)) << 64) Or (New BigInteger(CUInt(bits(1) And &HFFFFFFFFL)) << 32) Or New BigInteger(CUInt(bits(0) And &HFFFFFFFFL))
                mag *= BigInteger.Pow(10, Scale - ((bits(3) >> 16) And &HFF))
                Dim raw = mag.ToByteArray()
                w.U8(17) : w.U8(If(d < 0, 0, 1))
                For i = 0 To 15 : w.U8(If(i < raw.Length, raw(i), 0)) : Next
            Case &H6F
                Dim d = CDate(v)
                Dim days = CInt((d.Date - Base1900).TotalDays)
                Dim t = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / 10000000.0))
                If t >= 25920000L Then days += 1 : t = 0
                If MaxLen = 4 Then
                    w.U8(4) : w.U16(days) : w.U16(CInt(d.TimeOfDay.TotalMinutes))
                Else
                    w.U8(8) : w.I32(days) : w.I32(CInt(t))
                End If
            Case &H28
                Dim days = CInt((CDate(v).Date - DateTime.MinValue).TotalDays)
                w.U8(3) : w.U8(days) : w.U8(days >> 8) : w.U8(days >> 16)
            Case &H24 : w.U8(16) : w.Raw(CType(v, Guid).ToByteArray())
            Case Else : Throw New NotSupportedException("type 0x" & Hex(Code))
        End Select
    End Sub
End Class

''' <summary>COLMETADATA and ROW tokens for one result set, each column typed from the engine's type name.</summary>
Friend Module TdsResults
    Sub WriteRows(w As TdsWriter, cols As List(Of ResultColumn), rows As List(Of Object()))
        Dim vals(cols.Count - 1)() As Object, types(cols.Count - 1) As TdsType
        For c = 0 To cols.Count - 1
            vals(c) = New Object(rows.Count - 1) {}
            types(c) = ColumnType(cols(c), rows, c, vals(c))
        Next
        w.U8(&H81) : w.U16(cols.Count)
        For c = 0 To cols.Count - 1
            w.I32(0) : w.U16(1) : types(c).Write(w) : w.BVarChar(cols(c).Name)
        Next
        For i = 0 To rows.Count - 1
            w.U8(&HD1)
            For c = 0 To cols.Count - 1 : types(c).WriteValue(w, vals(c)(i)) : Next
        Next
    End Sub

    ''' <summary>The declared type if every value fits it, else bigint (for integers), else nvarchar; fills vals.</summary>
    Private Function ColumnType(col As ResultColumn, rows As List(Of Object()), c As Integer, vals As Object()) As TdsType
        Dim t = TdsType.FromName(col.TypeName, col.Precision, col.Scale)
        Dim cands As New List(Of TdsType) From {t}
        If t.Code = &H26 AndAlso t.MaxLen < 8 Then cands.Add(New TdsType(&H26, 8))
        If t.Code <> &HE7 Then cands.Add(New TdsType(&HE7, 8000))
        For Each cand In cands
            Try
                For i = 0 To rows.Count - 1
                    vals(i) = cand.Convert(If(c < rows(i).Length, rows(i)(c), Nothing))
                Next
            Catch ex As Exception When cand.Code <> &HE7
                Continue For
            End Try
            ' Unlike SQL Server, which takes column types from the declaration, a text column here
            ' turns into nvarchar(max) once any value exceeds 4000 characters.
            If cand.Code = &HE7 AndAlso vals.Any(Function(v) v IsNot Nothing AndAlso CStr(v).Length > 4000) Then cand.MaxLen = &HFFFF
            If cand.Code = &H6A Then
                Dim sc = 0, digits = 1
                For Each v In vals
                    If v Is Nothing Then Continue For
                    sc = Math.Max(sc, (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF)
                    digits = Math.Max(digits, Decimal.Truncate(Math.Abs(CDec(v))).ToString().Length)
                Next
                ' Decimal scale and precision grow to fit the values, capped at 38 digits.
                cand.Scale = CByte(Math.Max(cand.Scale, Math.Min(sc, 38 - digits)))
                cand.Prec = CByte(Math.Min(38, Math.Max(cand.Prec, digits + cand.Scale)))
            End If
            Return cand
        Next
        Return t
    End Function
End Module
