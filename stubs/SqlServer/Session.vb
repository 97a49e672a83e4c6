' Stand-in for Microsoft SQL Server used only for running and testing this project.
' One client connection: PRELOGIN, LOGIN7, then SQL batch, RPC and transaction manager requests.

Imports System.Globalization

''' <summary>
''' Each accepted TCP client gets a Session with the shared options: the port, the data folder, one
''' login and the init scripts for each database. Run handles TDS messages one at a time. It answers
''' PRELOGIN, then handles LOGIN7: it checks the credentials, opens or creates a SQLite file for the
''' database under DataDir, and builds an Engine that writes through the session's TdsWriter. After
''' that it decodes SQL batch, RPC and transaction manager requests, passes them to the Engine under
''' a lock, and flushes the reply after each one. A request that arrives before a successful login,
''' or a packet of unknown type, ends the connection, and the database connection is disposed when
''' the session closes.
''' </summary>
Public Class ServerOptions
    Public Port As Integer = 1433
    Public DataDir As String = "."
    Public User As String = "sa"
    Public Password As String = ""
    Public Inits As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
End Class

Public Class Session
    Private Shared _nextSpid As Integer = 51
    Private Shared ReadOnly InitLock As New Object()

    Private ReadOnly _client As TcpClient
    Private ReadOnly _opt As ServerOptions
    Private _s As NetworkStream
    Private ReadOnly _w As New TdsWriter()
    Private _engine As Engine
    Private _tranId As Long = 0

    Public Sub New(client As TcpClient, opt As ServerOptions)
        _client = client : _opt = opt
        _w.Spid = Interlocked.Increment(_nextSpid)
    End Sub

    Public Sub Run()
        Try
            _client.NoDelay = True
            _s = _client.GetStream()
            Dim rd As New TdsReader(_s)
            Do
                Dim m = rd.ReadMessage()
                If m Is Nothing Then Exit Do
                Select Case m.Type
                    Case PKT_PRELOGIN : PreLogin(m)
                    Case PKT_LOGIN7
                        If Not Login(m) Then Exit Do
                    Case PKT_SQLBATCH, PKT_RPC, PKT_TRANSMGR
                        If _engine Is Nothing Then Exit Do
                        ' Real SQL Server's connection reset clears the whole session state, such
                        ' as temporary tables and SET options; here it only clears NOCOUNT and
                        ' rolls back any open transaction.
                        If (m.Status And &H18) <> 0 Then ResetConnection()
                        SyncLock _engine
                            Try
                                If m.Type = PKT_SQLBATCH Then
                                    Dim br As New ByteReader(m.Data)
                                    SkipAllHeaders(br)
                                    _engine.RunBatch(br.UcsString(br.Remaining \ 2))
                                ElseIf m.Type = PKT_RPC Then
                                    Rpc(m.Data)
                                Else
                                    TransMgr(m.Data)
                                End If
                            Catch ex As Exception When Not TypeOf ex Is IOException
                                Console.Error.WriteLine("internal error: " & ex.ToString())
                                _w.Message(True, 50000, 1, 16, "SQL Server stand-in internal error: " & ex.Message)
                                _w.Done(&HFD, DONE_ERROR, 0, 0)
                            End Try
                        End SyncLock
                        _w.Flush(_s)
                    Case PKT_ATTENTION
                        ' Real SQL Server cancels the running request on attention; here messages
                        ' are handled one at a time, so the previous request has already finished
                        ' and only the acknowledgement is sent.
                        _w.Done(&HFD, DONE_ATTN, 0, 0)
                        _w.Flush(_s)
                    ' Packet types that real SQL Server accepts, such as bulk load, close the
                    ' connection here instead.
                    Case Else
                        Console.Error.WriteLine($"unsupported packet type {m.Type}")
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("session error: " & ex.ToString())
        Finally
            Try
                If _engine IsNot Nothing Then _engine.Db.Dispose()
            Catch
            End Try
            _client.Close()
        End Try
    End Sub

    Private Shared Sub SkipAllHeaders(br As ByteReader)
        If br.Remaining >= 4 Then
            Dim total = BitConverter.ToInt32(br.Data, br.Pos)
            If total >= 4 AndAlso total <= br.Remaining Then br.Pos += total
        End If
    End Sub

    Private Sub ResetConnection()
        _engine.NoCount = False
        Try
            Using c = _engine.Db.CreateCommand()
                c.CommandText = "ROLLBACK"
                c.ExecuteNonQuery()
            End Using
        Catch
        End Try
    End Sub

    ' ---------------- PRELOGIN ----------------
    Private Sub PreLogin(m As TdsMessage)
        ' options: VERSION, ENCRYPTION (not supported), INSTOPT (ok), THREADID (empty), MARS (off)
        Dim opts As New List(Of (Tok As Byte, Data As Byte()))
        opts.Add((0, New Byte() {16, 0, &HF, &HA0, 0, 0}))
        opts.Add((1, New Byte() {2}))
        opts.Add((2, New Byte() {0}))
        opts.Add((3, New Byte() {}))
        opts.Add((4, New Byte() {0}))
        Dim offset = opts.Count * 5 + 1
        For Each o In opts
            _w.U8(o.Tok) : _w.U16BE(offset) : _w.U16BE(o.Data.Length)
            offset += o.Data.Length
        Next
        _w.U8(&HFF)
        For Each o In opts : _w.Bytes(o.Data) : Next
        _w.Flush(_s)
    End Sub

    ' ---------------- LOGIN7 ----------------
    Private Function Login(m As TdsMessage) As Boolean
        Dim d = m.Data
        Dim tdsVersion = BitConverter.ToUInt32(d, 4)
        Dim packetSize = BitConverter.ToInt32(d, 8)
        Dim optFlags2 = d(25)
        Dim str = Function(off As Integer) As String
                      Dim ib = BitConverter.ToUInt16(d, off), cch = BitConverter.ToUInt16(d, off + 2)
                      If cch = 0 OrElse ib + cch * 2 > d.Length Then Return ""
                      Return Encoding.Unicode.GetString(d, ib, cch * 2)
                  End Function
        Dim user = str(40)
        Dim ibPwd = BitConverter.ToUInt16(d, 44), cchPwd = BitConverter.ToUInt16(d, 46)
        Dim pwdBytes(cchPwd * 2 - 1) As Byte
        For k = 0 To cchPwd * 2 - 1
            Dim b = d(ibPwd + k) Xor &HA5
            pwdBytes(k) = CByte(((b << 4) And &HF0) Or ((b >> 4) And &HF))
        Next
        Dim pwd = Encoding.Unicode.GetString(pwdBytes)
        Dim dbName = str(68)
        If dbName = "" Then dbName = "master"
        Dim integrated = (optFlags2 And &H80) <> 0

        If packetSize < 512 OrElse packetSize > 32767 Then packetSize = 4096
        ' Integrated (Windows) authentication, which real SQL Server accepts, is refused here.
        If integrated Then
            Return LoginFailed(18452, "Login failed. The login is from an untrusted domain and cannot be used with Integrated authentication.")
        End If
        ' Only the single login from the options is accepted, with its name compared
        ' case-insensitively, whereas real SQL Server checks its own set of logins.
        If Not String.Equals(user, _opt.User, StringComparison.OrdinalIgnoreCase) OrElse pwd <> _opt.Password Then
            Return LoginFailed(18456, $"Login failed for user '{user}'.")
        End If
        If dbName.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse dbName.Contains("..") Then
            Return LoginFailed(4060, $"Cannot open database ""{dbName}"" requested by the login. The login failed.")
        End If
        Dim file = Path.Combine(_opt.DataDir, dbName & ".db")
        Dim engineDb As SqliteConnection
        Try
            SyncLock InitLock
                ' Real SQL Server never creates a database at login, but here a missing database
                ' file is created on first login from its init script; the lock makes concurrent
                ' sessions run that script only once.
                If Not IO.File.Exists(file) Then
                    Dim script As String = Nothing
                    If Not _opt.Inits.TryGetValue(dbName, script) Then
                        Return LoginFailed(4060, $"Cannot open database ""{dbName}"" requested by the login. The login failed.")
                    End If
                    Program.InitDatabase(dbName, file, script)
                End If
            End SyncLock
            engineDb = Engine.Open(file)
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            Return LoginFailed(4060, $"Cannot open database ""{dbName}"" requested by the login. The login failed.")
        End Try
        _engine = New Engine(engineDb, dbName, _w)

        _w.EnvChangeString(1, dbName, "master")
        _w.Message(False, 5701, 2, 0, $"Changed database context to '{dbName}'.")
        _w.EnvChangeBinary(7, Collation, New Byte() {})
        _w.EnvChangeString(2, "us_english", "")
        ' LOGINACK
        Dim prog = "Microsoft SQL Server"
        _w.U8(&HAD) : _w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        _w.U8(1)
        _w.U8(CInt(tdsVersion >> 24)) : _w.U8(CInt((tdsVersion >> 16) And &HFF)) : _w.U8(CInt((tdsVersion >> 8) And &HFF)) : _w.U8(CInt(tdsVersion And &HFF))
        _w.BVarChar(prog)
        _w.U8(16) : _w.U8(0) : _w.U8(&HF) : _w.U8(&HA0)
        _w.EnvChangeString(4, packetSize.ToString(CultureInfo.InvariantCulture), "4096")
        _w.Done(&HFD, DONE_FINAL, 0, 0)
        _w.Flush(_s)
        _w.PacketSize = packetSize
        Return True
    End Function

    Private Function LoginFailed(number As Integer, msg As String) As Boolean
        _w.Message(True, number, 1, 14, msg)
        _w.Done(&HFD, DONE_ERROR, 0, 0)
        _w.Flush(_s)
        Return False
    End Function

    ' ---------------- TransactionManager ----------------
    Private Sub TransMgr(data As Byte())
        Dim br As New ByteReader(data)
        SkipAllHeaders(br)
        Dim req = br.U16()
        Dim run = Sub(sql As String)
                      Using c = _engine.Db.CreateCommand()
                          c.CommandText = sql
                          c.ExecuteNonQuery()
                      End Using
                  End Sub
        Dim desc = Function(id As Long) BitConverter.GetBytes(id)
        Try
            Select Case req
                Case 5 ' begin
                    run("BEGIN")
                    _tranId += 1
                    _w.EnvChangeBinary(8, desc(_tranId), New Byte() {})
                Case 7, 8 ' commit, rollback
                    Dim name = If(br.Remaining > 0, br.BVarChar(), "")
                    Dim flags = If(br.Remaining > 0, br.U8(), 0)
                    If req = 8 AndAlso name <> "" Then
                        run($"ROLLBACK TO ""{name.Replace("""", """""")}""")
                    Else
                        run(If(req = 7, "COMMIT", "ROLLBACK"))
                        _w.EnvChangeBinary(If(req = 7, 9, 10), New Byte() {}, desc(_tranId))
                        If (flags And 1) <> 0 Then
                            run("BEGIN")
                            _tranId += 1
                            _w.EnvChangeBinary(8, desc(_tranId), New Byte() {})
                        End If
                    End If
                Case 9 ' save
                    Dim name = br.BVarChar()
                    run($"SAVEPOINT ""{name.Replace("""", """""")}""")
                ' Every other request type, including the distributed-transaction requests that
                ' real SQL Server handles, gets error 40000 here.
                Case Else
                    Throw New TSqlError(40000, $"Transaction manager request {req} is not supported by the SQL Server stand-in.")
            End Select
            _w.Done(&HFD, DONE_FINAL, 0, 0)
        Catch ex As Exception
            Dim e = TryCast(ex, TSqlError)
            _w.Message(True, If(e Is Nothing, 3902, e.Number), 1, 16, ex.Message)
            _w.Done(&HFD, DONE_ERROR, 0, 0)
        End Try
    End Sub

    ' ---------------- RPC ----------------
    Private Shared ReadOnly ProcIds As New Dictionary(Of Integer, String) From {
        {1, "sp_cursor"}, {2, "sp_cursoropen"}, {3, "sp_cursorprepare"}, {4, "sp_cursorexecute"}, {5, "sp_cursorprepexec"},
        {6, "sp_cursorunprepare"}, {7, "sp_cursorfetch"}, {8, "sp_cursoroption"}, {9, "sp_cursorclose"}, {10, "sp_executesql"},
        {11, "sp_prepare"}, {12, "sp_execute"}, {13, "sp_prepexec"}, {14, "sp_prepexecrpc"}, {15, "sp_unprepare"}}

    Private Sub Rpc(data As Byte())
        Dim br As New ByteReader(data)
        SkipAllHeaders(br)
        While br.Remaining > 0
            Dim nameLen = br.U16()
            Dim name As String
            If nameLen = &HFFFF Then
                Dim id = br.U16()
                If Not ProcIds.TryGetValue(id, name) Then name = "proc#" & id
            Else
                name = br.UcsString(nameLen)
            End If
            br.U16() ' option flags
            Dim args As New List(Of KeyValuePair(Of String, Object))
            Dim unsupported As String = Nothing
            While br.Remaining > 0 AndAlso br.Data(br.Pos) <> &HFF AndAlso br.Data(br.Pos) <> &H80 AndAlso br.Data(br.Pos) <> &HFE
                Dim pname = br.BVarChar()
                br.U8() ' status flags
                Dim v = ReadParamValue(br, unsupported)
                args.Add(New KeyValuePair(Of String, Object)(pname, v))
            End While
            If unsupported IsNot Nothing Then
                _w.Message(True, 40000, 1, 16, $"Parameter type {unsupported} is not supported by the SQL Server stand-in.", name)
                _w.Done(&HFE, DONE_ERROR, 0, 0)
                Return
            End If
            _engine.RunRpc(name, args)
            If br.Remaining > 0 Then br.U8() ' batch separator
        End While
    End Sub

    Private Shared Function Pow10(n As Integer) As Decimal
        Dim r = 1D
        For k = 1 To n : r *= 10D : Next
        Return r
    End Function

    ''' Reads TYPE_INFO and the value of one RPC parameter; returns a value ready for SQLite binding.
    Private Shared Function ReadParamValue(br As ByteReader, ByRef unsupported As String) As Object
        Dim t = br.U8()
        Select Case t
            ' fixed length
            Case &H1F : Return DBNull.Value
            Case &H30 : Return CLng(br.U8())
            Case &H32 : Return CLng(br.U8())
            Case &H34 : Return CLng(CShort(br.U16()))
            Case &H38 : Return CLng(br.I32())
            Case &H7F : Return br.I64()
            Case &H3B : Return CDbl(BitConverter.ToSingle(br.Take(4), 0))
            Case &H3E : Return BitConverter.ToDouble(br.Take(8), 0)
            Case &H3D : Return DecodeDateTime(br.Take(8))
            Case &H3A : Return DecodeSmallDateTime(br.Take(4))
            Case &H3C : Return DecodeMoney(br.Take(8))
            Case &H7A : Return br.I32() / 10000.0
            ' byte length
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                Dim maxLen = br.U8()
                Dim len = br.U8()
                If len = 0 Then Return DBNull.Value
                Dim b = br.Take(len)
                Select Case t
                    Case &H26
                        Select Case len
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return If(b(0) <> 0, 1L, 0L)
                    Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6F : Return If(len = 4, DecodeSmallDateTime(b), DecodeDateTime(b))
                    Case &H6E : Return If(len = 4, BitConverter.ToInt32(b, 0) / 10000.0, DecodeMoney(b))
                    Case Else : Return New Guid(b).ToString().ToUpperInvariant()
                End Select
            Case &H6A, &H6C ' decimal / numeric
                br.U8() : br.U8()
                Dim scale = br.U8()
                Dim len = br.U8()
                If len = 0 Then Return DBNull.Value
                Dim sign = br.U8()
                Dim mag = br.Take(len - 1)
                Dim big As New System.Numerics.BigInteger(mag.Concat(New Byte() {0}).ToArray())
                ' Decimal and numeric values become Double, so digits beyond Double precision are
                ' lost, while real SQL Server keeps the exact value.
                Dim v = CDbl(big) / Math.Pow(10, scale)
                Return If(sign = 0, -v, v)
            Case &H28 ' date
                Dim len = br.U8()
                If len = 0 Then Return DBNull.Value
                Dim b = br.Take(3)
                Return Engine.FormatDate(New Date(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)))
            Case &H29, &H2A, &H2B ' time, datetime2, datetimeoffset
                Dim scale = br.U8()
                Dim len = br.U8()
                If len = 0 Then Return DBNull.Value
                Dim b = br.Take(len)
                Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim units As Long = 0
                For k = tlen - 1 To 0 Step -1 : units = (units << 8) Or b(k) : Next
                Dim ticks = units * CLng(Math.Pow(10, 7 - scale))
                ' Time values are cut to milliseconds, while real SQL Server keeps up to seven
                ' fractional digits.
                If t = &H29 Then Return New TimeSpan(ticks).ToString("hh\:mm\:ss\.fff")
                Dim days = b(tlen) Or (CInt(b(tlen + 1)) << 8) Or (CInt(b(tlen + 2)) << 16)
                Dim dt = New Date(1, 1, 1).AddDays(days).AddTicks(ticks)
                ' The datetimeoffset offset is added to the UTC value and then dropped, so only
                ' the local time is kept and not the offset that real SQL Server stores.
                If t = &H2B Then dt = dt.AddMinutes(BitConverter.ToInt16(b, tlen + 3))
                Return Engine.FormatDate(dt)
            ' ushort length
            Case &HA5, &HA7, &HAD, &HAF, &HE7, &HEF
                Dim maxLen = br.U16()
                If t = &HA7 OrElse t = &HAF OrElse t = &HE7 OrElse t = &HEF Then br.Take(5)
                Dim bytes As Byte()
                If maxLen = &HFFFF Then
                    bytes = ReadPlp(br)
                Else
                    Dim len = br.U16()
                    bytes = If(len = &HFFFF, Nothing, br.Take(len))
                End If
                If bytes Is Nothing Then Return DBNull.Value
                Return DecodeBytes(t, bytes)
            ' long length: text, ntext, image
            Case &H23, &H63, &H22
                br.U32()
                If t <> &H22 Then br.Take(5)
                Dim len = br.I32()
                If len = -1 Then Return DBNull.Value
                Return DecodeBytes(t, br.Take(len))
            ' Parameter types that real SQL Server accepts, such as sql_variant, xml and
            ' table-valued parameters, are reported as unsupported here, and the rest of the
            ' message is skipped.
            Case Else
                unsupported = "0x" & t.ToString("X2")
                br.Pos = br.Data.Length
                Return DBNull.Value
        End Select
    End Function

    Private Shared Function DecodeBytes(t As Integer, b As Byte()) As Object
        Select Case t
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(b)
            Case &HA7, &HAF, &H23 : Return Encoding.GetEncoding(1252).GetString(b)
            Case Else : Return b
        End Select
    End Function

    Private Shared Function ReadPlp(br As ByteReader) As Byte()
        Dim total = br.U64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = br.I32()
            If n = 0 Then Exit Do
            ms.Write(br.Data, br.Pos, n) : br.Pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function DecodeDateTime(b As Byte()) As String
        Dim days = BitConverter.ToInt32(b, 0)
        Dim ticks = BitConverter.ToUInt32(b, 4)
        Dim ms = Math.Round(ticks * 10.0 / 3.0)
        Return Engine.FormatDate(New Date(1900, 1, 1).AddDays(days).AddMilliseconds(ms))
    End Function

    Private Shared Function DecodeSmallDateTime(b As Byte()) As String
        Dim days = BitConverter.ToUInt16(b, 0)
        Dim mins = BitConverter.ToUInt16(b, 2)
        Return Engine.FormatDate(New Date(1900, 1, 1).AddDays(days).AddMinutes(mins))
    End Function

    Private Shared Function DecodeMoney(b As Byte()) As Double
        Dim hi = BitConverter.ToInt32(b, 0)
        Dim lo = BitConverter.ToUInt32(b, 4)
        Return ((CLng(hi) << 32) Or lo) / 10000.0
    End Function
End Class
