' Stand-in for SQL Server written for the TalsaVik project (not part of the program itself).
' Session.vb: one client connection. PRELOGIN (no TLS), LOGIN7 (checked by opening the PostgreSQL
' connection with the same user and password), SQL batches, RPC sp_executesql, transaction
' manager requests (SqlTransaction) and attention; each request is answered in one reply.

Imports System.IO
Imports System.Net.Sockets
Imports System.Data
Imports Npgsql
Imports NpgsqlTypes

Public Class Session
    Private ReadOnly _client As TcpClient
    Private _io As PacketIO
    Private _engine As Engine
    Private _user As String = ""
    Private Const ServerName As String = "STANDIN"

    Public Sub New(client As TcpClient)
        _client = client
    End Sub

    Public Sub Run()
        Try
            Using stream = _client.GetStream()
                _io = New PacketIO(stream)
                Do
                    Dim type As Byte, status As Byte
                    Dim msg = _io.ReadMessage(type, status)
                    If msg Is Nothing Then Exit Do
                    Dim w As New TdsWriter()
                    Select Case type
                        Case PktPrelogin
                            _io.Send(PktReply, PreloginReply())
                            Continue Do
                        Case PktLogin7
                            If Not Login(msg) Then Exit Do
                            Continue Do
                        Case PktAttention
                            ' Requests run to completion before the next packet is read, so by now
                            ' the reply is complete: acknowledge the cancel.
                            If Engine.Log Then Console.Error.WriteLine("[standin] attention")
                            w.Done(&HFD, DoneAttn, 0, 0)
                        Case PktSqlBatch, PktRpc, PktTransMgr
                            If _engine Is Nothing Then Exit Do
                            If (status And &H18) <> 0 Then ResetSession(w, (status And &H8) <> 0)
                            Try
                                If type = PktSqlBatch Then SqlBatch(msg, w)
                                If type = PktRpc Then Rpc(msg, w)
                                If type = PktTransMgr Then TransMgr(msg, w)
                            Catch ex As Exception When Not TypeOf ex Is IOException
                                WriteError(w, ex, Nothing)
                                w.Done(&HFD, DoneError, 0, 0)
                            End Try
                        Case Else
                            w.Message(True, 50000, 1, 16, $"The stand-in does not handle TDS packets of type {type}.", ServerName)
                            w.Done(&HFD, DoneError, 0, 0)
                    End Select
                    _io.Send(PktReply, w.ToArray())
                Loop
            End Using
        Catch ex As IOException
            ' client went away
        Catch ex As Exception
            Console.Error.WriteLine("[standin] session ended: " & ex.ToString())
        Finally
            If _engine IsNot Nothing Then
                Try
                    If _engine.Tx IsNot Nothing Then _engine.EndTransaction(False)
                Catch
                End Try
                _engine.Pg.Dispose()
            End If
            _client.Close()
        End Try
    End Sub

    ' ---- PRELOGIN and LOGIN7 -------------------------------------------------------------

    Private Shared Function PreloginReply() As Byte()
        ' VERSION, ENCRYPTION = ENCRYPT_NOT_SUP (no TLS at all), INSTOPT, THREADID, MARS = off
        Dim data = New Byte()() {
            New Byte() {10, 50, CByte(6000 >> 8), CByte(6000 And &HFF), 0, 0},
            New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim w As New TdsWriter()
        Dim offset = data.Length * 5 + 1
        For i = 0 To data.Length - 1
            w.U8(i) : w.U8(offset >> 8) : w.U8(offset And &HFF) : w.U8(0) : w.U8(data(i).Length)
            offset += data(i).Length
        Next
        w.U8(&HFF)
        For Each d In data
            w.Raw(d)
        Next
        Return w.ToArray()
    End Function

    Private Function Login(msg As Byte()) As Boolean
        Dim clientVersion = BitConverter.ToUInt32(msg, 4)
        Dim packetSize = BitConverter.ToInt32(msg, 8)
        Dim field = Function(off As Integer) As Byte()
                        Dim ib = BitConverter.ToUInt16(msg, off), cch = BitConverter.ToUInt16(msg, off + 2)
                        Dim b(cch * 2 - 1) As Byte
                        Buffer.BlockCopy(msg, ib, b, 0, cch * 2)
                        Return b
                    End Function
        _user = Text.Encoding.Unicode.GetString(field(40))
        Dim pw = field(44)
        For i = 0 To pw.Length - 1
            Dim x = pw(i) Xor &HA5
            pw(i) = CByte(((x << 4) Or (x >> 4)) And &HFF)
        Next
        Dim password = Text.Encoding.Unicode.GetString(pw)
        Dim app = Text.Encoding.Unicode.GetString(field(48))
        Dim db = Text.Encoding.Unicode.GetString(field(68))
        If db = "" Then db = Settings.DefaultDatabase

        Dim w As New TdsWriter()
        Dim pg As NpgsqlConnection = Nothing
        Try
            pg = Settings.OpenPostgres(db, _user, password, app)
        Catch ex As Exception
            pg?.Dispose()
            Dim pe = TryCast(ex, PostgresException)
            If pe IsNot Nothing AndAlso pe.SqlState = "3D000" Then
                w.Message(True, 4060, 1, 11, $"Cannot open database ""{db}"" requested by the login. The login failed.", ServerName)
            End If
            w.Message(True, 18456, 1, 14, $"Login failed for user '{_user}'.", ServerName)
            w.Done(&HFD, DoneError, 0, 0)
            _io.Send(PktReply, w.ToArray())
            Console.Error.WriteLine($"[standin] login of '{_user}' to '{db}' failed: {ex.Message}")
            Return False
        End Try

        Dim version = If(clientVersion >= &H74000000UI, &H74000004UI, If(clientVersion >= &H730A0003UI, clientVersion, &H72090002UI))
        _engine = New Engine(pg) With {.TdsVersion = version}
        packetSize = If(packetSize <= 0, 4096, Math.Max(512, Math.Min(32767, packetSize)))
        w.EnvChange(1, db, "master")
        w.Message(False, 5701, 2, 0, $"Changed database context to '{db}'.", ServerName)
        w.EnvChangeBytes(7, DefaultCollation, {})
        w.EnvChange(2, "us_english", "")
        ' LOGINACK always reports the same fixed server version, whatever PostgreSQL server runs
        ' underneath.
        w.LoginAck(version, "Microsoft SQL Server", 10, 50, 6000)
        w.EnvChange(4, packetSize.ToString(), "4096")
        w.Done(&HFD, DoneFinal, 0, 0)
        _io.Send(PktReply, w.ToArray())
        _io.PacketSize = packetSize
        Return True
    End Function

    ''' <summary>A pooled connection being reused: session options back to defaults, and its
    ''' transaction rolled back unless the client asked to keep it.</summary>
    Private Sub ResetSession(w As TdsWriter, withTransaction As Boolean)
        ' Only NOCOUNT and the last identity are reset, and an open transaction is rolled back
        ' only when that flag bit is set. SQL Server's connection reset also restores every SET
        ' option and drops temporary tables.
        _engine.NoCount = False
        _engine.LastIdentity = DBNull.Value
        If withTransaction AndAlso _engine.Tx IsNot Nothing Then _engine.EndTransaction(False)
        w.EnvChangeBytes(18, {}, {})
    End Sub

    ' ---- Requests -------------------------------------------------------------------------

    Private Sub SqlBatch(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg)
        If _engine.TdsVersion >= &H72090002UI Then r.SkipAllHeaders()
        Dim sql = r.Ucs2((msg.Length - r.Pos) \ 2)
        Dim ok = RunStatements(w, sql, Nothing, False)
        w.Done(&HFD, If(ok, DoneFinal, DoneError) Or InXact(), 0, 0)
    End Sub

    Private Sub Rpc(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg)
        r.SkipAllHeaders()
        While Not r.AtEnd
            Dim nameLen = r.U16()
            Dim procId = 0
            Dim procName = ""
            If nameLen = &HFFFF Then procId = r.U16() Else procName = r.Ucs2(nameLen)
            r.U16() ' option flags
            Dim values As New List(Of Object)
            Dim params As New Dictionary(Of String, Tuple(Of Object, NpgsqlDbType))(StringComparer.OrdinalIgnoreCase)
            While Not r.AtEnd AndAlso r.Data(r.Pos) <> &H80 AndAlso r.Data(r.Pos) <> &HFF AndAlso r.Data(r.Pos) <> &HFE
                Dim pname = r.BVarChar()
                r.U8() ' status flags (output parameters are not used by the program)
                Dim t As NpgsqlDbType
                Dim v = r.TypedValue(t)
                values.Add(v)
                ' Only the third and later parameters are bound, each with the type it was sent
                ' with. The declaration string in the second parameter, which SQL Server parses to
                ' type the parameters, is never read.
                If values.Count > 2 AndAlso pname <> "" Then params(pname) = Tuple.Create(v, t)
            End While
            Dim more = Not r.AtEnd
            If more Then r.U8()
            Dim ok As Boolean
            If procId = 10 OrElse String.Equals(procName, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                ok = RunStatements(w, CStr(values(0)), params, True)
            Else
                ' Any procedure other than sp_executesql gets error 2812, including procedures
                ' that SQL Server itself provides.
                WriteError(w, New StandInException(2812, $"Could not find stored procedure '{If(procName = "", "#" & procId, procName)}'."), Nothing)
                ok = False
            End If
            w.ReturnStatus(If(ok, 0, -6))
            w.Done(&HFE, If(more, DoneMore, DoneFinal) Or If(ok, 0, DoneError) Or InXact(), 0, 0)
        End While
    End Sub

    ''' <summary>Runs the statements of a batch; DONE (or DONEINPROC inside sp_executesql) after each.
    ''' Stops at the first error, which is sent as an ERROR token.</summary>
    Private Function RunStatements(w As TdsWriter, sql As String,
                                   params As Dictionary(Of String, Tuple(Of Object, NpgsqlDbType)), inProc As Boolean) As Boolean
        Dim doneToken = If(inProc, &HFF, &HFD)
        Dim current As List(Of Tok) = Nothing
        Try
            For Each stmt In Engine.ParseStatements(sql)
                current = stmt
                Dim oldTx = _engine.TxId
                Dim res = _engine.Execute(stmt, params)
                If res.TxChange <> 0 Then WriteTxChange(w, res.TxChange, If(res.TxChange = 8, _engine.TxId, oldTx))
                If res.Columns IsNot Nothing Then
                    w.U8(&H81) : w.U16(res.Columns.Count)
                    For Each c In res.Columns
                        c.WriteMeta(w)
                    Next
                    For Each row In res.Rows
                        w.U8(&HD1)
                        For i = 0 To res.Columns.Count - 1
                            res.Columns(i).WriteValue(w, row(i))
                        Next
                    Next
                End If
                If res.Columns IsNot Nothing OrElse res.HasCount Then
                    w.Done(doneToken, DoneMore Or If(res.HasCount, DoneCount, 0) Or InXact(), res.CurCmd, res.Count)
                End If
            Next
            Return True
        Catch ex As Exception When Not TypeOf ex Is IOException
            WriteError(w, ex, If(current Is Nothing, sql, _engine.LastSql))
            Return False
        End Try
    End Function

    Private Sub TransMgr(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg)
        r.SkipAllHeaders()
        Dim request = r.U16()
        Select Case request
            Case 5 ' TM_BEGIN_XACT
                Dim iso = r.U8()
                r.BVarChar()
                _engine.BeginTransaction(MapIsolation(iso))
                WriteTxChange(w, 8, _engine.TxId)
            Case 7, 8 ' TM_COMMIT_XACT, TM_ROLLBACK_XACT
                Dim name = r.BVarChar()
                Dim flags = r.U8()
                If request = 8 AndAlso name <> "" AndAlso _engine.Tx IsNot Nothing Then
                    _engine.Tx.Rollback(name)
                ElseIf _engine.Tx Is Nothing Then
                    Throw New StandInException(If(request = 7, 3902, 3903), "The transaction request has no corresponding BEGIN TRANSACTION.")
                Else
                    Dim id = _engine.TxId
                    _engine.EndTransaction(request = 7)
                    WriteTxChange(w, If(request = 7, 9, 10), id)
                End If
                If (flags And 1) <> 0 Then
                    Dim iso = r.U8()
                    r.BVarChar()
                    _engine.BeginTransaction(MapIsolation(iso))
                    WriteTxChange(w, 8, _engine.TxId)
                End If
            Case 9 ' TM_SAVE_XACT
                Dim name = r.BVarChar()
                If _engine.Tx Is Nothing Then Throw New StandInException(628, "Cannot issue SAVE TRANSACTION when there is no active transaction.")
                _engine.Tx.Save(name)
            Case Else
                Throw New StandInException(50000, $"The stand-in does not support transaction manager request {request} (distributed transactions).")
        End Select
        w.Done(&HFD, DoneFinal Or InXact(), 0, 0)
    End Sub

    Private Shared Function MapIsolation(iso As Integer) As IsolationLevel
        Select Case iso
            Case 3, 5 : Return IsolationLevel.RepeatableRead
            Case 4 : Return IsolationLevel.Serializable
            Case Else : Return IsolationLevel.ReadCommitted
        End Select
    End Function

    ''' <summary>ENVCHANGE 8 (begin: new value = descriptor), 9/10 (commit/rollback: old value = descriptor).</summary>
    Private Shared Sub WriteTxChange(w As TdsWriter, type As Integer, id As Long)
        Dim desc = BitConverter.GetBytes(id)
        If type = 8 Then w.EnvChangeBytes(8, desc, {}) Else w.EnvChangeBytes(type, {}, desc)
    End Sub

    Private Function InXact() As Integer
        Return If(_engine.Tx IsNot Nothing, DoneInXact, 0)
    End Function

    ''' <summary>An ERROR token; PostgreSQL errors get the SQL Server numbers the program could meet.</summary>
    Private Sub WriteError(w As TdsWriter, ex As Exception, sql As String)
        ' An exception that is neither a mapped PostgresException nor a StandInException keeps
        ' 50000. Every error is sent with state 1 and severity 16, whereas SQL Server varies the
        ' severity by error.
        Dim number = 50000
        Dim text = ex.Message
        Dim pe = TryCast(ex, PostgresException)
        If pe IsNot Nothing Then
            ' The text is PostgreSQL's message plus its detail, not SQL Server's wording for the
            ' mapped number.
            text = pe.MessageText & If(String.IsNullOrEmpty(pe.Detail), "", " " & pe.Detail)
            Select Case pe.SqlState
                Case "23505" : number = 2627
                Case "23503", "23514" : number = 547
                Case "23502" : number = 515
                Case "22001" : number = 8152
                Case "22003" : number = 8115
                Case "22012" : number = 8134
                Case "42P01" : number = 208
                Case "42703" : number = 207
                Case "42601" : number = 102
                Case "40001", "40P01" : number = 1205
                Case "57014" : number = 3617
            End Select
        ElseIf TypeOf ex Is StandInException Then
            number = CType(ex, StandInException).Number
        End If
        w.Message(True, number, 1, 16, text, ServerName)
        Console.Error.WriteLine($"[standin] error {number}: {text}" & If(sql Is Nothing, "", $"{vbLf}  in: {sql}"))
    End Sub
End Class
