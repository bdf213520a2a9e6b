' Part of the SQL Server stand-in (stubs/SqlServer): the engine. One SQLite file per catalog, created from
' db/ on first need; sessions run T-SQL batches, sp_executesql and stored procedures (interpreted here).
Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Runs T-SQL against SQLite. SqliteEngine keeps one database file per catalog from a fixed list
''' and builds it on first use by running the .sql scripts of db/, split at GO lines. A __READY row
''' marks a finished build, so a half-built file is deleted and rebuilt. The engine also caches
''' parsed procedures and functions per catalog, and a column-type map used to type results. Each
''' SqlSession holds one SQLite connection on its catalog, attaches other catalog files when needed,
''' and runs control flow and variables in .NET. Each expression is wrapped in a SELECT and run by
''' SQLite, with variables bound as parameters. Guard wraps every entry point and turns exceptions
''' into BatchResult errors.
''' </summary>
Public Class SqliteEngine
    Implements ISqlEngine
    Friend Shared ReadOnly Catalogs As String() = {"ALVINOR_SRI", "ALVINOR_WELLGROW", "ALVINOR_BLANKING", "ALVINOR_BRIVAVIO", "ALVINOR_BOI", "ALVINOR_AME", "ALVINOR_NS",
        "AlviRex_SRI", "AlviRex_WELLGROW", "AlviRex_BLANKING", "AlviRex_BRIVAVIO", "AlviRex_BOI",
        "CS_GL_SRI", "CS_GL_WELLGROW", "CS_GL_BLANKING", "CS_GL_BRIVAVIO", "CS_GL_BOI"}
    Private Shared registered As Boolean
    Private ReadOnly dataDir, dbDir, user, pwd As String
    Friend ReadOnly Lk As New Object
    Private ReadOnly ready As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly procs As New Dictionary(Of String, ProcDef)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly colMaps As New Dictionary(Of String, Dictionary(Of String, TsType))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(dataDir As String, dbDir As String, user As String, password As String)
        Me.dataDir = dataDir : Me.dbDir = dbDir : Me.user = user : pwd = password
        Directory.CreateDirectory(dataDir)
        SyncLock GetType(SqliteEngine)
            If Not registered Then
                For Each t In {GetType(TsqlCollation), GetType(TsDateCollation), GetType(FnAdd), GetType(FnConv), GetType(FnNow), GetType(FnPart), GetType(FnDateAdd),
                               GetType(FnDateDiff), GetType(FnRight), GetType(FnRound), GetType(FnUdf)}
                    SqliteFunction.RegisterFunction(t)
                Next
                registered = True
            End If
        End SyncLock
    End Sub

    Public Function CheckLogin(u As String, p As String) As Boolean Implements ISqlEngine.CheckLogin
        Return String.Equals(u, user, StringComparison.OrdinalIgnoreCase) AndAlso p = pwd
    End Function

    ''' <summary>
    ''' Only names in Catalogs are accepted, trimmed and compared case-insensitively, where SQL
    ''' Server opens any database on the instance; any other name gives Nothing. The catalog's file
    ''' is built here on first use.
    ''' </summary>
    Public Function OpenSession(catalog As String) As ISqlSession Implements ISqlEngine.OpenSession
        Dim c = Canon(If(catalog, ""))
        If c Is Nothing Then Return Nothing
        EnsureCatalog(c)
        Return New SqlSession(Me, c, True)
    End Function

    Friend Function Canon(name As String) As String
        Return Catalogs.FirstOrDefault(Function(c) String.Equals(c, name.Trim(), StringComparison.OrdinalIgnoreCase))
    End Function
    Friend Function PathOf(cat As String) As String
        Return Path.Combine(dataDir, cat.ToUpperInvariant() & ".db")
    End Function

    ''' <summary>Creates the catalog's file from db/ when it is missing (or was left half made).</summary>
    Friend Sub EnsureCatalog(cat As String)
        SyncLock Lk
            If ready.Contains(cat) Then Return
            ready.Add(cat)
            Dim file = PathOf(cat)
            If IO.File.Exists(file) Then
                Using c = Connect(file), cmd = c.CreateCommand()
                    cmd.CommandText = "SELECT name, body FROM __ts_objects"
                    Dim ok = False
                    Try
                        Using r = cmd.ExecuteReader()
                            While r.Read()
                                If r.GetString(0) = "__READY" Then
                                    ok = True
                                Else
                                    Try
                                        AddProc(cat, r.GetString(1))
                                    Catch ex As Exception
                                        Console.Error.WriteLine("stored procedure " & r.GetString(0) & " (" & cat & "): " & ex.Message)
                                    End Try
                                End If
                            End While
                        End Using
                    Catch ex As SqliteException
                    End Try
                    If ok Then Return
                End Using
                SqliteConnection.ClearAllPools()
                For Each f In {file, file & "-wal", file & "-shm"}
                    If IO.File.Exists(f) Then IO.File.Delete(f)
                Next
                procs.Keys.Where(Function(k) k.StartsWith(cat & "|", StringComparison.OrdinalIgnoreCase)).ToList().ForEach(Sub(k) procs.Remove(k))
            End If
            Using c = Connect(file), cmd = c.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode=WAL; CREATE TABLE IF NOT EXISTS __ts_objects (name TEXT PRIMARY KEY COLLATE NOCASE, kind TEXT, body TEXT)"
                cmd.ExecuteNonQuery()
            End Using
            Dim dir = If(cat.StartsWith("ALVINOR", StringComparison.OrdinalIgnoreCase), "account", If(cat.StartsWith("AlviRex", StringComparison.OrdinalIgnoreCase), "factory", "gl"))
            Dim files As New List(Of String)
            If Directory.Exists(Path.Combine(dbDir, dir)) Then files.AddRange(Directory.GetFiles(Path.Combine(dbDir, dir), "*.sql").OrderBy(Function(f) Path.GetFileName(f), StringComparer.Ordinal))
            Dim own = Path.Combine(dbDir, "catalogs", cat & ".sql")
            If IO.File.Exists(own) Then files.Add(own)
            Dim s As New SqlSession(Me, cat, False)
            Try
                For Each f In files
                    RunScript(s, f)
                Next
                s.ExecuteBatch("INSERT INTO __ts_objects (name, kind, body) VALUES ('__READY', 'mark', '')")
            Finally
                s.Close()
            End Try
        End SyncLock
    End Sub

    Private Sub RunScript(s As SqlSession, file As String)
        Dim text = IO.File.ReadAllText(file)
        Dim chunks = System.Text.RegularExpressions.Regex.Split(text, "^[ \t]*GO[ \t]*;?[ \t]*\r?$", System.Text.RegularExpressions.RegexOptions.Multiline Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        For Each ch In chunks
            If ch.Trim() = "" Then Continue For
            Dim r = s.ExecuteBatch(ch)
            If r.ErrorMessage IsNot Nothing Then
                Console.Error.WriteLine("db script " & Path.GetFileName(file) & " (" & s.Catalog & "): " & r.ErrorMessage & " in: " & Left(ch.Trim(), 120).Replace(vbLf, " "))
            End If
        Next
    End Sub

    Friend Shared Function Connect(file As String) As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & file & ";Version=3;Pooling=False")
        c.Open()
        Using cmd = c.CreateCommand()
            cmd.CommandText = "PRAGMA busy_timeout=60000; PRAGMA synchronous=NORMAL"
            cmd.ExecuteNonQuery()
        End Using
        Return c
    End Function

    ''' <summary>Parses and keeps a CREATE PROCEDURE / CREATE FUNCTION text.</summary>
    Friend Function AddProc(cat As String, text As String) As ProcDef
        Dim d = ProcDef.Parse(text)
        SyncLock Lk
            procs(cat & "|" & d.Name) = d
        End SyncLock
        Return d
    End Function
    Friend Function FindProc(cat As String, name As String) As ProcDef
        SyncLock Lk
            Dim d As ProcDef = Nothing
            procs.TryGetValue(cat & "|" & name, d)
            Return d
        End SyncLock
    End Function

    ''' <summary>Declared type of a column name anywhere in the catalog (for typing expressions).</summary>
    Friend Function ColMap(cat As String, c As SqliteConnection) As Dictionary(Of String, TsType)
        SyncLock Lk
            Dim m As Dictionary(Of String, TsType) = Nothing
            If colMaps.TryGetValue(cat, m) Then Return m
            m = New Dictionary(Of String, TsType)(StringComparer.OrdinalIgnoreCase)
            Using cmd = c.CreateCommand()
                cmd.CommandText = "SELECT p.name, p.type FROM main.sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table'"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim t = TsType.FromDecl(r.GetString(1))
                        If t IsNot Nothing AndAlso Not m.ContainsKey(r.GetString(0)) Then m(r.GetString(0)) = t
                    End While
                End Using
            End Using
            colMaps(cat) = m
            Return m
        End SyncLock
    End Function
    Friend Sub DropColMap(cat As String)
        SyncLock Lk
            colMaps.Remove(cat)
        End SyncLock
    End Sub
End Class

''' <summary>A stored procedure or scalar function.</summary>
Friend Class ProcDef
    Public Name As String
    Public IsFunc As Boolean
    Public Text As String
    Public Params As New List(Of Object())   ' {name, TsType, default toks or Nothing, isOutput}
    Public Body As List(Of St)
    Public RetType As TsType

    Shared Function Parse(text As String) As ProcDef
        Dim t = Lex(text), p = 0
        Dim d As New ProcDef With {.Text = text}
        p += 1 ' CREATE
        d.IsFunc = t(p).IsW("FUNCTION") : p += 1
        Do
            d.Name = t(p).T.ToUpperInvariant() : p += 1
            If t(p).K = TK.Dot Then p += 1 Else Exit Do
        Loop
        Dim paren = t(p).K = TK.LP
        If paren Then p += 1
        Do While t(p).K = TK.Var
            Dim nm = t(p).T : p += 1
            If t(p).IsW("AS") Then p += 1
            Dim tn = t(p).T : p += 1
            Dim args As List(Of String) = Nothing
            If t(p).K = TK.LP Then
                args = New List(Of String) : p += 1
                Do While t(p).K <> TK.RP
                    If t(p).K <> TK.Comma Then args.Add(t(p).T)
                    p += 1
                Loop
                p += 1
            End If
            Dim def As List(Of Tok) = Nothing, isOut = False
            If t(p).IsOp("=") Then
                p += 1 : def = New List(Of Tok)
                If t(p).IsOp("-") Then def.Add(t(p)) : p += 1
                def.Add(t(p)) : p += 1
            End If
            Do While t(p).IsW("OUTPUT", "OUT")
                isOut = True : p += 1
            Loop
            d.Params.Add(New Object() {nm, TsType.Make(tn, args), def, isOut})
            If t(p).K = TK.Comma Then p += 1
        Loop
        If paren AndAlso t(p).K = TK.RP Then p += 1
        If d.IsFunc Then
            p += 1 ' RETURNS
            Dim rn = t(p).T, ra As New List(Of String) : p += 1
            If t(p).K = TK.LP Then
                Do While t(p).K <> TK.RP
                    If t(p).K <> TK.LP AndAlso t(p).K <> TK.Comma Then ra.Add(t(p).T)
                    p += 1
                Loop
                p += 1
            End If
            d.RetType = TsType.Make(rn, ra)
        End If
        Do While Not t(p).IsW("AS") : p += 1 : Loop
        p += 1
        d.Body = New Parser(t, p).ParseAll()
        Return d
    End Function
End Class

''' <summary>Variables of one batch, procedure call or function call.</summary>
Friend Class Scope
    Public ReadOnly Vals As New Dictionary(Of String, Object)
    Public ReadOnly Types As New Dictionary(Of String, TsType)
    Public NoCount As Boolean
    Public RetVal As Object
    Public Sink As BatchResult
    Function TypeFor(v As String) As TsType
        Dim t As TsType = Nothing
        Types.TryGetValue(v, t)
        Return t
    End Function
    Sub DeclareVar(v As String, t As TsType, Optional val As Object = Nothing)
        Types(v) = t : Vals(v) = Coerce(val, t)
    End Sub
    Sub SetVar(v As String, val As Object)
        Dim t = TypeFor(v)
        If t Is Nothing Then Throw New TsError("Must declare the scalar variable """ & v & """.", 137)
        Vals(v) = Coerce(val, t)
    End Sub
End Class

''' <summary>One client connection: a SQLite connection on its catalog, the other catalogs attached.</summary>
Friend Class SqlSession
    Implements ISqlSession
    Friend ReadOnly Eng As SqliteEngine
    Private cat As String
    Private conn As SqliteConnection
    Private ReadOnly attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly preAttach As Boolean
    Private tranCount As Integer
    Private lastRows As Long
    Private ReadOnly tempCols As New Dictionary(Of String, TsType)(StringComparer.OrdinalIgnoreCase)
    Private depth As Integer
    ''' <summary>#temp tables made inside procedures, with the nesting level that made them (dropped when it ends).</summary>
    Private ReadOnly procTemps As New List(Of KeyValuePair(Of String, Integer))
    ''' <summary>True when the last transaction ended by a rollback (the front end tells the client so).</summary>
    Public Property RolledBack As Boolean Implements ISqlSession.RolledBack
    ''' <summary>The session whose statement runs on this thread (for stored functions called from SQLite).</summary>
    <ThreadStatic> Friend Shared Current As SqlSession

    Sub New(e As SqliteEngine, catalog As String, attachAccounts As Boolean)
        Eng = e : preAttach = attachAccounts
        Open(catalog)
    End Sub

    Private Sub Open(catalog As String)
        cat = catalog
        conn = SqliteEngine.Connect(Eng.PathOf(cat))
        attached.Clear() : tempCols.Clear() : procTemps.Clear()
        If preAttach Then
            For Each c In SqliteEngine.Catalogs.Where(Function(x) x.StartsWith("ALVINOR_") AndAlso x <> cat)
                Attach(c)
            Next
        End If
    End Sub

    Private Sub Attach(c As String)
        If attached.Contains(c) OrElse String.Equals(c, cat, StringComparison.OrdinalIgnoreCase) Then Return
        Eng.EnsureCatalog(c)
        If attached.Count >= 9 Then
            If tranCount > 0 Then Throw New TsError("Too many catalogs in one transaction for the stand-in.")
            For Each x In attached.Where(Function(a) Not a.StartsWith("ALVINOR_")).ToList()
                Run("DETACH DATABASE " & QI(x)) : attached.Remove(x)
            Next
        End If
        ' SQL Server can use other databases inside a transaction. Here a catalog that is not yet
        ' attached cannot be reached while tranCount is above zero, because SQLite does not allow
        ' ATTACH inside a transaction, so the batch fails instead.
        If tranCount > 0 Then Throw New TsError("The stand-in cannot reach catalog " & c & " inside a transaction; open it outside the transaction first.")
        Run("ATTACH DATABASE " & QS(Eng.PathOf(c)) & " AS " & QI(c))
        attached.Add(c)
    End Sub

    Private Sub Run(sql As String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            cmd.CommandTimeout = 600
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Property Catalog As String Implements ISqlSession.Catalog
        Get
            Return cat
        End Get
        Set(value As String)
            Dim c = Eng.Canon(If(value, ""))
            If c Is Nothing Then Throw New TsError("Database '" & value & "' does not exist.", 911)
            If c = cat Then Return
            If tranCount > 0 Then Throw New TsError("Cannot change database inside a transaction.")
            Eng.EnsureCatalog(c)
            conn.Close() : Open(c)
        End Set
    End Property

    Public ReadOnly Property InTransaction As Boolean Implements ISqlSession.InTransaction
        Get
            Return tranCount > 0
        End Get
    End Property

    Public Sub BeginTransaction() Implements ISqlSession.BeginTransaction
        If tranCount = 0 Then Run("BEGIN") : RolledBack = False
        tranCount += 1
    End Sub
    Public Sub CommitTransaction() Implements ISqlSession.CommitTransaction
        If tranCount > 0 Then Run("COMMIT") : RolledBack = False
        tranCount = 0
    End Sub
    Public Sub RollbackTransaction() Implements ISqlSession.RollbackTransaction
        If tranCount > 0 Then Run("ROLLBACK") : RolledBack = True
        tranCount = 0
    End Sub
    Public Sub Close() Implements ISqlSession.Close
        Try
            RollbackTransaction()
        Catch
        End Try
        conn.Close()
    End Sub

    Friend Function ColType(name As String) As TsType
        Dim t As TsType = Nothing
        If tempCols.TryGetValue(name, t) Then Return t
        Eng.ColMap(cat, conn).TryGetValue(name, t)
        Return t
    End Function
    Friend Sub TableCreated(name As String, types As Dictionary(Of String, TsType), temp As Boolean)
        If temp Then
            If depth > 0 Then procTemps.Add(New KeyValuePair(Of String, Integer)(name, depth))
            For Each kv In types : tempCols(kv.Key) = kv.Value : Next
        Else
            Eng.DropColMap(cat)
        End If
    End Sub

    ''' <summary>Drops the #temp tables made at nesting level minDepth or deeper (their procedure has ended).</summary>
    Private Sub DropTemps(minDepth As Integer)
        For Each kv In procTemps.Where(Function(x) x.Value >= minDepth).ToList()
            procTemps.Remove(kv)
            Try
                Run("DROP TABLE IF EXISTS temp." & QI(kv.Key))
            Catch
            End Try
        Next
    End Sub

    ''' <summary>A stored scalar function called from SQLite (tsudf) with row values.</summary>
    Friend Function CallUdf(name As String, args As Object()) As Object
        Dim d = Eng.FindProc(cat, name)
        If d Is Nothing OrElse Not d.IsFunc Then Throw New TsError("Cannot find the user-defined function dbo." & name & ".", 4121)
        Return Coerce(CallFunc(d, args.ToList()), d.RetType)
    End Function

    ' ---- entry points ----
    Public Function ExecuteBatch(sql As String) As BatchResult Implements ISqlSession.ExecuteBatch
        Dim sc As New Scope With {.Sink = New BatchResult}
        Return Guard(sc.Sink, Sub()
                                  Dim toks = Lex(sql)
                                  Dim i = 0
                                  Do While i < toks.Count AndAlso toks(i).K = TK.Semi : i += 1 : Loop
                                  If i + 1 < toks.Count AndAlso toks(i).IsW("CREATE") AndAlso toks(i + 1).IsW("PROC", "PROCEDURE", "FUNCTION") Then
                                      ' SQL Server rejects CREATE PROCEDURE or CREATE FUNCTION for
                                      ' a name that already exists. Here the kept definition and
                                      ' its __ts_objects row are replaced instead, and the text is
                                      ' not checked against the tables until it runs.
                                      Dim d = Eng.AddProc(cat, sql.Trim())
                                      Using cmd = conn.CreateCommand()
                                          cmd.CommandText = "INSERT OR REPLACE INTO __ts_objects (name, kind, body) VALUES (@n, @k, @b)"
                                          cmd.Parameters.AddWithValue("@n", d.Name) : cmd.Parameters.AddWithValue("@k", If(d.IsFunc, "F", "P")) : cmd.Parameters.AddWithValue("@b", d.Text)
                                          cmd.ExecuteNonQuery()
                                      End Using
                                      Return
                                  End If
                                  RunList(New Parser(toks).ParseAll(), sc)
                              End Sub)
    End Function

    Public Function ExecuteRpc(procName As String, params As List(Of QueryParam)) As BatchResult Implements ISqlSession.ExecuteRpc
        Dim res As New BatchResult
        Dim name = procName.Trim()
        Dim dot = name.LastIndexOf("."c)
        If dot >= 0 Then name = name.Substring(dot + 1)
        name = name.Trim("["c, "]"c).ToUpperInvariant()
        Return Guard(res, Sub()
                              If name = "SP_EXECUTESQL" Then
                                  Dim sc As New Scope With {.Sink = res}
                                  If params.Count > 1 AndAlso params(1).Value IsNot Nothing Then
                                      Dim dt = Lex(CStr(params(1).Value)), p = 0
                                      Do While p < dt.Count
                                          Dim v = dt(p).T : p += 1
                                          Dim targs As List(Of String) = Nothing
                                          Dim tn = dt(p).T : p += 1
                                          If p < dt.Count AndAlso dt(p).K = TK.LP Then
                                              targs = New List(Of String) : p += 1
                                              Do While dt(p).K <> TK.RP
                                                  If dt(p).K <> TK.Comma Then targs.Add(dt(p).T)
                                                  p += 1
                                              Loop
                                              p += 1
                                          End If
                                          Do While p < dt.Count AndAlso dt(p).K <> TK.Comma : p += 1 : Loop
                                          p += 1
                                          Dim qp = params.Skip(2).FirstOrDefault(Function(x) String.Equals(x.Name, v, StringComparison.OrdinalIgnoreCase))
                                          sc.DeclareVar(v, TsType.Make(tn, targs), If(qp Is Nothing, Nothing, qp.Value))
                                      Loop
                                  End If
                                  RunList(New Parser(Lex(CStr(params(0).Value))).ParseAll(), sc)
                                  For Each qp In params.Skip(2).Where(Function(x) x.IsOutput)
                                      res.OutputParams.Add(OutParam(qp, sc.Vals.GetValueOrDefault(qp.Name.ToUpperInvariant())))
                                  Next
                                  Return
                              End If
                              Dim d = Eng.FindProc(cat, name)
                              If d Is Nothing OrElse d.IsFunc Then Throw New TsError("Could not find stored procedure '" & procName & "'.", 2812)
                              Dim args As New List(Of Object())
                              For i = 0 To params.Count - 1
                                  Dim qp = params(i)
                                  args.Add(New Object() {If(String.IsNullOrEmpty(qp.Name), Nothing, qp.Name.ToUpperInvariant()), qp.Value})
                              Next
                              Dim outs As Dictionary(Of String, Object) = Nothing
                              res.ReturnStatus = CallProc(d, args, res, outs)
                              For i = 0 To params.Count - 1
                                  Dim qp = params(i)
                                  If Not qp.IsOutput Then Continue For
                                  Dim pn = If(String.IsNullOrEmpty(qp.Name), CStr(d.Params(i)(0)), qp.Name.ToUpperInvariant())
                                  res.OutputParams.Add(OutParam(qp, outs.GetValueOrDefault(pn)))
                              Next
                          End Sub)
    End Function

    Private Shared Function OutParam(qp As QueryParam, v As Object) As QueryParam
        Dim r As New QueryParam With {.Name = qp.Name, .IsOutput = True, .SqlType = qp.SqlType, .MaxLength = qp.MaxLength, .Precision = qp.Precision, .Scale = qp.Scale}
        Dim t As TsType
        Select Case If(qp.SqlType, "").ToLowerInvariant()
            Case "int", "bigint", "smallint", "tinyint", "bit", "float", "datetime" : t = TsType.Make(qp.SqlType)
            Case "decimal", "numeric", "money" : t = TsType.Dec(38, qp.Scale)
            Case Else : t = TsType.Make("NVARCHAR")
        End Select
        r.Value = ToClient(v, t)
        Return r
    End Function

    ''' <summary>Runs the work; an error ends it (SQL Server stops the batch) and undoes a transaction begun in it.</summary>
    Private Function Guard(res As BatchResult, work As Action) As BatchResult
        Dim tc = tranCount, prev = Current
        Current = Me
        Try
            work()
        Catch ex As Exception
            Dim te = TryCast(ex, TsError)
            res.ErrorMessage = ex.Message
            If te IsNot Nothing Then res.ErrorNumber = te.Number
            If TypeOf ex Is SqliteException Then res.ErrorMessage = SqliteText(CType(ex, SqliteException), res.ErrorNumber)
            ' Any error here rolls back a transaction begun during this call (tranCount above its
            ' value at entry) and sets RolledBack; a transaction opened by an earlier batch is
            ' kept. SQL Server, with XACT_ABORT off, leaves the transaction open after most
            ' errors. Every error also ends the whole batch, where SQL Server goes on after many
            ' statement-level errors.
            If tranCount > tc Then
                Try
                    Run("ROLLBACK")
                Catch
                End Try
                tranCount = 0 : RolledBack = True
            End If
            DropTemps(1)
        Finally
            PendingError = Nothing
            Current = prev
        End Try
        Return res
    End Function
    Private Shared Function SqliteText(ex As SqliteException, ByRef num As Integer) As String
        Dim m = ex.Message
        ' SQL Server gives each error its own number and uses 2601 for a duplicate in a unique
        ' index. Here any UNIQUE failure gets 2627, and every SQLite error not matched gets 8180.
        num = If(m.Contains("UNIQUE constraint"), 2627, If(m.Contains("NOT NULL constraint"), 515, If(m.Contains("no such column"), 207, If(m.Contains("no such table"), 208, 8180))))
        Dim nm = Text.RegularExpressions.Regex.Match(m, "no such (column|table): (\S+)")
        If nm.Success Then Return If(num = 207, "Invalid column name '", "Invalid object name '") & nm.Groups(2).Value & "'. (" & m.Replace(vbCrLf, " ").Replace(vbLf, " ") & ")"
        If m.Contains("UNIQUE constraint failed") Then Return "Violation of PRIMARY KEY constraint. Cannot insert duplicate key. (" & m.Replace(vbCrLf, " ").Replace(vbLf, " ") & ")"
        If m.Contains("NOT NULL constraint failed") Then Return "Cannot insert the value NULL into column. (" & m.Replace(vbLf, " ") & ")"
        Return m.Replace(vbCrLf, " ").Replace(vbLf, " ")
    End Function

    ' ---- the interpreter ----
    Private Sub RunList(sts As List(Of St), sc As Scope)
        For Each s In sts
            If Exec(s, sc) = 3 Then Return
        Next
    End Sub

    ''' <summary>0 = go on, 1 = BREAK, 3 = RETURN.</summary>
    Private Function Exec(s As St, sc As Scope) As Integer
        Select Case s.Kind
            Case "BLOCK"
                For Each x In s.Body
                    Dim r = Exec(x, sc)
                    If r <> 0 Then Return r
                Next
            Case "IF"
                If EvalCond(s.Toks, sc) Then
                    Return Exec(s.Body(0), sc)
                ElseIf s.Els IsNot Nothing Then
                    Return Exec(s.Els(0), sc)
                End If
            Case "WHILE"
                Dim guardN = 0
                Do While EvalCond(s.Toks, sc)
                    Dim r = Exec(s.Body(0), sc)
                    If r = 1 Then Exit Do
                    If r = 3 Then Return 3
                    guardN += 1
                    ' SQL Server puts no cap on WHILE iterations; here the loop fails after
                    ' 10,000,000 passes of its body.
                    If guardN > 10000000 Then Throw New TsError("WHILE loop runs away.")
                Loop
            Case "DECLARE"
                For Each d In s.Decls
                    sc.DeclareVar(CStr(d(0)), CType(d(1), TsType))
                    If d(2) IsNot Nothing Then sc.SetVar(CStr(d(0)), Eval(CType(d(2), List(Of Tok)), sc))
                Next
            Case "SET"
                sc.SetVar(s.Name, Eval(s.Toks, sc))
            Case "SETOPT"
                If s.Name = "NOCOUNT" Then sc.NoCount = s.Toks.Count > 0 AndAlso s.Toks(0).IsW("ON")
            Case "SQL"
                ExecSql(s.Toks, sc)
            Case "RETURN"
                sc.RetVal = If(s.Toks Is Nothing, CObj(0L), Eval(s.Toks, sc))
                Return 3
            Case "EXEC"
                Dim d = Eng.FindProc(cat, s.Name.ToUpperInvariant())
                If d Is Nothing Then Throw New TsError("Could not find stored procedure '" & s.Name & "'.", 2812)
                Dim args As New List(Of Object())
                For Each a In s.Args
                    Dim vt = CType(a(1), List(Of Tok))
                    args.Add(New Object() {a(0), Eval(vt, sc)})
                Next
                Dim outs As Dictionary(Of String, Object) = Nothing
                CallProc(d, args, sc.Sink, outs)
                For i = 0 To s.Args.Count - 1
                    Dim a = s.Args(i), vt = CType(a(1), List(Of Tok))
                    If CBool(a(2)) AndAlso vt.Count = 1 AndAlso vt(0).K = TK.Var Then
                        sc.SetVar(vt(0).T, outs.GetValueOrDefault(If(CStr(a(0)), CStr(d.Params(i)(0)))))
                    End If
                Next
            Case "EXECSTR"
                Dim sql = CStr(Eval(s.Toks, sc))
                If sql IsNot Nothing Then RunList(New Parser(Lex(sql)).ParseAll(), New Scope With {.Sink = sc.Sink, .NoCount = sc.NoCount})
            Case "RAISERROR"
                Dim args = SplitComma(Tree(s.Toks))
                Dim msg = CStr(Coerce(Eval(Flat(args(0)), sc), TsType.Make("NVARCHAR")))
                Dim sev = If(args.Count > 1, CInt(Coerce(Eval(Flat(args(1)), sc), TsType.Make("INT"))), 16)
                ' Only the message and severity are used. Unlike SQL Server, the state and the
                ' substitution arguments are ignored, so placeholders such as %d or %s stay in the
                ' text. A severity below 11 sends nothing instead of an informational message.
                If sev >= 11 Then Throw New TsError(If(msg, ""), 50000)
            Case "BEGINTRAN"
                BeginTransaction()
            Case "COMMIT"
                If tranCount = 0 Then Throw New TsError("The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3902)
                tranCount -= 1
                If tranCount = 0 Then Run("COMMIT")
            Case "ROLLBACK"
                If tranCount = 0 Then Throw New TsError("The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3903)
                RollbackTransaction()
            Case "BREAK" : Return 1
        End Select
        Return 0
    End Function

    ''' <summary>Calls a procedure with args {name or Nothing, value}; gives back the return status and the final parameter values.</summary>
    Private Function CallProc(d As ProcDef, args As List(Of Object()), sink As BatchResult, ByRef outs As Dictionary(Of String, Object)) As Integer
        depth += 1
        If depth > 32 Then depth = 0 : Throw New TsError("Maximum stored procedure nesting level exceeded (limit 32).", 217)
        Dim myDepth = depth, tc0 = tranCount
        Try
            Dim sc As New Scope With {.Sink = sink}
            Dim given As New Dictionary(Of String, Object)
            For i = 0 To args.Count - 1
                Dim nm = CStr(args(i)(0))
                If nm Is Nothing Then
                    If i >= d.Params.Count Then Throw New TsError("Procedure or function " & d.Name & " has too many arguments specified.", 8144)
                    nm = CStr(d.Params(i)(0))
                ElseIf Not d.Params.Any(Function(p) CStr(p(0)) = nm) Then
                    Throw New TsError(nm & " is not a parameter for procedure " & d.Name & ".", 8145)
                End If
                given(nm) = args(i)(1)
            Next
            For Each p In d.Params
                Dim nm = CStr(p(0)), t = CType(p(1), TsType)
                If given.ContainsKey(nm) Then
                    sc.DeclareVar(nm, t, given(nm))
                ElseIf p(2) IsNot Nothing Then
                    sc.DeclareVar(nm, t, Eval(CType(p(2), List(Of Tok)), sc))
                ElseIf CBool(p(3)) Then
                    sc.DeclareVar(nm, t)
                Else
                    Throw New TsError("Procedure or function '" & d.Name & "' expects parameter '" & nm & "', which was not supplied.", 201)
                End If
            Next
            RunList(d.Body, sc)
            outs = sc.Vals
            If d.IsFunc Then Return 0
            If tranCount <> tc0 Then Throw New TsError("Transaction count after EXECUTE indicates a mismatching number of BEGIN and COMMIT statements. Previous count = " & tc0 & ", current count = " & tranCount & ".", 266)
            Return If(sc.RetVal Is Nothing, 0, CInt(Coerce(sc.RetVal, TsType.Make("INT"))))
        Finally
            DropTemps(myDepth)
            depth = Math.Max(0, depth - 1)
        End Try
    End Function

    Private Function CallFunc(d As ProcDef, args As List(Of Object)) As Object
        Dim sc As New Scope With {.Sink = New BatchResult}
        For i = 0 To d.Params.Count - 1
            ' SQL Server rejects a function call with too few arguments. Here any parameter past
            ' the given arguments starts as NULL, and defaults declared in the function are not
            ' applied.
            sc.DeclareVar(CStr(d.Params(i)(0)), CType(d.Params(i)(1), TsType), If(i < args.Count, args(i), Nothing))
        Next
        RunList(d.Body, sc)
        Return sc.RetVal
    End Function

    ''' <summary>Replaces calls of the catalog's scalar functions (constant or variable arguments) by their values.</summary>
    Private Function PreUdf(toks As List(Of Tok), sc As Scope) As List(Of Tok)
        Dim r As List(Of Tok) = Nothing
        For i = 1 To toks.Count - 4
            If toks(i).K = TK.Dot AndAlso toks(i + 1).K <> TK.Dot AndAlso toks(i + 2).K = TK.LP AndAlso (toks(i - 1).IsW("DBO") OrElse (toks(i - 1).K = TK.QId AndAlso toks(i - 1).T.ToUpperInvariant() = "DBO")) Then
                Dim d = Eng.FindProc(cat, toks(i + 1).T.ToUpperInvariant())
                If d Is Nothing OrElse Not d.IsFunc Then Continue For
                Dim j = i + 3, dp = 1
                Do While dp > 0
                    If toks(j).K = TK.LP Then dp += 1 Else If toks(j).K = TK.RP Then dp -= 1
                    j += 1
                Loop
                Dim argToks = toks.GetRange(i + 3, j - i - 4)
                ' a name in the arguments may be a row column: then tsudf calls the function per row
                If Enumerable.Range(0, argToks.Count).Any(Function(k) (argToks(k).K = TK.Word OrElse argToks(k).K = TK.QId) AndAlso Not argToks(k).IsW("NULL") AndAlso Not (k + 1 < argToks.Count AndAlso argToks(k + 1).K = TK.LP)) Then Continue For
                Dim vals = If(argToks.Count = 0, New List(Of Object), SplitComma(Tree(argToks)).Select(Function(a) Eval(Flat(a), sc)).ToList())
                Dim v = CallFunc(d, vals)
                Dim lit = If(v Is Nothing, New Tok(TK.Word, "NULL"), If(TypeOf v Is String, New Tok(TK.Str, CStr(v)), New Tok(TK.Num, NumText(v))))
                r = New List(Of Tok)(toks.Take(i - 1)) From {lit}
                r.AddRange(toks.Skip(j))
                Return PreUdf(r, sc)
            End If
        Next
        Return toks
    End Function

    Private Function Eval(toks As List(Of Tok), sc As Scope) As Object
        Dim q As New List(Of Tok) From {New Tok(TK.Word, "SELECT")}
        q.AddRange(toks)
        Dim rows = Query(q, sc, Nothing)
        Return If(rows.Count > 0, rows(0)(0), Nothing)
    End Function
    Private Function EvalCond(toks As List(Of Tok), sc As Scope) As Boolean
        Dim q As New List(Of Tok) From {New Tok(TK.Word, "SELECT"), New Tok(TK.Word, "CASE"), New Tok(TK.Word, "WHEN")}
        q.AddRange(toks)
        q.AddRange({New Tok(TK.Word, "THEN"), New Tok(TK.Num, "1"), New Tok(TK.Word, "ELSE"), New Tok(TK.Num, "0"), New Tok(TK.Word, "END")})
        Dim rows = Query(q, sc, Nothing)
        Return rows.Count > 0 AndAlso Convert.ToInt64(rows(0)(0)) = 1
    End Function

    ''' <summary>Runs a SELECT and gives the raw rows; with item set, also the typed result set.</summary>
    Private Function Query(toks As List(Of Tok), sc As Scope, item As ResultItem) As List(Of Object())
        toks = PreUdf(toks, sc)
        Dim tl As New Tr(Me, sc)
        Dim sql = tl.Run(toks)
        Dim rows As New List(Of Object())
        Using cmd = Prepare(sql, tl, sc), r = cmd.ExecuteReader()
            Dim n = r.FieldCount
            Dim types(n - 1) As TsType, inferred(n - 1) As Boolean
            Dim useItems = tl.Items IsNot Nothing AndAlso tl.Items.Count = n AndAlso Not tl.Items.Any(Function(x) x.Star)
            If item IsNot Nothing Then
                item.Columns = New List(Of ResultColumn)
                For i = 0 To n - 1
                    types(i) = TsType.FromDecl(r.GetDataTypeName(i))
                    If types(i) Is Nothing AndAlso useItems Then types(i) = tl.Infer(tl.Items(i).Expr) : inferred(i) = types(i) IsNot Nothing
                    item.Columns.Add(New ResultColumn With {.Name = If(useItems, tl.Items(i).Name, r.GetName(i))})
                Next
            End If
            While r.Read()
                Dim row(n - 1) As Object
                For i = 0 To n - 1
                    Dim v = r.GetValue(i)
                    row(i) = If(TypeOf v Is DBNull, Nothing, v)
                Next
                rows.Add(row)
            End While
            CheckPending()
            If item IsNot Nothing Then
                For i = 0 To n - 1
                    ' A type guessed from a name gives way to text values that do not fit it.
                    If types(i) Is Nothing OrElse (inferred(i) AndAlso Not FitsType(rows, i, types(i))) Then types(i) = RuntimeType(rows, i)
                    Dim c = item.Columns(i), t = types(i)
                    c.TypeName = t.ClientName()
                    If t.Name = "DECIMAL" Then c.Precision = CByte(Math.Min(38, Math.Max(t.P, 1))) : c.Scale = CByte(Math.Min(t.S, c.Precision))
                Next
                item.Rows = rows.Select(Function(rw) rw.Select(Function(v, i) ToClient(v, types(i))).ToArray()).ToList()
                item.RowCount = rows.Count
            End If
        End Using
        lastRows = rows.Count
        Return rows
    End Function

    Private Shared ReadOnly StoredDate As New Text.RegularExpressions.Regex("^\d{4}-\d{2}-\d{2}([ T]\d{2}:\d{2}(:\d{2}(\.\d+)?)?)?$")
    Private Shared Function FitsType(rows As List(Of Object()), i As Integer, t As TsType) As Boolean
        If Not t.IsDate AndAlso Not t.IsNum Then Return True
        Dim d As Double
        Return rows.All(Function(r) Not TypeOf r(i) Is String OrElse CStr(r(i)).Trim() = "" OrElse
                            If(t.IsDate, StoredDate.IsMatch(CStr(r(i))), Double.TryParse(CStr(r(i)), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d)))
    End Function

    Private Shared Function RuntimeType(rows As List(Of Object()), i As Integer) As TsType
        Dim t As TsType = Nothing, sc = 0
        For Each r In rows
            Dim v = r(i)
            If v Is Nothing Then Continue For
            If TypeOf v Is String Then Return TsType.Make("NVARCHAR")
            If TypeOf v Is Double Then
                t = TsType.Dec(38, 0)
                Dim d = CDbl(v)
                If Math.Abs(d) < 7.9E+27 Then sc = Math.Max(sc, (Decimal.GetBits(CDec(d))(3) >> 16) And &HFF)
            ElseIf t Is Nothing AndAlso TypeOf v Is Long Then
                t = TsType.Make(If(Math.Abs(CLng(v)) > Integer.MaxValue, "BIGINT", "INT"))
            End If
        Next
        If t Is Nothing Then Return TsType.Make("INT")
        If t.Name = "DECIMAL" Then t.S = Math.Min(sc, 10)
        Return t
    End Function

    Private Sub CheckPending()
        If PendingError IsNot Nothing Then
            Dim m = PendingError : PendingError = Nothing
            Throw New TsError(m, 245)
        End If
    End Sub

    Private Function Prepare(sql As String, tl As Tr, sc As Scope) As SqliteCommand
        For Each c In tl.Cats : Attach(c) : Next
        Dim cmd = conn.CreateCommand()
        cmd.CommandText = sql
        cmd.CommandTimeout = 3600
        For Each v In tl.Used
            Dim val As Object
            If v = "@__ROWCOUNT" Then
                val = lastRows
            ElseIf v = "@__TRANCOUNT" Then
                val = CLng(tranCount)
            Else
                val = sc.Vals.GetValueOrDefault(v)
            End If
            cmd.Parameters.AddWithValue(Tr.SqlName(v), If(val, DBNull.Value))
        Next
        PendingError = Nothing
        Return cmd
    End Function

    ''' <summary>A DML/DDL/SELECT statement of a batch or procedure.</summary>
    Private Sub ExecSql(toks As List(Of Tok), sc As Scope)
        Dim first = toks(0).U
        If first = "SELECT" Then
            Dim L = Tree(toks), j = 1
            If j < L.Count AndAlso L(j).IsW("DISTINCT", "ALL") Then j += 1
            If j < L.Count AndAlso L(j).IsW("TOP") Then j += 2
            If j + 1 < L.Count AndAlso L(j).IsK(TK.Var) AndAlso L(j + 1).Kids Is Nothing AndAlso L(j + 1).T.IsOp("=") Then
                SelectAssign(toks, j, sc) : Return
            End If
            Dim into = L.FindIndex(Function(n) n.IsW("INTO"))
            If into > 0 AndAlso into + 1 < L.Count Then
                SelectInto(L, into, sc) : Return
            End If
            Dim item As New ResultItem
            Query(toks, sc, item)
            sc.Sink.Items.Add(item)
            Return
        End If
        toks = PreUdf(toks, sc)
        Dim tl As New Tr(Me, sc)
        Dim sql = tl.Run(toks)
        Using cmd = Prepare(sql, tl, sc)
            Dim n = cmd.ExecuteNonQuery()
            CheckPending()
            If first = "INSERT" OrElse first = "UPDATE" OrElse first = "DELETE" Then
                lastRows = n
                If Not sc.NoCount Then sc.Sink.Items.Add(New ResultItem With {.RowCount = n})
            Else
                lastRows = 0
            End If
        End Using
    End Sub

    ''' <summary>SELECT @a = x, @b = y FROM ...: no result set; the variables take the last row's values.</summary>
    Private Sub SelectAssign(toks As List(Of Tok), j As Integer, sc As Scope)
        Dim L = Tree(toks)
        Dim lj = j
        Dim e = lj
        Do While e < L.Count AndAlso Not L(e).IsW("FROM", "WHERE", "GROUP", "ORDER", "HAVING", "UNION") : e += 1 : Loop
        Dim names As New List(Of String), q As New List(Of Nd)(L.Take(lj))
        For Each it In SplitComma(L.GetRange(lj, e - lj))
            names.Add(it(0).T.T)
            If q.Count > lj Then q.Add(New Nd With {.T = New Tok(TK.Comma, ",")})
            q.AddRange(it.Skip(2))
        Next
        q.AddRange(L.Skip(e))
        Dim rows = Query(Flat(q), sc, Nothing)
        If rows.Count > 0 Then
            For i = 0 To names.Count - 1 : sc.SetVar(names(i), rows(rows.Count - 1)(i)) : Next
        End If
        lastRows = rows.Count
    End Sub

    ''' <summary>SELECT ... INTO #T FROM ...: a temp table typed like the result.</summary>
    Private Sub SelectInto(L As List(Of Nd), into As Integer, sc As Scope)
        Dim tname = L(into + 1).T.T
        Dim q As New List(Of Nd)(L.Take(into))
        q.AddRange(L.Skip(into + 2))
        Dim item As New ResultItem
        Dim qt = Flat(q)
        Query(qt, sc, item)
        Dim types As New Dictionary(Of String, TsType)(StringComparer.OrdinalIgnoreCase)
        Dim cols = item.Columns.Select(Function(c)
                                           Dim t = If(c.TypeName = "decimal", TsType.Dec(c.Precision, c.Scale), If(c.TypeName = "nvarchar", TsType.Make("NVARCHAR"), TsType.Make(c.TypeName)))
                                           types(c.Name) = t
                                           Return QI(c.Name) & " " & t.Decl()
                                       End Function)
        Dim temp = tname.StartsWith("#")
        Run("CREATE " & If(temp, "TEMP ", "") & "TABLE " & QI(tname) & " (" & String.Join(", ", cols) & ")")
        TableCreated(tname, types, temp)
        Dim ins As New List(Of Tok) From {New Tok(TK.Word, "INSERT"), New Tok(TK.Word, "INTO"), New Tok(TK.QId, tname)}
        ins.AddRange(qt)
        Dim nc = sc.NoCount, sink = sc.Sink
        sc.NoCount = True : sc.Sink = New BatchResult
        Try
            ExecSql(ins, sc)
        Finally
            sc.NoCount = nc : sc.Sink = sink
        End Try
        lastRows = item.RowCount
        If Not sc.NoCount Then sc.Sink.Items.Add(New ResultItem With {.RowCount = item.RowCount})
    End Sub
End Class

Friend Module DictExt
    <Runtime.CompilerServices.Extension>
    Function GetValueOrDefault(d As Dictionary(Of String, Object), k As String) As Object
        Dim v As Object = Nothing
        If k IsNot Nothing Then d.TryGetValue(k, v)
        Return v
    End Function
End Module
