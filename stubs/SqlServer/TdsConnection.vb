' Part of the SQL Server stand-in (stands in for Microsoft SQL Server's TDS 7.4 front end): one
' client connection. Reads PRELOGIN, LOGIN7, SQL batches, RPCs, transaction manager requests and
' attentions; hands the work to the engine's session; answers with the tokens SqlClient reads.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Serves one client: Run reads whole messages and answers attentions at once, while Work handles
''' the queued requests in order on a second thread. _sendLock keeps the two threads' packets from
''' interleaving and guards the cancel mark, so an answer is dropped when an attention followed its
''' request.
''' </summary>
Friend Class TdsConnection
    Private Shared _nextSpid As Integer = 50
    Private Shared _nextTran As Long
    Public Shared ServerName As String = Environment.MachineName
    Private ReadOnly _io As NetworkStream
    Private ReadOnly _engine As ISqlEngine
    Private ReadOnly _spid As Integer
    Private _session As ISqlSession
    Private _loginCatalog As String
    Private _packetSize As Integer = 4096
    Private _tranId As Long
    Private _packetId As Integer
    Private ReadOnly _queue As New BlockingCollection(Of Object())
    Private ReadOnly _sendLock As New Object
    Private _received, _cancelUpTo As Integer

    Sub New(sock As Socket, engine As ISqlEngine)
        _io = New NetworkStream(sock, True) : _engine = engine
        _spid = Interlocked.Increment(_nextSpid)
    End Sub

    ''' <summary>Reads the client's messages; answers an attention at once (the running request's
    ''' answer is then dropped) and queues the rest for Work, which runs on its own thread.</summary>
    Sub Run()
        Dim worker As New Thread(AddressOf Work) With {.IsBackground = True}
        worker.Start()
        Try
            Do
                Dim type, status As Integer
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If type = 6 Then
                    SyncLock _sendLock
                        _cancelUpTo = _received
                        Dim w As New TdsWriter
                        Done(w, &HFD, &H20, 0, 0) : Send(w)
                    End SyncLock
                Else
                    _received += 1
                    _queue.Add(New Object() {type, status, msg, _received})
                End If
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        Finally
            _queue.CompleteAdding()
        End Try
    End Sub

    Private Sub Work()
        Try
            For Each item In _queue.GetConsumingEnumerable()
                Dim type = CInt(item(0)), status = CInt(item(1)), msg = DirectCast(item(2), Byte()), n = CInt(item(3))
                If _session Is Nothing AndAlso type <> &H12 AndAlso type <> &H10 Then Exit For
                If _session IsNot Nothing AndAlso (status And &H18) <> 0 Then ResetSession((status And &H8) <> 0)
                Dim w As New TdsWriter, ok = True
                SyncLock _sendLock
                    If n <= _cancelUpTo Then Continue For
                End SyncLock
                Select Case type
                    Case &H12 : Prelogin(w)
                    Case &H10 : ok = Login(msg, w)
                    Case 1 : Batch(msg, w)
                    Case 3 : Rpc(msg, w)
                    Case &HE : TransactionRequest(msg, w)
                    ' Bulk load (type 7) and any other packet type end the connection here,
                    ' whereas SQL Server accepts bulk load.
                    Case Else : Throw New InvalidDataException("TDS packet type " & type)
                End Select
                SyncLock _sendLock
                    If n > _cancelUpTo Then Send(w)
                End SyncLock
                If Not ok Then Exit For
            Next
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection " & _spid & ": " & ex.ToString())
        Finally
            Try
                If _session IsNot Nothing Then
                    If _session.InTransaction Then _session.RollbackTransaction()
                    _session.Close()
                End If
            Catch ex As Exception
                Console.Error.WriteLine("connection " & _spid & " close: " & ex.Message)
            End Try
            _io.Dispose()
        End Try
    End Sub

    ' ---- packets ----
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream, hdr(7) As Byte, first = True
        Do
            If Not ReadFull(hdr, 8) Then Return Nothing
            Dim len = ((CInt(hdr(2)) << 8) Or hdr(3)) - 8
            If first Then type = hdr(0) : status = hdr(1) : first = False
            Dim body(len - 1) As Byte
            If Not ReadFull(body, len) Then Return Nothing
            ms.Write(body, 0, len)
            If (hdr(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadFull(b As Byte(), n As Integer) As Boolean
        Dim got = 0
        Do While got < n
            Dim k = _io.Read(b, got, n - got)
            If k <= 0 Then Return False
            got += k
        Loop
        Return True
    End Function

    Private Sub Send(w As TdsWriter)
        Dim data = w.ToArray(), pos = 0
        If data.Length = 0 Then Return
        Dim out As New MemoryStream
        Do
            Dim n = Math.Min(_packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            out.Write({4, If(last, 1, 0), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), CByte(_spid >> 8), CByte(_spid And &HFF), CByte(_packetId), 0}, 0, 8)
            out.Write(data, pos, n)
            _packetId = (_packetId + 1) And &HFF
            pos += n
        Loop Until pos >= data.Length
        _io.Write(out.GetBuffer(), 0, CInt(out.Length))
    End Sub

    ' ---- tokens ----
    Private Shared Sub Done(w As TdsWriter, tok As Integer, status As Integer, curCmd As Integer, count As Long)
        w.U8(tok) : w.U16(status) : w.U16(curCmd) : w.I64(count)
    End Sub

    Private Shared Sub Err(w As TdsWriter, number As Integer, cls As Integer, msg As String, proc As String)
        msg = If(msg, "")
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        Dim s = w.BeginToken(&HAA)
        w.I32(number) : w.U8(1) : w.U8(cls) : w.USVarChar(msg) : w.BVarChar(ServerName) : w.BVarChar(proc) : w.I32(1)
        w.EndToken(s)
    End Sub

    Private Shared Sub EnvChange(w As TdsWriter, type As Integer, newValue As String, oldValue As String)
        Dim s = w.BeginToken(&HE3)
        w.U8(type) : w.BVarChar(newValue) : w.BVarChar(oldValue)
        w.EndToken(s)
    End Sub

    Private Sub BeginEnv(w As TdsWriter)
        _tranId = Interlocked.Increment(_nextTran)
        Dim s = w.BeginToken(&HE3)
        w.U8(8) : w.U8(8) : w.I64(_tranId) : w.U8(0)
        w.EndToken(s)
    End Sub

    ''' <summary>ENVCHANGE 9 (commit) or 10 (rollback) for the open transaction.</summary>
    Private Sub EndEnv(w As TdsWriter, type As Integer)
        Dim s = w.BeginToken(&HE3)
        w.U8(type) : w.U8(0) : w.U8(8) : w.I64(_tranId)
        w.EndToken(s)
        _tranId = 0
    End Sub

    ' ---- requests ----
    Private Sub Prelogin(w As TdsWriter)
        ' VERSION 12.0.2000, ENCRYPTION NOT_SUP, INSTOPT ok, MARS off
        Dim opts = {New Byte() {12, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, Nothing, New Byte() {0}}
        Dim off = 4 * 5 + 1
        ' No TLS is offered, so a client that requires encryption cannot connect, unlike SQL
        ' Server.
        For i = 0 To opts.Length - 1
            If opts(i) Is Nothing Then Continue For
            w.U8(i) : w.U8(off >> 8) : w.U8(off) : w.U8(0) : w.U8(opts(i).Length)
            off += opts(i).Length
        Next
        w.U8(&HFF)
        For Each o In opts
            If o IsNot Nothing Then w.Raw(o)
        Next
    End Sub

    Private Function Login(m As Byte(), w As TdsWriter) As Boolean
        Dim field = Function(i As Integer) Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 36 + i * 4), BitConverter.ToUInt16(m, 38 + i * 4) * 2)
        ' Only SQL logins work here; the SSPI data and feature extensions of LOGIN7 are not read,
        ' so integrated authentication is unavailable.
        Dim user = field(1), db = field(8)
        Dim pw = Encoding.Unicode.GetBytes(field(2))
        For i = 0 To pw.Length - 1
            Dim b = pw(i) Xor &HA5
            pw(i) = CByte(((b << 4) And &HF0) Or (b >> 4))
        Next
        Dim loginFailed = "Login failed for user '" & user & "'."
        If Not _engine.CheckLogin(user, Encoding.Unicode.GetString(pw)) Then
            Err(w, 18456, 14, loginFailed, "") : Done(w, &HFD, 2, 0, 0) : Return False
        End If
        If db = "" Then db = "master"
        Try
            _session = _engine.OpenSession(db)
        Catch ex As Exception
            Console.Error.WriteLine("open " & db & ": " & ex.Message)
        End Try
        If _session Is Nothing Then
            Err(w, 4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed.", "")
            Err(w, 18456, 14, loginFailed, "") : Done(w, &HFD, 2, 0, 0) : Return False
        End If
        _loginCatalog = If(_session.Catalog, db)
        Dim pkt = BitConverter.ToInt32(m, 8)
        If pkt >= 512 AndAlso pkt <= 32767 Then _packetSize = pkt
        EnvChange(w, 1, _loginCatalog, "master")
        EnvChange(w, 2, "us_english", "")
        Dim s = w.BeginToken(&HE3)
        w.U8(7) : w.U8(5) : w.Raw(TdsType.Collation) : w.U8(0)
        w.EndToken(s)
        EnvChange(w, 4, _packetSize.ToString(), "4096")
        s = w.BeginToken(&HAD)
        ' The TDS version and server version are fixed, not negotiated from the client's request
        ' as SQL Server does.
        w.U8(1) : w.Raw({&H74, 0, 0, 4}) : w.BVarChar("Microsoft SQL Server") : w.Raw({12, 0, 7, &HD0})
        w.EndToken(s)
        Done(w, &HFD, 0, 0, 0)
        Return True
    End Function

    ''' <summary>RESETCONNECTION(SKIPTRAN) on a pooled connection's next request.</summary>
    Private Sub ResetSession(rollback As Boolean)
        ' Only the transaction and the database are reset, whereas SQL Server's reset also clears
        ' SET options, temporary tables and other session state.
        Try
            If rollback AndAlso _session.InTransaction Then _session.RollbackTransaction() : _tranId = 0
            If Not String.Equals(_session.Catalog, _loginCatalog, StringComparison.OrdinalIgnoreCase) Then _session.Catalog = _loginCatalog
        Catch ex As Exception
            Console.Error.WriteLine("reset: " & ex.Message)
        End Try
    End Sub

    Private Sub Batch(m As Byte(), w As TdsWriter)
        Dim r As New TdsReader(m) : r.SkipAllHeaders()
        Dim sql = Encoding.Unicode.GetString(m, r.Pos, m.Length - r.Pos)
        Dim res = Execute(w, Function() _session.ExecuteBatch(sql), False, "", sql)
        Done(w, &HFD, If(res.ErrorMessage Is Nothing, 0, 2), 0, 0)
    End Sub

    Private Sub Rpc(m As Byte(), w As TdsWriter)
        Dim r As New TdsReader(m) : r.SkipAllHeaders()
        Do While Not r.AtEnd
            Dim nameLen = r.U16(), name As String
            If nameLen = &HFFFF Then
                Dim id = r.U16()
                ' Procedure ids other than 10 reach the engine as sp_procN, whereas SQL Server
                ' runs the system procedure behind each id, such as sp_prepexec (13).
                name = If(id = 10, "sp_executesql", "sp_proc" & id)
            Else
                name = r.UStr(nameLen)
            End If
            r.U16() ' option flags
            Dim sent As New List(Of QueryParam), types As New List(Of TdsType), passed As New List(Of QueryParam)
            Do While Not r.AtEnd
                Dim b = r.Data(r.Pos)
                If b = &HFF OrElse b = &H80 OrElse b = &HFE Then Exit Do
                Dim p As New QueryParam With {.Name = r.BVarChar()}
                Dim st = r.U8(), t = TdsType.Read(r)
                p.Value = t.ReadValue(r) : p.IsOutput = (st And 1) <> 0 : p.SqlType = t.SqlName()
                p.MaxLength = If(t.IsPlp, -1, If(t.IsUnicode, t.MaxLen \ 2, t.MaxLen)) : p.Precision = t.Prec : p.Scale = t.Scale
                sent.Add(p) : types.Add(t)
                If (st And 2) = 0 OrElse p.IsOutput Then passed.Add(p)
            Loop
            Dim more = Not r.AtEnd
            If more Then r.U8()
            Dim res = Execute(w, Function() _session.ExecuteRpc(name, passed), True, name, If(name = "sp_executesql" AndAlso passed.Count > 0, CStr(passed(0).Value), name))
            If res.ErrorMessage Is Nothing OrElse res.ReturnStatus.HasValue Then w.U8(&H79) : w.I32(If(res.ReturnStatus, 0))
            For i = 0 To sent.Count - 1
                Dim p = sent(i), t = types(i), v = p.Value
                If Not p.IsOutput Then Continue For
                Dim o = res.OutputParams.Find(Function(x) String.Equals(If(x.Name, "").TrimStart("@"c), p.Name.TrimStart("@"c), StringComparison.OrdinalIgnoreCase))
                If o IsNot Nothing Then v = o.Value
                Try
                    v = t.Convert(v)
                Catch ex As Exception
                    v = Nothing
                End Try
                w.U8(&HAC) : w.U16(i) : w.BVarChar(p.Name) : w.U8(1) : w.I32(0) : w.U16(0)
                t.Write(w) : t.WriteValue(w, v)
            Next
            Done(w, &HFE, If(res.ErrorMessage Is Nothing, 0, 2) Or If(more, 1, 0), 0, 0)
        Loop
    End Sub

    Private Sub TransactionRequest(m As Byte(), w As TdsWriter)
        Dim r As New TdsReader(m) : r.SkipAllHeaders()
        Dim req = r.U16()
        Try
            ' Only begin (5), commit (7) and rollback (8) act; the isolation level and name of a
            ' begin are not read, and other requests such as save (9) just get a DONE.
            Select Case req
                Case 5
                    _session.BeginTransaction() : BeginEnv(w)
                Case 7, 8
                    r.BVarChar()
                    Dim again = Not r.AtEnd AndAlso r.U8() <> 0
                    If req = 7 Then _session.CommitTransaction() Else _session.RollbackTransaction()
                    EndEnv(w, If(req = 7, 9, 10))
                    If again Then _session.BeginTransaction() : BeginEnv(w)
            End Select
            Done(w, &HFD, 0, 0, 0)
        Catch ex As Exception
            Err(w, 3902, 16, ex.Message, "") : Done(w, &HFD, 2, 0, 0)
        End Try
    End Sub

    ''' <summary>Runs a batch or RPC and writes its result sets, counts, error and the changes of transaction or database.</summary>
    Private Function Execute(w As TdsWriter, run As Func(Of BatchResult), inProc As Boolean, proc As String, what As String) As BatchResult
        Dim wasTran = _session.InTransaction, wasCatalog = _session.Catalog
        Dim res As BatchResult
        Try
            res = If(run(), New BatchResult)
        Catch ex As Exception
            Console.Error.WriteLine("engine: " & ex.Message)
            res = New BatchResult With {.ErrorMessage = ex.Message}
        End Try
        Dim tok = If(inProc, &HFF, &HFD)
        For Each it In res.Items
            If it.Columns IsNot Nothing AndAlso it.Columns.Count > 0 Then
                Dim rows = If(it.Rows, New List(Of Object()))
                TdsResults.WriteRows(w, it.Columns, rows)
                Done(w, tok, &H11, &HC1, rows.Count)
            ElseIf it.RowCount >= 0 Then
                Done(w, tok, &H11, &HC5, it.RowCount)
            End If
        Next
        ' Errors go to the log too, so the db/ writers see what the stand-in refused.
        If res.ErrorMessage IsNot Nothing Then Console.Error.WriteLine("error " & res.ErrorNumber & ": " & res.ErrorMessage & " | " & Left(If(what, ""), 200).Replace(vbCr, " ").Replace(vbLf, " "))
        If res.ErrorMessage IsNot Nothing Then Err(w, res.ErrorNumber, 16, res.ErrorMessage, If(inProc AndAlso proc <> "sp_executesql", proc, ""))
        Try
            Dim nowTran = _session.InTransaction
            If nowTran AndAlso Not wasTran Then BeginEnv(w)
            If wasTran AndAlso Not nowTran Then EndEnv(w, If(res.ErrorMessage Is Nothing AndAlso Not _session.RolledBack, 9, 10))
            If Not String.Equals(wasCatalog, _session.Catalog, StringComparison.OrdinalIgnoreCase) Then EnvChange(w, 1, _session.Catalog, wasCatalog)
        Catch ex As Exception
            Console.Error.WriteLine("session: " & ex.Message)
        End Try
        Return res
    End Function
End Class
