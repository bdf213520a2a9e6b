' Part of the SQL Server stand-in (stubs/SqlServer): T-SQL tokens, types, statement parser and the
' translation of one T-SQL statement into SQLite SQL (the engine runs it, see Engine.vb).
Imports System.Text
Imports System.Globalization

''' <summary>
''' Lexes T-SQL into tokens, groups parentheses into a node tree, parses batches into statements and
''' rewrites each SQL statement as SQLite text: + becomes tsadd, variables become casts of bound
''' parameters, built-in functions map to SQLite or the ts* functions, and result columns are typed
''' by inference. Tr.Run applies the CREATE TABLE, DROP and UPDATE/DELETE ... FROM rewrites before
''' Level emits the text.
''' </summary>
Friend Enum TK
    Word
    QId
    Var
    Str
    Num
    Op
    LP
    RP
    Comma
    Dot
    Semi
    Raw
End Enum

Friend Class Tok
    Public K As TK
    Public T As String
    Public U As String
    Sub New(k As TK, t As String)
        Me.K = k : Me.T = t : U = If(k = TK.Word, t.ToUpperInvariant(), "")
    End Sub
    Function IsW(ParamArray ws As String()) As Boolean
        Return K = TK.Word AndAlso Array.IndexOf(ws, U) >= 0
    End Function
    Function IsOp(o As String) As Boolean
        Return K = TK.Op AndAlso T = o
    End Function
End Class

''' <summary>A token, or a parenthesised group of nodes.</summary>
Friend Class Nd
    Public T As Tok
    Public Kids As List(Of Nd)
    Function IsW(ParamArray ws As String()) As Boolean
        Return Kids Is Nothing AndAlso T.IsW(ws)
    End Function
    Function IsK(k As TK) As Boolean
        Return Kids Is Nothing AndAlso T.K = k
    End Function
End Class

''' <summary>A T-SQL data type.</summary>
Friend Class TsType
    Public Name As String = "NVARCHAR"
    Public P As Integer = 18, S As Integer = 0, Len As Integer = -1
    Shared Function Make(name As String, Optional args As List(Of String) = Nothing) As TsType
        Dim t As New TsType With {.Name = name.ToUpperInvariant()}
        Select Case t.Name
            Case "INTEGER" : t.Name = "INT"
            Case "NUMERIC" : t.Name = "DECIMAL"
            Case "MONEY" : t.Name = "DECIMAL" : t.P = 19 : t.S = 4
            Case "SMALLMONEY" : t.Name = "DECIMAL" : t.P = 10 : t.S = 4
            Case "REAL" : t.Name = "FLOAT"
            ' SMALLDATETIME is treated as DATETIME, so its values are not rounded to the minute as
            ' SQL Server does.
            Case "SMALLDATETIME" : t.Name = "DATETIME"
        End Select
        If args IsNot Nothing AndAlso args.Count > 0 Then
            If t.Name = "DECIMAL" Then
                t.P = CInt(args(0)) : t.S = If(args.Count > 1, CInt(args(1)), 0)
            ElseIf t.IsChar AndAlso args(0).ToUpperInvariant() <> "MAX" Then
                t.Len = CInt(args(0))
            End If
        End If
        Return t
    End Function
    Shared Function Dec(p As Integer, s As Integer) As TsType
        Return New TsType With {.Name = "DECIMAL", .P = p, .S = s}
    End Function
    ReadOnly Property IsChar As Boolean
        Get
            Return Name.Contains("CHAR") OrElse Name.Contains("TEXT")
        End Get
    End Property
    ReadOnly Property IsDate As Boolean
        Get
            Return Name = "DATETIME" OrElse Name = "DATE"
        End Get
    End Property
    ReadOnly Property IsInt As Boolean
        Get
            Return Name = "INT" OrElse Name = "BIGINT" OrElse Name = "SMALLINT" OrElse Name = "TINYINT" OrElse Name = "BIT"
        End Get
    End Property
    ReadOnly Property IsNum As Boolean
        Get
            Return IsInt OrElse Name = "DECIMAL" OrElse Name = "FLOAT"
        End Get
    End Property
    ''' <summary>SQLite affinity word used in CAST.</summary>
    Function Aff() As String
        ' DECIMAL maps to REAL, so decimal values are held as double-precision floats and can lose
        ' digits beyond about 15 significant ones that SQL Server's exact decimal keeps.
        Return If(IsInt, "INTEGER", If(IsNum, "REAL", "TEXT"))
    End Function
    ''' <summary>Declared type of a SQLite column: keeps the T-SQL type and gives the affinity.</summary>
    Function Decl() As String
        Dim a = If(IsInt, "INT", If(IsNum, "REAL", "TEXT"))
        Dim args = If(Name = "DECIMAL", "(" & P & "," & S & ")", If(Len > 0, "(" & Len & ")", ""))
        Return "X_" & Name & " " & a & args & If(IsChar, " COLLATE TSQL", If(IsDate, " COLLATE TSDATE", ""))
    End Function
    Function Spec() As String
        Return Name & If(Name = "DECIMAL", "(" & P & "," & S & ")", If(Len > 0, "(" & Len & ")", ""))
    End Function
    Shared Function FromDecl(d As String) As TsType
        If d Is Nothing OrElse Not d.StartsWith("X_", StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Dim sp = d.IndexOf(" "c), name = If(sp < 0, d.Substring(2), d.Substring(2, sp - 2))
        Dim lp = d.IndexOf("("c), args As List(Of String) = Nothing
        If lp > 0 Then args = d.Substring(lp + 1, d.IndexOf(")"c) - lp - 1).Split(","c).Select(Function(x) x.Trim()).ToList()
        Return Make(name, args)
    End Function
    Shared Function FromSpec(s As String) As TsType
        Dim lp = s.IndexOf("("c)
        If lp < 0 Then Return Make(s.Trim())
        Return Make(s.Substring(0, lp).Trim(), s.Substring(lp + 1, s.IndexOf(")"c) - lp - 1).Split(","c).Select(Function(x) x.Trim()).ToList())
    End Function
    ''' <summary>Type name sent to the client (see ResultColumn).</summary>
    Function ClientName() As String
        Select Case Name
            Case "INT", "BIGINT", "SMALLINT", "TINYINT", "BIT" : Return Name.ToLowerInvariant()
            Case "DECIMAL" : Return "decimal"
            Case "FLOAT" : Return "float"
            Case "DATETIME", "DATE" : Return "datetime"
            Case Else : Return "nvarchar"
        End Select
    End Function
    Function Rank() As Integer
        If IsDate Then Return 5
        If Name = "FLOAT" Then Return 4
        If Name = "DECIMAL" Then Return 3
        If IsInt Then Return 2
        Return 1
    End Function
End Class

''' <summary>One parsed T-SQL statement of a batch or a procedure body.</summary>
Friend Class St
    Public Kind As String
    Public Toks As List(Of Tok)
    Public Body As List(Of St)
    Public Els As List(Of St)
    Public Name As String
    Public Decls As List(Of Object())    ' {var, TsType, init toks}
    Public Args As List(Of Object())     ' {param name or Nothing, value toks, isOutput}
End Class

Friend Class TsError
    Inherits Exception
    Public Number As Integer
    Sub New(msg As String, Optional num As Integer = 50000)
        MyBase.New(msg) : Number = num
    End Sub
End Class

Friend Module TSql
    Friend ReadOnly StmtKw As New HashSet(Of String)({"SELECT", "INSERT", "UPDATE", "DELETE", "DECLARE", "SET", "IF", "ELSE", "WHILE", "BEGIN", "END",
        "RETURN", "EXEC", "EXECUTE", "PRINT", "RAISERROR", "TRUNCATE", "COMMIT", "ROLLBACK", "CREATE", "DROP", "ALTER", "BREAK", "CONTINUE", "USE", "GOTO"})

    Function Lex(s As String) As List(Of Tok)
        Dim r As New List(Of Tok), i = 0, n = s.Length
        Do While i < n
            Dim c = s(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                Do While i < n AndAlso s(i) <> vbLf : i += 1 : Loop
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                Dim e = s.IndexOf("*/", i + 2) : i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder : i += 1
                Do While i < n
                    If s(i) = "'"c Then
                        If i + 1 < n AndAlso s(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            i += 1 : Exit Do
                        End If
                    Else
                        sb.Append(s(i)) : i += 1
                    End If
                Loop
                r.Add(New Tok(TK.Str, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                ' A bracketed name ends at its first ']', so the ']]' escape that SQL Server
                ' accepts inside brackets is not read.
                Dim e = s.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If e < 0 Then Throw New TsError("Unclosed quotation mark.", 105)
                r.Add(New Tok(TK.QId, s.Substring(i + 1, e - i - 1))) : i = e + 1
            ElseIf c = "@"c OrElse c = "#"c OrElse c = "_"c OrElse Char.IsLetter(c) Then
                Dim j = i + 1
                Do While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "@"c OrElse s(j) = "#"c OrElse s(j) = "$"c) : j += 1 : Loop
                Dim w = s.Substring(i, j - i)
                r.Add(If(c = "@"c, New Tok(TK.Var, w.ToUpperInvariant()), New Tok(TK.Word, w)))
                i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                Dim j = i
                Do While j < n AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c) : j += 1 : Loop
                If j + 1 < n AndAlso (s(j) = "e"c OrElse s(j) = "E"c) AndAlso (Char.IsDigit(s(j + 1)) OrElse s(j + 1) = "-"c OrElse s(j + 1) = "+"c) Then
                    j += 2
                    Do While j < n AndAlso Char.IsDigit(s(j)) : j += 1 : Loop
                End If
                r.Add(New Tok(TK.Num, s.Substring(i, j - i))) : i = j
            Else
                Select Case c
                    Case "("c : r.Add(New Tok(TK.LP, "("))
                    Case ")"c : r.Add(New Tok(TK.RP, ")"))
                    Case ","c : r.Add(New Tok(TK.Comma, ","))
                    Case "."c : r.Add(New Tok(TK.Dot, "."))
                    Case ";"c : r.Add(New Tok(TK.Semi, ";"))
                    Case Else
                        Dim two = If(i + 1 < n, s.Substring(i, 2), "")
                        If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" Then
                            r.Add(New Tok(TK.Op, two)) : i += 1
                        Else
                            r.Add(New Tok(TK.Op, c.ToString()))
                        End If
                End Select
                i += 1
            End If
        Loop
        Return r
    End Function

    Function Tree(t As List(Of Tok), ByRef i As Integer, Optional inner As Boolean = False) As List(Of Nd)
        Dim r As New List(Of Nd)
        Do While i < t.Count
            Dim k = t(i)
            If k.K = TK.RP Then
                If inner Then i += 1 : Return r
                Throw New TsError("Incorrect syntax near ')'.", 102)
            End If
            i += 1
            If k.K = TK.LP Then r.Add(New Nd With {.T = k, .Kids = Tree(t, i, True)}) Else r.Add(New Nd With {.T = k})
        Loop
        If inner Then Throw New TsError("Incorrect syntax: missing ')'.", 102)
        Return r
    End Function
    Function Tree(t As List(Of Tok)) As List(Of Nd)
        Return Tree(t, 0)
    End Function

    ''' <summary>Splits a node list at top-level commas.</summary>
    Function SplitComma(L As List(Of Nd)) As List(Of List(Of Nd))
        Dim r As New List(Of List(Of Nd)), cur As New List(Of Nd)
        For Each n In L
            If n.IsK(TK.Comma) Then r.Add(cur) : cur = New List(Of Nd) Else cur.Add(n)
        Next
        If cur.Count > 0 OrElse r.Count > 0 Then r.Add(cur)
        Return r
    End Function

    Function QI(s As String) As String
        ' Back-quoted: SQLite takes an unknown "name" for a string literal, `name` is an error as on SQL Server.
        Return "`" & s.Replace("`", "``") & "`"
    End Function
    Function QS(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ''' <summary>Type written as nodes: NAME or NAME(args).</summary>
    Function TypeOfNodes(L As List(Of Nd), Optional start As Integer = 0) As TsType
        If start >= L.Count Then Throw New TsError("Type expected.", 102)
        Dim args As List(Of String) = Nothing
        If start + 1 < L.Count AndAlso L(start + 1).Kids IsNot Nothing Then
            args = SplitComma(L(start + 1).Kids).Select(Function(a) String.Concat(a.Select(Function(x) x.T.T))).ToList()
        End If
        Return TsType.Make(L(start).T.T, args)
    End Function

    Function Flat(L As IEnumerable(Of Nd)) As List(Of Tok)
        Dim r As New List(Of Tok)
        For Each n In L
            r.Add(n.T)
            If n.Kids IsNot Nothing Then r.AddRange(Flat(n.Kids)) : r.Add(New Tok(TK.RP, ")"))
        Next
        Return r
    End Function
End Module

''' <summary>Parses a batch or a procedure body into statements.</summary>
Friend Class Parser
    Private ReadOnly t As List(Of Tok)
    Private p As Integer
    Sub New(toks As List(Of Tok), Optional start As Integer = 0)
        t = toks : p = start
    End Sub
    Function ParseAll() As List(Of St)
        Dim r As New List(Of St)
        Do While p < t.Count
            If t(p).K = TK.Semi Then p += 1 : Continue Do
            r.Add(One())
        Loop
        Return r
    End Function
    Private Function Cur() As Tok
        Return If(p < t.Count, t(p), New Tok(TK.Semi, ""))
    End Function
    Private Function Err() As TsError
        Return New TsError("Incorrect syntax near '" & Cur().T & "'.", 102)
    End Function
    Private Function One() As St
        Do While Cur().K = TK.Semi AndAlso p < t.Count : p += 1 : Loop
        Dim k = Cur()
        If k.K <> TK.Word Then Throw Err()
        Dim s As New St With {.Kind = k.U}
        Select Case k.U
            Case "BEGIN"
                p += 1
                If Cur().IsW("TRAN", "TRANSACTION") Then p += 1 : SkipName() : s.Kind = "BEGINTRAN" : Return s
                s.Kind = "BLOCK" : s.Body = New List(Of St)
                Do
                    Do While p < t.Count AndAlso Cur().K = TK.Semi : p += 1 : Loop
                    If p >= t.Count Then Throw New TsError("Incorrect syntax: BEGIN without END.", 102)
                    If Cur().IsW("END") Then p += 1 : Exit Do
                    s.Body.Add(One())
                Loop
            Case "IF", "WHILE"
                p += 1 : s.Toks = Expr(False)
                s.Body = New List(Of St) From {One()}
                If k.U = "IF" Then
                    Dim q = p
                    Do While q < t.Count AndAlso t(q).K = TK.Semi : q += 1 : Loop
                    If q < t.Count AndAlso t(q).IsW("ELSE") Then p = q + 1 : s.Els = New List(Of St) From {One()}
                End If
            Case "DECLARE"
                p += 1 : s.Decls = New List(Of Object())
                Do
                    If Cur().K <> TK.Var Then Throw Err()
                    Dim v = Cur().T : p += 1
                    If Cur().IsW("AS") Then p += 1
                    If Cur().IsW("CURSOR", "TABLE") Then Throw New TsError("DECLARE " & Cur().U & " is not supported by the stand-in.")
                    Dim tn = Cur().T : p += 1
                    Dim args As List(Of String) = Nothing
                    If Cur().K = TK.LP Then
                        args = New List(Of String) : p += 1
                        Do While Cur().K <> TK.RP
                            If Cur().K <> TK.Comma Then args.Add(Cur().T)
                            p += 1
                        Loop
                        p += 1
                    End If
                    Dim init As List(Of Tok) = Nothing
                    If Cur().IsOp("=") Then p += 1 : init = Expr(True)
                    s.Decls.Add(New Object() {v, TsType.Make(tn, args), init})
                    If Cur().K = TK.Comma Then p += 1 Else Exit Do
                Loop
            Case "SET"
                p += 1
                If Cur().K = TK.Var Then
                    s.Name = Cur().T : p += 1
                    Dim op = Cur().T : p += 1
                    s.Toks = Expr(False)
                    ' Only plain '=' is accepted, while SQL Server also accepts compound forms
                    ' such as SET @x += 1.
                    If op <> "=" Then Throw Err()
                Else
                    s.Kind = "SETOPT" : s.Name = Cur().U : p += 1
                    s.Toks = Expr(False)
                End If
            Case "RETURN"
                p += 1
                If p < t.Count AndAlso Cur().K <> TK.Semi AndAlso Not (Cur().K = TK.Word AndAlso StmtKw.Contains(Cur().U)) Then s.Toks = Expr(False)
            Case "EXEC", "EXECUTE"
                s.Kind = "EXEC" : p += 1
                If Cur().K = TK.LP Then
                    s.Kind = "EXECSTR" : p += 1
                    Dim d = 0, a = p
                    Do While p < t.Count AndAlso Not (t(p).K = TK.RP AndAlso d = 0)
                        If t(p).K = TK.LP Then d += 1 Else If t(p).K = TK.RP Then d -= 1
                        p += 1
                    Loop
                    s.Toks = t.GetRange(a, p - a) : p += 1
                    Return s
                End If
                Do
                    If Cur().K = TK.Word OrElse Cur().K = TK.QId Then s.Name = Cur().T : p += 1 Else Throw Err()
                    If Cur().K = TK.Dot Then p += 1 Else Exit Do
                Loop
                s.Args = New List(Of Object())
                Do While p < t.Count AndAlso Cur().K <> TK.Semi AndAlso Not (Cur().K = TK.Word AndAlso StmtKw.Contains(Cur().U))
                    Dim nm As String = Nothing
                    If Cur().K = TK.Var AndAlso p + 1 < t.Count AndAlso t(p + 1).IsOp("=") Then nm = Cur().T : p += 2
                    Dim a = p
                    Do While p < t.Count AndAlso t(p).K <> TK.Comma AndAlso t(p).K <> TK.Semi AndAlso Not t(p).IsW("OUTPUT", "OUT") AndAlso Not (t(p).K = TK.Word AndAlso StmtKw.Contains(t(p).U))
                        p += 1
                    Loop
                    Dim v = t.GetRange(a, p - a), isOut = False
                    If Cur().IsW("OUTPUT", "OUT") Then isOut = True : p += 1
                    s.Args.Add(New Object() {nm, v, isOut})
                    If Cur().K = TK.Comma Then p += 1 Else Exit Do
                Loop
            Case "RAISERROR"
                p += 1
                If Cur().K <> TK.LP Then Throw Err()
                Dim d = 0, a = p + 1
                Do
                    If t(p).K = TK.LP Then d += 1 Else If t(p).K = TK.RP Then d -= 1
                    p += 1
                Loop While d > 0
                s.Toks = t.GetRange(a, p - a - 1)
            Case "COMMIT", "ROLLBACK"
                p += 1
                If Cur().IsW("TRAN", "TRANSACTION") Then p += 1
                SkipName()
            Case "BREAK"
                p += 1
            Case "SELECT", "INSERT", "UPDATE", "DELETE", "TRUNCATE", "CREATE", "DROP"
                s.Kind = "SQL"
                Dim e = StmtEnd(p)
                s.Toks = t.GetRange(p, e - p) : p = e
            Case Else
                Throw Err()
        End Select
        Return s
    End Function
    Private Sub SkipName()
        If (Cur().K = TK.Word AndAlso Not StmtKw.Contains(Cur().U)) OrElse Cur().K = TK.Var Then p += 1
    End Sub
    ''' <summary>An expression or condition: up to the next statement keyword at depth 0 (outside CASE).</summary>
    Private Function Expr(stopComma As Boolean) As List(Of Tok)
        Dim a = p, d = 0, cd = 0
        Do While p < t.Count
            Dim k = t(p)
            If k.K = TK.LP Then
                d += 1
            ElseIf k.K = TK.RP Then
                If d = 0 Then Exit Do
                d -= 1
            ElseIf d = 0 Then
                If k.K = TK.Semi OrElse (stopComma AndAlso k.K = TK.Comma) Then Exit Do
                If k.IsW("CASE") Then
                    cd += 1
                ElseIf k.IsW("END") AndAlso cd > 0 Then
                    cd -= 1
                ElseIf k.K = TK.Word AndAlso cd = 0 AndAlso StmtKw.Contains(k.U) Then
                    Exit Do
                ElseIf k.IsW("ELSE") AndAlso cd = 0 Then
                    Exit Do
                End If
            End If
            p += 1
        Loop
        Return t.GetRange(a, p - a)
    End Function
    ''' <summary>End of a DML/DDL statement starting at i.</summary>
    Private Function StmtEnd(i As Integer) As Integer
        Dim first = t(i).U, d = 0, cd = 0, sawSet = False, sawSel = False, sawVal = False
        Dim prev As Tok = t(i)
        Dim j = i + 1
        Do While j < t.Count
            Dim k = t(j)
            If k.K = TK.LP Then
                d += 1
            ElseIf k.K = TK.RP Then
                If d = 0 Then Return j
                d -= 1
            ElseIf d = 0 Then
                If k.K = TK.Semi Then Return j
                If k.K = TK.Word Then
                    Select Case k.U
                        Case "CASE" : cd += 1
                        Case "END" : If cd > 0 Then cd -= 1 Else Return j
                        Case "ELSE" : If cd = 0 Then Return j
                        Case "VALUES" : sawVal = True
                        Case "SELECT"
                            If Not prev.IsW("UNION", "ALL", "EXCEPT", "INTERSECT") Then
                                If first = "INSERT" AndAlso Not sawSel AndAlso Not sawVal Then sawSel = True Else Return j
                            End If
                        Case "SET"
                            If first = "UPDATE" AndAlso Not sawSet Then sawSet = True Else Return j
                        Case Else
                            If StmtKw.Contains(k.U) Then Return j
                    End Select
                End If
                prev = k
            End If
            j += 1
        Loop
        Return j
    End Function
End Class

''' <summary>A select-list item of the outermost SELECT: its column name and its expression.</summary>
Friend Class SelItem
    Public Name As String = ""
    Public Expr As List(Of Nd)
    Public Star As Boolean
End Class

''' <summary>Translates one T-SQL statement into SQLite SQL.</summary>
Friend Class Tr
    Private ReadOnly S As SqlSession
    Private ReadOnly Vars As Scope
    Public Used As New HashSet(Of String)
    Public Items As List(Of SelItem)
    Public Cats As New HashSet(Of String)
    ''' <summary>Select-list expressions of the statement's derived tables (FROM (SELECT ...) X), by column name.</summary>
    Private ReadOnly Derived As New Dictionary(Of String, List(Of Nd))(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly Kw As New HashSet(Of String)({"SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "IN", "IS", "NULL", "LIKE", "BETWEEN",
        "EXISTS", "CASE", "WHEN", "THEN", "ELSE", "END", "AS", "ON", "JOIN", "LEFT", "RIGHT", "INNER", "OUTER", "FULL", "CROSS", "GROUP", "ORDER",
        "BY", "HAVING", "UNION", "ALL", "DISTINCT", "INSERT", "INTO", "VALUES", "UPDATE", "SET", "DELETE", "ASC", "DESC", "ESCAPE", "TABLE",
        "CREATE", "DROP", "EXCEPT", "INTERSECT", "LIMIT", "INDEX", "UNIQUE", "IF", "COLLATE", "TOP"})

    Sub New(s As SqlSession, v As Scope)
        Me.S = s : Vars = v
    End Sub

    Function Run(toks As List(Of Tok)) As String
        Dim L = Tree(toks)
        If L.Count > 2 AndAlso L(0).IsW("CREATE") AndAlso L(1).IsW("TABLE") Then Return CreateTable(L)
        ' IF EXISTS is added to every DROP TABLE, so dropping a missing table succeeds where SQL
        ' Server raises an error.
        If L.Count > 2 AndAlso L(0).IsW("DROP") AndAlso L(1).IsW("TABLE") AndAlso Not L(2).IsW("IF") Then L.InsertRange(2, {W("IF"), W("EXISTS")})
        If L.Count > 3 AndAlso L(0).IsW("UPDATE", "DELETE") Then L = JoinDml(L)
        FindDerived(L)
        Return Level(L, True)
    End Function

    Private Sub FindDerived(L As List(Of Nd))
        Dim inFrom = False
        For Each n In L
            If n.Kids Is Nothing Then
                If n.IsW("FROM", "JOIN") Then inFrom = True Else If n.IsW("WHERE", "ON", "GROUP", "ORDER", "HAVING", "UNION") Then inFrom = False
                Continue For
            End If
            If inFrom AndAlso n.Kids.Count > 0 AndAlso n.Kids(0).IsW("SELECT") Then
                Dim sub1 As New Tr(S, Vars)
                sub1.DoSelect(New List(Of Nd)(n.Kids), 0, True)
                For Each it In sub1.Items
                    If it.Name <> "" AndAlso Not Derived.ContainsKey(it.Name) Then Derived(it.Name) = it.Expr
                Next
            End If
            FindDerived(n.Kids)
        Next
    End Sub

    ''' <summary>
    ''' SQL Server's UPDATE X SET ... FROM T X JOIN ... / DELETE X FROM T X JOIN ...: the target row is found
    ''' through its rowid, values come from a correlated subquery over the same FROM and WHERE
    ''' (UPDATE T AS __u SET (c, ..) = (SELECT e, .. FROM .. WHERE .. AND X.rowid = __u.rowid) WHERE __u.rowid IN (SELECT X.rowid ...)).
    ''' </summary>
    Private Function JoinDml(L As List(Of Nd)) As List(Of Nd)
        Dim upd = L(0).IsW("UPDATE")
        Dim a = If(Not upd AndAlso L(1).IsW("FROM"), 2, 1)
        Dim setI = If(upd, L.FindIndex(Function(n) n.IsW("SET")), a)
        If setI < 0 Then Return L
        Dim fromI = L.FindIndex(setI + If(upd, 1, 0), Function(n) n.IsW("FROM"))
        If fromI < 0 Then Return L
        Dim whereI = L.FindIndex(fromI, Function(n) n.IsW("WHERE"))
        If whereI < 0 Then whereI = L.Count
        Dim tgt = L.GetRange(a, If(upd, setI, fromI) - a).TakeWhile(Function(n) n.Kids Is Nothing).ToList()
        Dim tname = tgt.Last().T.T
        Dim F = L.GetRange(fromI + 1, whereI - fromI - 1), Wh = L.Skip(whereI + 1).ToList()
        Dim real As List(Of Nd) = Nothing, corr = tname
        For k = 0 To F.Count - 1
            If Not (k = 0 OrElse F(k - 1).IsK(TK.Comma) OrElse F(k - 1).IsW("JOIN")) OrElse F(k).Kids IsNot Nothing Then Continue For
            Dim e = k + 1
            Do While e + 1 < F.Count AndAlso F(e).IsK(TK.Dot) : e += 2 : Loop
            Dim nm = F.GetRange(k, e - k), al = If(e < F.Count AndAlso F(e).IsW("AS"), e + 1, e)
            Dim alias1 = If(al < F.Count AndAlso (F(al).IsK(TK.QId) OrElse (F(al).IsK(TK.Word) AndAlso Not Kw.Contains(F(al).T.U))), F(al).T.T, Nothing)
            If String.Equals(If(alias1, nm.Last().T.T), tname, StringComparison.OrdinalIgnoreCase) Then real = nm : Exit For
        Next
        If real Is Nothing Then
            real = tgt
            F.Add(New Nd With {.T = New Tok(TK.Comma, ",")}) : F.AddRange(tgt)
        End If
        Dim G = Function(kids As List(Of Nd)) New Nd With {.T = New Tok(TK.LP, "("), .Kids = kids}
        Dim rid = RawNd(QI(corr) & ".rowid")
        Dim inner As New List(Of Nd) From {W("SELECT"), rid, W("FROM")}
        inner.AddRange(F)
        If Wh.Count > 0 Then inner.Add(W("WHERE")) : inner.AddRange(Wh)
        Dim r As New List(Of Nd)
        If Not upd Then
            r.Add(W("DELETE")) : r.Add(W("FROM")) : r.AddRange(real)
            r.AddRange({W("WHERE"), RawNd("rowid"), W("IN"), G(inner)})
            Return r
        End If
        Dim cols As New List(Of Nd), vals As New List(Of Nd) From {W("SELECT")}
        For Each it In SplitComma(L.GetRange(setI + 1, fromI - setI - 1))
            Dim o = it.FindIndex(Function(n) n.Kids Is Nothing AndAlso n.T.IsOp("="))
            If o < 1 OrElse it(0).IsK(TK.Var) Then Throw New TsError("UPDATE ... FROM: only SET column = expression is supported by the stand-in.")
            If cols.Count > 0 Then cols.Add(New Nd With {.T = New Tok(TK.Comma, ",")}) : vals.Add(New Nd With {.T = New Tok(TK.Comma, ",")})
            cols.Add(it(o - 1))
            vals.Add(G(it.Skip(o + 1).ToList()))
        Next
        vals.Add(W("FROM")) : vals.AddRange(F) : vals.Add(W("WHERE"))
        If Wh.Count > 0 Then vals.Add(G(Wh)) : vals.Add(W("AND"))
        vals.AddRange({rid, RawNd("= __u.rowid")})
        r.Add(W("UPDATE")) : r.AddRange(real)
        r.AddRange({RawNd("AS __u"), W("SET"), G(cols), New Nd With {.T = New Tok(TK.Op, "=")}, G(vals), W("WHERE"), RawNd("__u.rowid"), W("IN"), G(inner)})
        Return r
    End Function

    Private Shared Function W(s As String) As Nd
        Return New Nd With {.T = New Tok(TK.Word, s)}
    End Function
    Private Shared Function RawNd(s As String) As Nd
        Return New Nd With {.T = New Tok(TK.Raw, s)}
    End Function

    Private Class Un
        Public Txt As String, Opnd As Boolean, Op As String
        Sub New(t As String, o As Boolean, Optional op As String = Nothing)
            Txt = t : Opnd = o : Me.Op = op
        End Sub
    End Class

    Function Level(src As List(Of Nd), top As Boolean) As String
        Dim L As New List(Of Nd)(src)
        If L.Count > 1 Then
            If L(0).IsW("DELETE") AndAlso Not L(1).IsW("FROM") Then L.Insert(1, W("FROM"))
            If L(0).IsW("INSERT") AndAlso Not L(1).IsW("INTO") Then L.Insert(1, W("INTO"))
            If L(0).IsW("TRUNCATE") AndAlso L(1).IsW("TABLE") Then L(0) = W("DELETE") : L(1) = W("FROM")
        End If
        Dim i0 = 0
        Do While i0 < L.Count
            If L(i0).IsW("SELECT") Then DoSelect(L, i0, top AndAlso Items Is Nothing)
            i0 += 1
        Loop
        ' units
        Dim U As New List(Of Un)
        Dim i = 0
        Do While i < L.Count
            Dim nd = L(i)
            If nd.Kids IsNot Nothing Then
                U.Add(New Un("(" & Level(nd.Kids, False) & ")", True)) : i += 1 : Continue Do
            End If
            Dim k = nd.T
            Select Case k.K
                Case TK.Raw : U.Add(New Un(k.T, False))
                Case TK.Str : U.Add(New Un(QS(k.T), True))
                Case TK.Num : U.Add(New Un(k.T, True))
                Case TK.Var : U.Add(New Un(VarRef(k.T), True))
                Case TK.Op
                    U.Add(New Un(k.T, False, k.T))
                Case TK.Comma : U.Add(New Un(",", False))
                Case TK.Semi, TK.Dot
                Case TK.Word, TK.QId
                    If k.K = TK.Word AndAlso k.U = "CASE" Then
                        Dim d = 0, j = i
                        Do
                            If L(j).IsW("CASE") Then d += 1 Else If L(j).IsW("END") Then d -= 1
                            j += 1
                        Loop While d > 0 AndAlso j < L.Count
                        ' A CASE has the type of its highest-precedence branch; as a number it is compared with text as a number.
                        Dim ct = Infer(L.GetRange(i, j - i)), cs = "CASE " & Level(L.GetRange(i + 1, j - i - 2), False) & " END"
                        U.Add(New Un(If(ct IsNot Nothing AndAlso ct.IsNum, "CAST(" & cs & " AS " & ct.Aff() & ")", cs), True))
                        i = j : Continue Do
                    End If
                    Dim isFn = i + 1 < L.Count AndAlso L(i + 1).Kids IsNot Nothing
                    If k.K = TK.Word AndAlso Kw.Contains(k.U) AndAlso Not (isFn AndAlso (k.U = "LEFT" OrElse k.U = "RIGHT")) Then
                        U.Add(New Un(k.U, k.U = "NULL")) : i += 1 : Continue Do
                    End If
                    Dim parts As New List(Of String) From {k.T}
                    Dim afterInto = i > 0 AndAlso L(i - 1).IsW("INTO")
                    i += 1
                    Do While i < L.Count AndAlso L(i).IsK(TK.Dot)
                        i += 1
                        If i < L.Count AndAlso (L(i).IsK(TK.Word) OrElse L(i).IsK(TK.QId)) Then
                            parts.Add(L(i).T.T) : i += 1
                        ElseIf i < L.Count AndAlso L(i).Kids Is Nothing AndAlso L(i).T.IsOp("*") Then
                            parts.Add("*") : i += 1
                        Else
                            parts.Add("")
                        End If
                    Loop
                    If i < L.Count AndAlso L(i).Kids IsNot Nothing AndAlso k.K = TK.Word AndAlso Not afterInto Then
                        U.Add(New Un(Func(parts, L(i).Kids), True)) : i += 1
                    Else
                        U.Add(New Un(NameRef(parts), True))
                    End If
                    Continue Do
            End Select
            i += 1
        Loop
        ' + and - chains: tsadd adds numbers and joins strings, as SQL Server decides by operand types
        Dim out As New StringBuilder, p = 0
        Do While p < U.Count
            If TermStart(U, p) Then
                Dim acc = Term(U, p)
                Do While p + 1 < U.Count AndAlso (U(p).Op = "+" OrElse U(p).Op = "-") AndAlso TermStart(U, p + 1)
                    Dim op = U(p).Op : p += 1
                    Dim t2 = Term(U, p)
                    acc = If(op = "+", "tsadd(" & acc & ", " & t2 & ")", acc & " - " & t2)
                Loop
                out.Append(acc).Append(" "c)
            Else
                out.Append(U(p).Txt).Append(" "c) : p += 1
            End If
        Loop
        Return out.ToString().TrimEnd()
    End Function

    Private Shared Function TermStart(U As List(Of Un), p As Integer) As Boolean
        If p >= U.Count Then Return False
        If U(p).Opnd Then Return True
        Return (U(p).Op = "-" OrElse U(p).Op = "+") AndAlso (p = 0 OrElse Not U(p - 1).Opnd) AndAlso TermStart(U, p + 1)
    End Function
    Private Shared Function Term(U As List(Of Un), ByRef p As Integer) As String
        Dim sb As New StringBuilder
        Do
            Do While Not U(p).Opnd
                If U(p).Op <> "+" Then sb.Append(U(p).Txt)
                p += 1
            Loop
            sb.Append(U(p).Txt) : p += 1
            If p + 1 < U.Count AndAlso (U(p).Op = "*" OrElse U(p).Op = "/" OrElse U(p).Op = "%") AndAlso TermStart(U, p + 1) Then
                sb.Append(" " & U(p).Txt & " ") : p += 1
            Else
                Exit Do
            End If
        Loop
        Return sb.ToString()
    End Function

    Private Shared Function IsEndOfList(n As Nd) As Boolean
        Return n.IsW("FROM", "INTO", "WHERE", "UNION", "GROUP", "ORDER", "HAVING", "EXCEPT", "INTERSECT") OrElse n.IsK(TK.Semi)
    End Function

    Private Sub DoSelect(L As List(Of Nd), i As Integer, capture As Boolean)
        Dim j = i + 1
        If j < L.Count AndAlso L(j).IsW("DISTINCT", "ALL") Then j += 1
        Dim lim As String = Nothing
        If j + 1 < L.Count AndAlso L(j).IsW("TOP") Then
            lim = L(j + 1).T.T
            L.RemoveRange(j, 2)
        End If
        Dim e = j
        Do While e < L.Count AndAlso Not IsEndOfList(L(e)) : e += 1 : Loop
        Dim its = SplitComma(L.GetRange(j, e - j))
        Dim rebuilt As New List(Of Nd), sel As New List(Of SelItem)
        For Each it In its
            If it.Count >= 3 AndAlso (it(0).IsK(TK.Word) OrElse it(0).IsK(TK.QId) OrElse it(0).IsK(TK.Str)) AndAlso Not Kw.Contains(it(0).T.U) AndAlso it(1).Kids Is Nothing AndAlso it(1).T.IsOp("=") Then
                Dim nm = it(0)
                it = it.GetRange(2, it.Count - 2) : it.Add(W("AS")) : it.Add(New Nd With {.T = New Tok(TK.QId, nm.T.T)})
            End If
            If rebuilt.Count > 0 Then rebuilt.Add(New Nd With {.T = New Tok(TK.Comma, ",")})
            rebuilt.AddRange(it)
            If capture Then sel.Add(MakeItem(it))
        Next
        L.RemoveRange(j, e - j) : L.InsertRange(j, rebuilt)
        If capture Then Items = sel
        If lim IsNot Nothing Then
            Dim k = j + rebuilt.Count
            Do While k < L.Count AndAlso Not L(k).IsW("UNION", "EXCEPT", "INTERSECT") : k += 1 : Loop
            L.Insert(k, RawNd("LIMIT " & lim))
        End If
    End Sub

    Private Shared Function MakeItem(it As List(Of Nd)) As SelItem
        Dim r As New SelItem With {.Expr = it}
        Dim n = it.Count
        If n = 0 Then Return r
        Dim last = it(n - 1)
        If last.Kids Is Nothing AndAlso last.T.IsOp("*") Then r.Star = True : Return r
        If n >= 2 AndAlso it(n - 2).IsW("AS") Then
            r.Name = last.T.T : r.Expr = it.GetRange(0, n - 2)
        ElseIf n >= 2 AndAlso (last.IsK(TK.QId) OrElse last.IsK(TK.Str) OrElse (last.IsK(TK.Word) AndAlso Not Kw.Contains(last.T.U))) AndAlso
                Not it(n - 2).IsK(TK.Dot) AndAlso Not it(n - 2).IsK(TK.Op) Then
            r.Name = last.T.T : r.Expr = it.GetRange(0, n - 1)
        ElseIf (last.IsK(TK.Word) OrElse last.IsK(TK.QId)) AndAlso it.All(Function(x) x.IsK(TK.Word) OrElse x.IsK(TK.QId) OrElse x.IsK(TK.Dot)) Then
            r.Name = last.T.T
        End If
        Return r
    End Function

    Private Function VarRef(v As String) As String
        Select Case v
            Case "@@ROWCOUNT" : Used.Add("@__ROWCOUNT") : Return "@__ROWCOUNT"
            Case "@@TRANCOUNT" : Used.Add("@__TRANCOUNT") : Return "@__TRANCOUNT"
        End Select
        Dim t = If(Vars Is Nothing, Nothing, Vars.TypeFor(v))
        If t Is Nothing Then Throw New TsError("Must declare the scalar variable """ & v & """.", 137)
        Used.Add(v)
        Return "CAST(" & SqlName(v) & " AS " & t.Aff() & ")"
    End Function
    Shared Function SqlName(v As String) As String
        Dim sb As New StringBuilder("@")
        For Each c In v.TrimStart("@"c)
            sb.Append(If(Char.IsLetterOrDigit(c) AndAlso c < ChrW(128), c, "_"c))
        Next
        Return sb.ToString()
    End Function

    Private Function NameRef(parts As List(Of String)) As String
        Dim n = parts.Count
        If parts(n - 1) = "*" Then Return String.Join(".", parts.Take(n - 1).Select(AddressOf QI)) & ".*"
        If n >= 3 AndAlso (parts(n - 2) = "" OrElse parts(n - 2).ToUpperInvariant() = "DBO") Then
            Dim cat = S.Eng.Canon(parts(n - 3))
            If cat Is Nothing Then Throw New TsError("Database '" & parts(n - 3) & "' does not exist.", 911)
            If String.Equals(cat, S.Catalog, StringComparison.OrdinalIgnoreCase) Then Return QI(parts(n - 1))
            Cats.Add(cat)
            Return QI(cat) & "." & QI(parts(n - 1))
        End If
        If n = 2 AndAlso parts(0).ToUpperInvariant() = "DBO" Then Return QI(parts(1))
        Return String.Join(".", parts.Select(AddressOf QI))
    End Function

    Private Function Func(parts As List(Of String), argNodes As List(Of Nd)) As String
        Dim name = parts(parts.Count - 1).ToUpperInvariant()
        Dim args = SplitComma(argNodes)
        Dim A = Function(k As Integer) Level(args(k), False)
        Dim Part = Function(k As Integer) QS(String.Concat(args(k).Select(Function(x) x.T.T)).ToUpperInvariant())
        Dim udf = If(parts.Count > 1, S.Eng.FindProc(S.Catalog, name), Nothing)
        If udf IsNot Nothing AndAlso udf.IsFunc Then
            Return "tsudf('" & name & "'" & String.Concat(Enumerable.Range(0, If(args.Count = 1 AndAlso args(0).Count = 0, 0, args.Count)).Select(Function(k) ", " & A(k))) & ")"
        End If
        Select Case name
            Case "ISNULL" : Return "ifnull(" & A(0) & ", " & A(1) & ")"
            Case "GETDATE" : Return "tsnow()"
            Case "CONVERT"
                Dim t = TypeOfNodes(args(0))
                Return "CAST(tsconv('" & t.Spec() & DecScale(t, args(1)) & "', " & A(1) & ", " & If(args.Count > 2, A(2), "NULL") & ") AS " & t.Aff() & ")"
            Case "CAST"
                Dim k = args(0).FindLastIndex(Function(x) x.IsW("AS"))
                Dim t = TypeOfNodes(args(0), k + 1)
                Return "CAST(tsconv('" & t.Spec() & DecScale(t, args(0).GetRange(0, k)) & "', " & Level(args(0).GetRange(0, k), False) & ", NULL) AS " & t.Aff() & ")"
            Case "YEAR", "MONTH" : Return "CAST(tspart('" & name & "', " & A(0) & ") AS INTEGER)"
            ' The date part is passed as upper-cased text, so an abbreviation such as mm reaches
            ' tsdateadd as 'MM' and adds days rather than months as SQL Server would.
            Case "DATEADD" : Return "tsdateadd(" & Part(0) & ", " & A(1) & ", " & A(2) & ")"
            Case "DATEDIFF" : Return "CAST(tsdatediff(" & Part(0) & ", " & A(1) & ", " & A(2) & ") AS INTEGER)"
            Case "SUBSTRING" : Return "substr(" & A(0) & ", " & A(1) & ", " & A(2) & ")"
            Case "LEFT" : Return "substr(" & A(0) & ", 1, " & A(1) & ")"
            Case "RIGHT" : Return "tsright(" & A(0) & ", " & A(1) & ")"
            Case "LEN" : Return "length(rtrim(" & A(0) & "))"
            ' A third start-position argument of CHARINDEX is dropped, so the search always starts
            ' at the first character.
            Case "CHARINDEX" : Return "instr(" & A(1) & ", " & A(0) & ")"
            Case "ROUND" : Return "tsround(" & A(0) & ", " & A(1) & ")"
            Case "OBJECT_ID"
                Dim nm = A(0).Trim("'"c), nmParts = nm.Split("."c)
                Dim obj = QS(nmParts(nmParts.Length - 1).Trim("["c, "]"c))
                ' OBJECT_ID gives 1 for any object of that name in SQLite's main or temp catalogue
                ' rather than a real object id, and it ignores the schema part of the name and any
                ' second type argument.
                Return "(SELECT 1 FROM (SELECT name FROM sqlite_master UNION ALL SELECT name FROM sqlite_temp_master) WHERE name = " & obj & " COLLATE NOCASE LIMIT 1)"
        End Select
        Return name.ToLowerInvariant() & "(" & String.Join(", ", Enumerable.Range(0, If(args.Count = 1 AndAlso args(0).Count = 0, 0, args.Count)).Select(Function(k) A(k))) & ")"
    End Function

    ''' <summary>"@scale" when a decimal becomes text: SQL Server writes all its decimals (160.50).</summary>
    Private Function DecScale(t As TsType, src As List(Of Nd)) As String
        If Not t.IsChar Then Return ""
        Dim st = Infer(src)
        Return If(st IsNot Nothing AndAlso st.Name = "DECIMAL", "@" & st.S, "")
    End Function

    ''' <summary>CREATE TABLE with the T-SQL types kept as declared types (see TsType.Decl).</summary>
    Private Function CreateTable(L As List(Of Nd)) As String
        Dim gi = L.FindIndex(Function(n) n.Kids IsNot Nothing)
        Dim nameParts = L.GetRange(2, gi - 2).Where(Function(n) n.IsK(TK.Word) OrElse n.IsK(TK.QId)).Select(Function(n) n.T.T).ToList()
        Dim tname = nameParts.Last()
        Dim temp = tname.StartsWith("#")
        Dim cols As New List(Of String), types As New Dictionary(Of String, TsType)(StringComparer.OrdinalIgnoreCase)
        For Each c In SplitComma(L(gi).Kids)
            If c.Count = 0 Then Continue For
            If c(0).IsW("PRIMARY") Then
                Dim g = c.First(Function(n) n.Kids IsNot Nothing)
                Dim ks = SplitComma(g.Kids).Select(Function(x) QI(x(0).T.T))
                cols.Add("PRIMARY KEY (" & String.Join(", ", ks) & ")")
                Continue For
            End If
            Dim cn = c(0).T.T
            Dim t = TypeOfNodes(c, 1)
            Dim sb As New StringBuilder, pk = False
            Dim j = If(c.Count > 2 AndAlso c(2).Kids IsNot Nothing, 3, 2)
            Do While j < c.Count
                Dim n = c(j)
                If n.IsW("NOT") Then
                    sb.Append(" NOT NULL") : j += 1
                ElseIf n.IsW("PRIMARY") Then
                    pk = True : j += 1
                End If
                ' Column options other than NOT NULL and PRIMARY KEY, such as IDENTITY, DEFAULT,
                ' NULL, UNIQUE or CHECK, are skipped, so SQL Server's identity values and defaults
                ' are not kept.
                j += 1
            Loop
            types(cn) = t
            cols.Add(QI(cn) & " " & t.Decl() & If(pk, " PRIMARY KEY", "") & sb.ToString())
        Next
        S.TableCreated(tname, types, temp)
        Return "CREATE " & If(temp, "TEMP ", "") & "TABLE " & QI(tname) & " (" & String.Join(", ", cols) & ")"
    End Function

    ' ---- result typing ----
    ''' <summary>A column's type: from its derived table's select list, else the name's declared type in the catalog.</summary>
    Private Function ColOf(name As String) As TsType
        Dim e As List(Of Nd) = Nothing
        If Not Derived.TryGetValue(name, e) Then Return S.ColType(name)
        Derived.Remove(name)
        Try
            Return If(Infer(e), S.ColType(name))
        Finally
            Derived(name) = e
        End Try
    End Function
    ''' <summary>The T-SQL type of a select-list expression, as SQL Server would give it; Nothing when unknown.</summary>
    Function Infer(L As List(Of Nd)) As TsType
        If L Is Nothing OrElse L.Count = 0 Then Return Nothing
        If L.Count = 1 Then
            Dim n = L(0)
            If n.Kids IsNot Nothing Then
                If n.Kids.Count > 0 AndAlso n.Kids(0).IsW("SELECT") Then
                    Dim sub1 As New Tr(S, Vars)
                    Dim tmp As New List(Of Nd)(n.Kids)
                    sub1.DoSelect(tmp, 0, True)
                    Return If(sub1.Items IsNot Nothing AndAlso sub1.Items.Count > 0, sub1.Infer(sub1.Items(0).Expr), Nothing)
                End If
                Return Infer(n.Kids)
            End If
            Select Case n.T.K
                Case TK.Str : Return TsType.Make("VARCHAR")
                Case TK.Num
                    Dim d = n.T.T.IndexOf("."c)
                    Return If(d < 0, TsType.Make("INT"), TsType.Dec(38, n.T.T.Length - d - 1))
                Case TK.Var : Return If(Vars Is Nothing, Nothing, Vars.TypeFor(n.T.T))
                Case TK.Word, TK.QId : Return If(n.T.U = "NULL", Nothing, ColOf(n.T.T))
            End Select
            Return Nothing
        End If
        If L(0).IsW("CASE") Then
            Dim best As TsType = Nothing, d = 0, st = -1
            For k = 0 To L.Count - 1
                Dim n = L(k)
                If n.IsW("CASE") Then d += 1
                If d = 1 AndAlso (n.IsW("WHEN", "ELSE", "END")) AndAlso st >= 0 Then
                    Dim t = Infer(L.GetRange(st, k - st))
                    If t IsNot Nothing AndAlso (best Is Nothing OrElse t.Rank() > best.Rank()) Then best = t
                    st = -1
                End If
                If d = 1 AndAlso n.IsW("THEN", "ELSE") Then st = k + 1
                If n.IsW("END") Then d -= 1
            Next
            Return best
        End If
        ' dotted column name
        If L.All(Function(x) x.IsK(TK.Word) OrElse x.IsK(TK.QId) OrElse x.IsK(TK.Dot)) Then Return ColOf(L.Last().T.T)
        ' function call
        If L.Count >= 2 AndAlso L.Last().Kids IsNot Nothing AndAlso L.Take(L.Count - 1).All(Function(x) x.IsK(TK.Word) OrElse x.IsK(TK.Dot) OrElse x.IsK(TK.QId)) Then
            Dim fn = L(L.Count - 2).T.T.ToUpperInvariant()
            Dim args = SplitComma(L.Last().Kids)
            Select Case fn
                Case "CONVERT" : Return TypeOfNodes(args(0))
                Case "CAST"
                    Dim k = args(0).FindLastIndex(Function(x) x.IsW("AS"))
                    Return TypeOfNodes(args(0), k + 1)
                Case "COUNT", "YEAR", "MONTH", "DATEDIFF", "LEN", "CHARINDEX" : Return TsType.Make("INT")
                Case "GETDATE", "DATEADD" : Return TsType.Make("DATETIME")
                Case "SUM"
                    Dim t = Infer(args(0))
                    Return If(t IsNot Nothing AndAlso t.Name = "DECIMAL", TsType.Dec(38, t.S), t)
                Case "MIN", "MAX", "ISNULL", "ABS", "ROUND", "NULLIF"
                    For Each a In args
                        Dim t = Infer(a)
                        If t IsNot Nothing Then Return t
                    Next
                    Return Nothing
                Case Else
                    Dim d = S.Eng.FindProc(S.Catalog, fn)
                    Return If(d IsNot Nothing AndAlso d.IsFunc, d.RetType, TsType.Make("NVARCHAR"))
            End Select
        End If
        ' arithmetic: the operand of highest precedence
        Dim res As TsType = Nothing, hasMul = False, hasDiv = False, sc = 0, scSum = 0, allChar = True, seg As New List(Of Nd)
        Dim flush = Sub()
                        If seg.Count = 0 Then Return
                        Dim t = Infer(seg)
                        seg = New List(Of Nd)
                        If t Is Nothing Then Return
                        If Not t.IsChar Then allChar = False
                        If t.Name = "DECIMAL" Then sc = Math.Max(sc, t.S) : scSum += t.S
                        If res Is Nothing OrElse t.Rank() > res.Rank() Then res = t
                    End Sub
        For Each n In L
            If n.Kids Is Nothing AndAlso n.T.K = TK.Op AndAlso "+-*/%".Contains(n.T.T) Then
                If n.T.T = "*" Then hasMul = True
                If n.T.T = "/" Then hasDiv = True
                flush()
            Else
                seg.Add(n)
            End If
        Next
        flush()
        If res Is Nothing Then Return Nothing
        If allChar Then Return TsType.Make("NVARCHAR")
        If res.Name = "DECIMAL" Then Return TsType.Dec(38, Math.Min(If(hasDiv, Math.Max(6, sc), If(hasMul, scSum, sc)), 10))
        Return res
    End Function
End Class
