' Stand-in for SQL Server (TDS) handing statements on to PostgreSQL: one client connection, with
' its PostgreSQL session (sign-in, SQL batches, RPC, transactions, ATTENTION, errors and notices), and
' MARS: the sessions that the client multiplexes with SMP all share that one PostgreSQL session.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Npgsql

Public Class Session
    Implements ISqlContext

    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private packetSize As Integer = 4096
    Private packetId As Byte = 1
    Private pg As NpgsqlConnection
    Private user As String = "", database As String = ""

    ' request handling: the socket thread reads, the worker runs; ATTENTION cancels the running one
    Private ReadOnly lk As New Object
    Private ReadOnly queue As New BlockingCollection(Of Tuple(Of Byte, Byte, Byte(), Integer))
    Private running As Boolean, attention As Boolean
    Private current As NpgsqlBatch
    Private runSid As Integer                                        ' SMP session of the running request
    Private ReadOnly waiting As New HashSet(Of Integer)               ' sessions with a request queued or running
    Private ReadOnly cancelled As New HashSet(Of Integer)             ' ... of which ATTENTION cancelled

    ' MARS: granted in PRELOGIN, then (Mono: after LOGIN7) every TDS packet travels in SMP; per session
    ' {last SEQNUM received, last sent}
    Private marsGranted As Boolean, mars As Boolean
    Private ReadOnly sendLock As New Object
    Private ReadOnly smp As New Dictionary(Of Integer, UInteger())
    Private ReadOnly parts As New Dictionary(Of Integer, Tuple(Of MemoryStream, Byte))

    ' session state
    Private inTran As Boolean
    Private tranId As Long
    Private identity As Object
    Private vars As New Dictionary(Of String, Param)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly notices As New List(Of PostgresNotice)
    Private ReadOnly procCache As New Dictionary(Of String, String())
    Private ReadOnly identCache As New Dictionary(Of String, String)

    Public Sub New(c As TcpClient)
        client = c
        client.NoDelay = True
        net = c.GetStream()
    End Sub

    ' ---------------------------------------------------------------- packets

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>One TDS packet (header and body) and its SMP session; Nothing when the client has gone.</summary>
    Private Function ReadPacket(ByRef sid As Integer) As Byte()
        Do
            Dim h = ReadExact(If(mars, 16, 8))
            If h Is Nothing Then Return Nothing
            If Not mars AndAlso marsGranted AndAlso h(0) = &H53 Then
                mars = True                                          ' SMID: the client has switched to SMP
                Dim rest = ReadExact(8)
                If rest Is Nothing Then Return Nothing
                h = h.Concat(rest).ToArray()
            End If
            If Not mars Then
                Dim len = (CInt(h(2)) << 8) Or h(3)
                Dim body = If(len > 8, ReadExact(len - 8), New Byte() {})
                If body Is Nothing Then Return Nothing
                sid = 0
                Return h.Concat(body).ToArray()
            End If
            sid = BitConverter.ToUInt16(h, 2)                        ' SMID, FLAGS, SID, LENGTH, SEQNUM, WNDW
            Dim smpLen = CInt(BitConverter.ToUInt32(h, 4)), seq = BitConverter.ToUInt32(h, 8)
            Dim payload = If(smpLen > 16, ReadExact(smpLen - 16), New Byte() {})
            If payload Is Nothing Then Return Nothing
            SyncLock sendLock
                Select Case h(1)
                    Case 1 : smp(sid) = New UInteger() {seq, 0}      ' SYN
                    Case 4 : smp.Remove(sid)                          ' FIN
                    Case 8                                            ' DATA; ACKs (2) change nothing here
                        If Not smp.ContainsKey(sid) Then smp(sid) = New UInteger() {seq, 0}
                        smp(sid)(0) = seq
                        ' inside a message the window is opened by an ACK, after it by the reply
                        If payload.Length < 8 OrElse (payload(1) And 1) = 0 Then SendSmp(2, sid, Nothing)
                        Return payload
                End Select
            End SyncLock
        Loop
    End Function

    ''' <summary>Writes an SMP packet (DATA with a TDS packet, or ACK); the caller holds sendLock.</summary>
    Private Sub SendSmp(flags As Byte, sid As Integer, payload As Byte())
        Dim st As UInteger() = Nothing
        If Not smp.TryGetValue(sid, st) Then Return                  ' session closed by the client
        If flags = 8 Then st(1) += 1UI
        Dim w As New TdsWriter
        w.U8(&H53) : w.U8(flags) : w.U16(sid) : w.U32(16 + If(payload Is Nothing, 0, payload.Length))
        w.U32(st(1)) : w.U32(st(0) + 4UI)
        If payload IsNot Nothing Then w.Raw(payload)
        net.Write(w.Ms.ToArray(), 0, CInt(w.Ms.Length))
    End Sub

    ''' <summary>One message (all its packets) and its SMP session; Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte, ByRef sid As Integer) As Byte()
        Do
            Dim p = ReadPacket(sid)
            If p Is Nothing Then Return Nothing
            Dim part As Tuple(Of MemoryStream, Byte) = Nothing
            If Not parts.TryGetValue(sid, part) Then part = Tuple.Create(New MemoryStream, p(1)) : parts(sid) = part
            Dim len = Math.Min(p.Length, (CInt(p(2)) << 8) Or p(3))
            If len > 8 Then part.Item1.Write(p, 8, len - 8)
            If (p(1) And 1) <> 0 Then
                parts.Remove(sid)
                type = p(0) : status = part.Item2 Or p(1)
                Return part.Item1.ToArray()
            End If
        Loop
    End Function

    Private Sub Send(type As Byte, data As Byte(), sid As Integer)
        Dim max = packetSize - 8
        Dim off = 0
        Do
            Dim n = Math.Min(max, data.Length - off)
            Dim last = off + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = type : p(1) = If(last, CByte(1), CByte(0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And &HFF)
            p(6) = packetId : packetId = CByte((packetId + 1) Mod 256)
            Array.Copy(data, off, p, 8, n)
            SyncLock sendLock
                If mars Then SendSmp(8, sid, p) Else net.Write(p, 0, p.Length)
            End SyncLock
            off += n
        Loop Until off >= data.Length
    End Sub

    ' ---------------------------------------------------------------- connection life

    Public Sub Run()
        Dim worker As Threading.Thread = Nothing
        Try
            Dim type As Byte, status As Byte, sid As Integer
            Dim msg = ReadMessage(type, status, sid)
            If msg IsNot Nothing AndAlso type = 18 Then
                marsGranted = MarsAsked(msg)
                Send(4, PreloginReply(marsGranted), sid)
                msg = ReadMessage(type, status, sid)
            End If
            If msg Is Nothing OrElse type <> 16 OrElse Not Login(msg, sid) Then Return
            worker = New Threading.Thread(AddressOf Work) With {.IsBackground = True}
            worker.Start()
            Do
                msg = ReadMessage(type, status, sid)
                If msg Is Nothing Then Exit Do
                If type = 6 Then
                    SyncLock lk
                        Log("attention from " & user & If(waiting.Contains(sid), " (cancelling)", ""))
                        If waiting.Contains(sid) Then
                            cancelled.Add(sid)
                            If running AndAlso runSid = sid Then
                                attention = True
                                Try
                                    If current IsNot Nothing Then current.Cancel()
                                Catch
                                End Try
                            End If
                        Else
                            Dim w As New TdsWriter : w.Done(&HFD, &H20, 0, 0)
                            Send(4, w.Ms.ToArray(), sid)
                        End If
                    End SyncLock
                Else
                    SyncLock lk
                        waiting.Add(sid) : cancelled.Remove(sid)
                    End SyncLock
                    queue.Add(Tuple.Create(type, status, msg, sid))
                End If
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        Catch ex As Exception
            Log("session error: " & ex.ToString())
        Finally
            queue.CompleteAdding()
            SyncLock lk
                attention = True
                Try
                    If current IsNot Nothing Then current.Cancel()
                Catch
                End Try
            End SyncLock
            If worker IsNot Nothing Then worker.Join(5000)
            Try
                If pg IsNot Nothing Then pg.Dispose()
            Catch
            End Try
            client.Close()
        End Try
    End Sub

    Private Sub Work()
        For Each item In queue.GetConsumingEnumerable()
            SyncLock lk
                runSid = item.Item4 : running = True : attention = cancelled.Contains(runSid)
            End SyncLock
            Dim w As New TdsWriter
            Dim closeAfter = False
            Try
                ' Both reset flags are handled alike, so a reset that asks to keep the transaction
                ' still rolls it back, whereas SQL Server keeps the transaction for that flag.
                If (item.Item2 And &H18) <> 0 Then ResetConnection(w)
                Select Case item.Item1
                    Case 1 : SqlBatch(New TdsReader(item.Item3), w)
                    Case 3 : Rpc(New TdsReader(item.Item3), w)
                    Case 14 : TransactionRequest(New TdsReader(item.Item3), w)
                    Case Else : Throw New TdsError(50000, 16, 1, "Unsupported TDS request type " & item.Item1 & ".")
                End Select
            Catch ex As TdsError
                w.Message(&HAA, ex.Number, ex.State, ex.Cls, ex.Message)
                w.Done(&HFD, 2, 0, 0)
            Catch ex As PostgresException
                WriteError(w, ex)
                w.Done(&HFD, 2, 0, 0)
            Catch ex As Exception
                Log("request failed: " & ex.ToString())
                Dim broken = pg Is Nothing OrElse pg.FullState.HasFlag(Data.ConnectionState.Broken) OrElse pg.State <> Data.ConnectionState.Open
                w.Message(&HAA, 50000, 1, If(broken, 20, 16), ex.Message)
                w.Done(&HFD, 2, 0, 0)
                closeAfter = broken
            End Try
            SyncLock lk
                If attention Then w.Done(&HFD, &H20, 0, 0)
                running = False : attention = False : current = Nothing
                waiting.Remove(item.Item4) : cancelled.Remove(item.Item4)
                Try
                    Send(4, w.Ms.ToArray(), item.Item4)
                    If closeAfter Then client.Close()
                Catch
                End Try
            End SyncLock
        Next
    End Sub

    ''' <summary>Whether the client's PRELOGIN asks for MARS (option 4 = 1).</summary>
    Private Shared Function MarsAsked(m As Byte()) As Boolean
        Dim i = 0
        While i + 4 < m.Length AndAlso m(i) <> &HFF
            Dim off = (CInt(m(i + 1)) << 8) Or m(i + 2)
            If m(i) = 4 AndAlso m(i + 4) > 0 AndAlso off < m.Length Then Return m(off) = 1
            i += 5
        End While
        Return False
    End Function

    Private Function PreloginReply(withMars As Boolean) As Byte()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, MARS, terminator
        Dim opts As (Integer, Byte())() = {(0, New Byte() {12, 0, 7, &HD0, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}), (4, New Byte() {If(withMars, 1, 0)})}
        Dim w As New TdsWriter
        Dim off = opts.Length * 5 + 1
        For Each o In opts
            w.U8(o.Item1) : w.U8(off >> 8) : w.U8(off And &HFF) : w.U8(0) : w.U8(o.Item2.Length)
            off += o.Item2.Length
        Next
        w.U8(&HFF)
        For Each o In opts : w.Raw(o.Item2) : Next
        Return w.Ms.ToArray()
    End Function

    Private Function Login(m As Byte(), sid As Integer) As Boolean
        Dim field = Function(at As Integer) As String
                        Dim off = BitConverter.ToUInt16(m, at), n = BitConverter.ToUInt16(m, at + 2)
                        Return Encoding.Unicode.GetString(m, off, n * 2)
                    End Function
        Dim reqSize = CInt(BitConverter.ToUInt32(m, 8))
        user = field(40)
        Dim pwOff = BitConverter.ToUInt16(m, 44), pwLen = BitConverter.ToUInt16(m, 46)
        Dim pw(pwLen * 2 - 1) As Byte
        For i = 0 To pw.Length - 1
            Dim b = m(pwOff + i) Xor &HA5
            pw(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim password = Encoding.Unicode.GetString(pw)
        database = field(68)
        Dim w As New TdsWriter
        Dim openAs = Sub(role As String)
                         Dim cs As New NpgsqlConnectionStringBuilder With {
                             .Host = PgHost, .Port = PgPort, .Username = role, .Password = password,
                             .Database = If(database = "", role, database), .Pooling = False, .Enlist = False,
                             .SearchPath = "dbo, public", .CommandTimeout = 0, .Timeout = 15,
                             .ApplicationName = "SqlServerStandIn"}
                         pg = New NpgsqlConnection(cs.ConnectionString)
                         AddHandler pg.Notice, Sub(s, e)
                                                   SyncLock notices : notices.Add(e.Notice) : End SyncLock
                                               End Sub
                         pg.Open()
                     End Sub
        Try
            If user = "" Then Throw New TdsError(18456, 14, 1, "Login failed for user ''.")
            ' Every sign-in here is a password one: an empty password is refused as a wrong one.
            If password = "" Then Throw New TdsError(18456, 14, 1, "Login failed for user '" & user & "'.")
            Try
                openAs(user)
            Catch ex As PostgresException When (ex.SqlState = "28P01" OrElse ex.SqlState = "28000") AndAlso user <> user.ToLowerInvariant()
                openAs(user.ToLowerInvariant())              ' SQL Server sign-in names ignore case
            End Try
            Using c As New NpgsqlCommand("SET search_path TO dbo, public", pg) : c.ExecuteNonQuery() : End Using
        Catch ex As PostgresException When ex.SqlState = "28P01" OrElse ex.SqlState = "28000"
            Return LoginFailed(w, sid, 18456, 14, "Login failed for user '" & user & "'.")
        Catch ex As PostgresException When ex.SqlState = "3D000"
            Return LoginFailed(w, sid, 4060, 11, "Cannot open database """ & database & """ requested by the login. The login failed.")
        Catch ex As TdsError
            Return LoginFailed(w, sid, ex.Number, ex.Cls, ex.Message)
        Catch ex As Exception
            Return LoginFailed(w, sid, 53, 20, "The SQL Server stand-in could not reach PostgreSQL: " & ex.Message)
        End Try
        ' Without a database in the sign-in, the session uses the database named like the user,
        ' whereas SQL Server falls back to the login's default database.
        If database = "" Then database = user
        packetSize = Math.Max(512, Math.Min(32767, If(reqSize = 0, 4096, reqSize)))
        w.EnvString(1, database, "master")
        w.EnvBytes(7, Col.Collation, New Byte() {})
        ' The language is always announced as us_english, whatever the sign-in asks for, whereas
        ' SQL Server switches to the requested language.
        w.EnvString(2, "us_english", "")
        w.Token(&HAD, Sub(b)
                          b.U8(1) : b.Raw(New Byte() {&H74, 0, 0, 4})
                          b.BVarChar("Microsoft SQL Server") : b.Raw(New Byte() {12, 0, 7, &HD0})
                      End Sub)
        w.EnvString(4, packetSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
        Send(4, w.Ms.ToArray(), sid)
        Log("login " & user & " / " & database & If(marsGranted, " (MARS)", ""))
        Return True
    End Function

    Private Function LoginFailed(w As TdsWriter, sid As Integer, number As Integer, cls As Integer, text As String) As Boolean
        Log("login refused: " & user & " / " & database & ": " & text)
        w.Message(&HAA, number, 1, cls, text)
        w.Done(&HFD, 2, 0, 0)
        Send(4, w.Ms.ToArray(), sid)
        Return False
    End Function

    ''' <summary>
    ''' A reset only ends an open transaction, so the PostgreSQL session's settings and temporary
    ''' tables stay, whereas SQL Server's connection reset also clears such session state.
    ''' </summary>
    Private Sub ResetConnection(w As TdsWriter)
        If inTran Then
            Simple("ROLLBACK")
            inTran = False
        End If
        w.EnvBytes(18, New Byte() {}, New Byte() {})
    End Sub

    ' ---------------------------------------------------------------- requests

    Private Shared Sub SkipAllHeaders(r As TdsReader)
        Dim total = BitConverter.ToUInt32(r.Data, r.Pos)
        If total >= 4 AndAlso total <= r.Data.Length - r.Pos Then r.Pos += CInt(total)
    End Sub

    Private Sub SqlBatch(r As TdsReader, w As TdsWriter)
        SkipAllHeaders(r)
        Dim text = r.UStr((r.Data.Length - r.Pos) \ 2)
        vars = New Dictionary(Of String, Param)(StringComparer.OrdinalIgnoreCase)
        RunBatch(text, w, &HFD, True)
    End Sub

    ''' <summary>Runs every statement of a batch; False after an error (already answered).</summary>
    Private Function RunBatch(text As String, w As TdsWriter, doneTok As Integer, isLast As Boolean) As Boolean
        Dim stmts = SplitStatements(Tokenize(text))
        If stmts.Count = 0 Then
            w.Done(doneTok, If(isLast, 0, 1), 0, 0)
            Return True
        End If
        For n = 0 To stmts.Count - 1
            If attention Then Return False
            Dim st As Stmt
            Try
                st = Translate(stmts(n), Me)
            Catch ex As TdsError
                w.Message(&HAA, ex.Number, ex.State, ex.Cls, ex.Message)
                w.Done(doneTok, If(doneTok = &HFF, 3, 2), 0, 0)
                Return False
            End Try
            If Not RunStatement(st, w, doneTok, Not isLast OrElse n < stmts.Count - 1) Then Return False
        Next
        Return True
    End Function

    Private Sub Rpc(r As TdsReader, w As TdsWriter)
        SkipAllHeaders(r)
        Do
            Dim nameLen = r.U16()
            Dim proc As String
            If nameLen = &HFFFF Then
                Dim id = r.U16()
                proc = If(id = 10, "sp_executesql", "#" & id)
            Else
                proc = r.UStr(nameLen)
            End If
            r.U16()                                                  ' option flags
            Dim pars As New List(Of Param)
            While Not r.AtEnd AndAlso r.Data(r.Pos) <> &HFF AndAlso r.Data(r.Pos) <> &H80
                pars.Add(Param.Read(r))
            End While
            Dim more = Not r.AtEnd
            If more Then r.Pos += 1
            If Not RunRpc(proc, pars, w, more) Then Return
            If Not more OrElse r.AtEnd Then Exit Do
        Loop
    End Sub

    Private Function RunRpc(proc As String, pars As List(Of Param), w As TdsWriter, more As Boolean) As Boolean
        vars = New Dictionary(Of String, Param)(StringComparer.OrdinalIgnoreCase)
        Dim ok As Boolean
        Dim lower = proc.ToLowerInvariant().Replace("[", "").Replace("]", "")
        If lower = "sp_executesql" OrElse lower = "sys.sp_executesql" Then
            If pars.Count = 0 Then Throw New TdsError(201, 16, 4, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
            For Each p In pars.Skip(2)
                vars(p.Name) = p
            Next
            ok = RunBatch(CStr(If(TypeOf pars(0).Value Is String, pars(0).Value, "")), w, &HFF, False)
        ElseIf lower.StartsWith("#") OrElse lower.StartsWith("sp_") Then
            Throw New TdsError(2812, 16, 62, "Could not find stored procedure '" & proc & "'.")
        Else
            Dim args As New List(Of CallArg)
            Dim st As New Stmt
            For Each p In pars
                If p.Name.Equals("@RETURN_VALUE", StringComparison.OrdinalIgnoreCase) Then Continue For
                If p.Name <> "" Then vars(p.Name) = p
                Dim a As New CallArg With {.OutVar = If(p.IsOutput AndAlso p.Name <> "", p.Name, Nothing)}
                If p.Name <> "" Then a.PgName = p.Name.TrimStart("@"c).ToLowerInvariant()
                st.Params.Add(p)
                a.ValueSql = "$" & st.Params.Count
                args.Add(a)
            Next
            Try
                BuildCall(proc, args, Me, st)
            Catch ex As TdsError
                w.Message(&HAA, ex.Number, ex.State, ex.Cls, ex.Message)
                w.Done(&HFE, 2, 0, 0)
                Return False
            End Try
            ' parameters that PostgreSQL returns (OUT) are not passed: keep only the referenced ones
            Dim used As New List(Of Param)
            Dim sql = Text.RegularExpressions.Regex.Replace(st.Sql, "\$(\d+)", Function(mm)
                                                                                    Dim p = st.Params(CInt(mm.Groups(1).Value) - 1)
                                                                                    used.Add(p)
                                                                                    Return "$" & used.Count
                                                                                End Function)
            st.Sql = sql : st.Params = used
            ok = RunStatement(st, w, &HFF, True)
        End If
        If Not ok Then
            If Not attention Then w.Done(&HFE, If(more, 3, 2), 0, 0)
            Return False
        End If
        ' The return status is always 0, whatever the PostgreSQL function returns, whereas SQL
        ' Server sends the procedure's RETURN value.
        w.U8(&H79) : w.U32(0)                                        ' RETURNSTATUS 0
        For k = 0 To pars.Count - 1
            Dim p = pars(k)
            If Not p.IsOutput Then Continue For
            Dim c = Col.FromParam(p)
            w.U8(&HAC) : w.U16(k) : w.BVarChar(p.Name) : w.U8(1) : w.U32(0) : w.U16(1)
            c.WriteTypeInfo(w)
            c.WriteValue(w, p.Value)
        Next
        w.Done(&HFE, If(more, 1, 0), 0, 0)
        Return True
    End Function

    ''' <summary>Runs one translated statement and writes its result set, messages and DONE.</summary>
    Private Function RunStatement(st As Stmt, w As TdsWriter, doneTok As Integer, more As Boolean) As Boolean
        Dim identCol As String = Nothing
        If st.InsertTable IsNot Nothing Then
            identCol = IdentityColumn(st.InsertTable)
            If identCol IsNot Nothing Then st.Sql = st.Sql.TrimEnd(";"c, " "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab) & vbLf & "RETURNING """ & identCol.Replace("""", """""") & """"
        End If
        If inTran Then Simple("SAVEPOINT tds_statement")
        Dim cols As New List(Of Col)
        ' The whole result is read into memory and sent only after the statement completes, while
        ' SQL Server streams rows to the client as they are produced.
        Dim rows As New List(Of Object())
        Dim affected As Long = -1
        Dim stype As StatementType
        Try
            Dim b As New NpgsqlBatch(pg)
            Dim bc As New NpgsqlBatchCommand(st.Sql)
            For Each p In st.Params : bc.Parameters.Add(p.ToNpgsql()) : Next
            b.BatchCommands.Add(bc)
            SyncLock lk
                If attention Then Return False
                current = b
            End SyncLock
            Using rd = b.ExecuteReader()
                For i = 0 To rd.FieldCount - 1
                    cols.Add(Col.FromPg(rd.GetName(i), rd.GetDataTypeName(i)))
                Next
                While rd.Read()
                    Dim v(cols.Count - 1) As Object
                    For i = 0 To cols.Count - 1
                        v(i) = ReadValue(rd, i, cols(i))
                    Next
                    rows.Add(v)
                    If attention Then Exit While
                End While
            End Using
            affected = bc.RecordsAffected
            stype = bc.StatementType
            SyncLock lk : current = Nothing : End SyncLock
            If inTran Then Simple("RELEASE SAVEPOINT tds_statement")
        Catch ex As PostgresException
            SyncLock lk : current = Nothing : End SyncLock
            If inTran Then Simple("ROLLBACK TO SAVEPOINT tds_statement") : Simple("RELEASE SAVEPOINT tds_statement")
            FlushNotices(w)
            If attention Then Return False
            WriteError(w, ex)
            w.Done(doneTok, If(doneTok = &HFF, 3, 2), 0, 0)
            Return False
        Catch ex As Exception
            SyncLock lk : current = Nothing : End SyncLock
            If inTran Then
                Try
                    Simple("ROLLBACK TO SAVEPOINT tds_statement") : Simple("RELEASE SAVEPOINT tds_statement")
                Catch
                End Try
            End If
            If attention Then Return False
            Throw
        End Try
        FlushNotices(w)
        If attention Then Return False
        Dim curCmd = &HC1
        Select Case stype
            Case StatementType.Insert : curCmd = &HC3
            Case StatementType.Update : curCmd = &HC5
            Case StatementType.Delete : curCmd = &HC4
        End Select
        Dim count As Long = If(curCmd = &HC1, rows.Count, Math.Max(0L, affected))
        Dim send = cols.Count > 0
        If identCol IsNot Nothing Then
            If rows.Count > 0 Then identity = rows(rows.Count - 1)(0)
            send = False
        End If
        If cols.Count > 0 AndAlso cols.All(Function(c) c.IsVoid) Then send = False
        If st.Outs.Count > 0 Then
            Dim consumed As New HashSet(Of Integer)
            For Each o In st.Outs
                Dim k = cols.FindIndex(Function(c) c.Name.Equals(o.Value, StringComparison.OrdinalIgnoreCase))
                If k < 0 Then k = cols.FindIndex(Function(c) c.Name.Equals(o.Key.TrimStart("@"c), StringComparison.OrdinalIgnoreCase))
                If k < 0 Then Continue For
                consumed.Add(k)
                Dim p = FindVar(o.Key)
                If p IsNot Nothing Then p.Value = If(rows.Count > 0, If(rows(0)(k), DBNull.Value), DBNull.Value)
            Next
            If consumed.Count = cols.Count Then send = False
        End If
        If send Then
            Dim tw As New TdsWriter
            Try
                WriteRows(tw, cols, rows)
            Catch ex As Exception
                Log("result not sent: " & ex.ToString())
                w.Message(&HAA, 50000, 1, 16, "The result could not be sent: " & ex.Message)
                w.Done(doneTok, If(doneTok = &HFF, 3, 2), 0, 0)
                Return False
            End Try
            w.Raw(tw.Ms.ToArray())
        End If
        If st.IsCall AndAlso Not send Then count = 0
        w.Done(doneTok, &H10 Or If(more, 1, 0), If(st.IsCall AndAlso Not send, &HE0, curCmd), count)
        Return True
    End Function

    Private Shared Function ReadValue(rd As NpgsqlDataReader, i As Integer, c As Col) As Object
        If c.IsVoid OrElse rd.IsDBNull(i) Then Return Nothing
        Select Case c.Kind
            Case ColKind.Dec, ColKind.Money
                Try
                    Return rd.GetDecimal(i)
                Catch ex As Exception When TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException
                    Return CDec(rd.GetDouble(i))
                End Try
            Case ColKind.NVarChar
                Try
                    Return Col.AsText(rd.GetValue(i))
                Catch
                    Return rd.GetFieldValue(Of String)(i)
                End Try
            Case Else
                Return rd.GetValue(i)
        End Select
    End Function

    Private Shared Sub WriteRows(w As TdsWriter, cols As List(Of Col), rows As List(Of Object()))
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            If c.Untyped Then
                Dim sc = 0
                For Each r In rows
                    If r(i) IsNot Nothing Then sc = Math.Max(sc, (Decimal.GetBits(CDec(r(i)))(3) >> 16) And &HFF)
                Next
                ' A numeric result with no declared precision goes out as precision 38, with the
                ' largest scale found in its rows capped at 18, whereas SQL Server sends the type
                ' the expression was given.
                c.Scale = Math.Min(sc, 18) : c.Prec = 38
            End If
        Next
        w.U8(&H81) : w.U16(cols.Count)
        For Each c In cols
            w.U32(0) : w.U16(&H9)
            c.WriteTypeInfo(w)
            w.BVarChar(c.Name)
        Next
        For Each r In rows
            w.U8(&HD1)
            For i = 0 To cols.Count - 1 : cols(i).WriteValue(w, r(i)) : Next
        Next
    End Sub

    Private Sub FlushNotices(w As TdsWriter)
        SyncLock notices
            For Each n In notices
                w.Message(&HAB, 0, 1, 0, n.MessageText)
            Next
            notices.Clear()
        End SyncLock
    End Sub

    Private Shared Sub WriteError(w As TdsWriter, ex As PostgresException)
        Dim number = 50000, cls = 16, state = 1
        Dim s = ex.SqlState
        If s.Length = 5 AndAlso s.StartsWith("VZ") AndAlso Char.IsDigit(s(2)) AndAlso Char.IsDigit(s(3)) AndAlso Char.IsDigit(s(4)) Then
            cls = CInt(s.Substring(2, 2)) : state = CInt(s.Substring(4, 1))
        Else
            ' Only these SQLSTATEs get SQL Server's error numbers. Any other PostgreSQL error
            ' reaches the client as number 50000 with class 16 and PostgreSQL's own message text.
            Select Case s
                Case "23505" : number = 2627 : cls = 14
                Case "23503" : number = 547
                Case "23502" : number = 515
                Case "42P01" : number = 208
                Case "42703" : number = 207
                Case "42883" : number = 2812
                Case "40P01" : number = 1205 : cls = 13
                Case "57014" : number = 3617 : cls = 11
                Case "22012" : number = 8134
            End Select
        End If
        Log("error " & s & ": " & ex.MessageText)
        w.Message(&HAA, number, state, cls, ex.MessageText)
    End Sub

    Private Sub Simple(sql As String)
        Using c As New NpgsqlCommand(sql, pg) : c.ExecuteNonQuery() : End Using
    End Sub

    ' ---------------------------------------------------------------- transactions

    Private Sub TransactionRequest(r As TdsReader, w As TdsWriter)
        SkipAllHeaders(r)
        Dim req = r.U16()
        Dim oldId = BitConverter.GetBytes(tranId)
        Select Case req
            Case 5                                                   ' TM_BEGIN_XACT
                Dim iso = If(r.AtEnd, 0, r.U8())
                Dim level = ""
                Select Case iso
                    Case 1 : level = " ISOLATION LEVEL READ UNCOMMITTED"
                    Case 2 : level = " ISOLATION LEVEL READ COMMITTED"
                    ' Snapshot isolation (5) runs as REPEATABLE READ, and PostgreSQL treats READ
                    ' UNCOMMITTED as READ COMMITTED. Neither matches SQL Server, so dirty reads
                    ' never happen and there is no separate snapshot level.
                    Case 3, 5 : level = " ISOLATION LEVEL REPEATABLE READ"
                    Case 4 : level = " ISOLATION LEVEL SERIALIZABLE"
                End Select
                ' A begin inside an open transaction does not nest: PostgreSQL only warns, tranId
                ' still advances, and one commit or rollback ends the whole transaction, unlike
                ' SQL Server's counted nesting.
                Simple("BEGIN" & level)
                inTran = True : tranId += 1
                w.EnvBytes(8, BitConverter.GetBytes(tranId), New Byte() {})
            Case 7, 8                                                ' TM_COMMIT_XACT, TM_ROLLBACK_XACT
                Dim name = If(r.AtEnd, "", r.BVarChar())
                Dim flags = If(r.AtEnd, 0, r.U8())
                If req = 8 AndAlso name <> "" AndAlso inTran Then
                    Simple("ROLLBACK TO SAVEPOINT " & SavepointName(name))
                Else
                    ' A commit or rollback with no open transaction succeeds silently here,
                    ' whereas SQL Server answers with an error that there is no corresponding
                    ' BEGIN TRANSACTION.
                    If inTran Then Simple(If(req = 7, "COMMIT", "ROLLBACK"))
                    inTran = False
                    w.EnvBytes(If(req = 7, 9, 10), New Byte() {}, oldId)
                    If (flags And 1) <> 0 Then
                        Simple("BEGIN") : inTran = True : tranId += 1
                        w.EnvBytes(8, BitConverter.GetBytes(tranId), New Byte() {})
                    End If
                End If
            Case 9                                                   ' TM_SAVE_XACT
                Dim name = r.BVarChar()
                Simple("SAVEPOINT " & SavepointName(name))
            Case Else
                Throw New TdsError(50000, 16, 1, "Distributed transactions are not supported.")
        End Select
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Shared Function SavepointName(name As String) As String
        Return """sp_" & name.Replace("""", "") & """"
    End Function

    ' ---------------------------------------------------------------- ISqlContext

    Public Function FindVar(name As String) As Param Implements ISqlContext.FindVar
        Dim p As Param = Nothing
        If vars.TryGetValue(name, p) Then Return p
        Return Nothing
    End Function

    Public Function IdentitySql() As String Implements ISqlContext.IdentitySql
        If identity Is Nothing Then Return "CAST(NULL AS numeric(38,0))"
        Return "CAST(" & Convert.ToInt64(identity).ToString() & " AS numeric(38,0))"
    End Function

    Public Function ProcArgs(schema As String, name As String) As String() Implements ISqlContext.ProcArgs
        Dim key = schema & "." & name
        Dim r As String() = Nothing
        If procCache.TryGetValue(key, r) Then Return r
        Using c As New NpgsqlCommand("SELECT coalesce(p.proargnames, '{}'::text[]), coalesce(p.proargmodes::text[], '{}'::text[]), p.pronargs FROM pg_proc p JOIN pg_namespace n ON n.oid = p.pronamespace WHERE n.nspname = $1 AND p.proname = $2 ORDER BY p.pronargs DESC LIMIT 1", pg)
            c.Parameters.Add(New NpgsqlParameter With {.Value = schema})
            c.Parameters.Add(New NpgsqlParameter With {.Value = name})
            Using rd = c.ExecuteReader()
                If rd.Read() Then
                    Dim names = CType(rd.GetValue(0), String())
                    Dim modes = CType(rd.GetValue(1), String())
                    Dim n = Math.Max(names.Length, Math.Max(modes.Length, CInt(rd.GetInt16(2))))
                    ReDim r(n - 1)
                    For i = 0 To n - 1
                        r(i) = If(i < modes.Length, modes(i), "i") & ":" & If(i < names.Length, names(i), "")
                    Next
                End If
            End Using
        End Using
        procCache(key) = r
        Return r
    End Function

    ''' <summary>The identity (or serial) column of a table, Nothing if it has none.</summary>
    Private Function IdentityColumn(table As String) As String
        Dim r As String = Nothing
        If identCache.TryGetValue(table, r) Then Return r
        Using c As New NpgsqlCommand("SELECT a.attname::text FROM pg_attribute a LEFT JOIN pg_attrdef d ON d.adrelid = a.attrelid AND d.adnum = a.attnum WHERE a.attrelid = to_regclass($1) AND a.attnum > 0 AND NOT a.attisdropped AND (a.attidentity <> '' OR pg_get_expr(d.adbin, d.adrelid) LIKE 'nextval(%') ORDER BY a.attnum LIMIT 1", pg)
            c.Parameters.Add(New NpgsqlParameter With {.Value = table})
            Dim v = c.ExecuteScalar()
            r = If(v Is Nothing OrElse TypeOf v Is DBNull, Nothing, CStr(v))
        End Using
        identCache(table) = r
        Return r
    End Function
End Class
