' Stand-in for Microsoft SQL Server: one client connection (PRELOGIN, LOGIN7, SQL batches, RPC, transaction-manager
' requests, attention), as Mono's System.Data.SqlClient speaks them. Any login is accepted, in clear text.
Imports System.Buffers.Binary
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Class Session
    Shared _nextId As Integer
    Private ReadOnly _id As Integer = Interlocked.Increment(_nextId)
    Private ReadOnly _tcp As TcpClient
    Private ReadOnly _framer As TdsFramer
    Private _engine As Engine
    Private _txn As Long
    Public Shared Trace As Boolean

    Sub New(tcp As TcpClient)
        _tcp = tcp
        _framer = New TdsFramer(tcp.GetStream())
    End Sub

    Private Sub Log(s As String)
        If Trace Then Console.WriteLine($"[{_id}] {s}")
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim payload = _framer.ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                If (status And &H8) <> 0 AndAlso _engine IsNot Nothing Then
                    Log("RESETCONNECTION")
                    _engine.ResetSession()
                End If
                Select Case type
                    Case PacketType.PreLogin
                        If payload.Length > 0 AndAlso payload(0) = &H16 Then Log("client asks for TLS: not supported") : Exit Do
                        OnPreLogin(payload)
                    Case PacketType.Login7 : If Not OnLogin7(payload) Then Exit Do
                    Case PacketType.SqlBatch : OnSqlBatch(payload)
                    Case PacketType.Rpc : OnRpc(payload)
                    Case PacketType.TransactionManager : OnTransactionManager(payload)
                    Case PacketType.Attention
                        Dim w As New TdsWriter()
                        w.Done(Tok.Done, DoneStatus.Attn, 0, 0)
                        _framer.WriteMessage(PacketType.TabularResult, w.ToArray())
                    Case Else
                        Log($"unhandled packet type 0x{type:X2}") : Exit Do
                End Select
            Loop
        Catch ex As IOException
            Log("connection closed: " & ex.Message)
        Catch ex As Exception
            Console.WriteLine($"[{_id}] session error: {ex}")
        Finally
            If _engine IsNot Nothing Then _engine.Close()
            _tcp.Dispose()
        End Try
    End Sub

    Public Shared Dump As Boolean

    Private Sub Send()
        If Dump Then Log("reply " & Convert.ToHexString(_engine.W.ToArray()))
        _framer.WriteMessage(PacketType.TabularResult, _engine.W.ToArray())
        _engine.W.Clear()
    End Sub

    ' ---------------------------------------------------------------- PRELOGIN
    Private Sub OnPreLogin(p As Byte())
        Dim opts As New List(Of (Tok As Byte, Val As Byte()))() From {
            (0, New Byte() {16, 0, &HF, &HA0, 0, 0}),
            (1, New Byte() {2}),     ' ENCRYPT_NOT_SUP: the whole session in clear text
            (2, New Byte() {0}),
            (3, Array.Empty(Of Byte)()),
            (4, New Byte() {0})}
        Dim hdrLen = opts.Count * 5 + 1
        Dim body As New MemoryStream(), hdr As New MemoryStream()
        For Each o In opts
            hdr.WriteByte(o.Tok)
            Dim b(3) As Byte
            BinaryPrimitives.WriteUInt16BigEndian(b, CUShort(hdrLen + body.Length))
            BinaryPrimitives.WriteUInt16BigEndian(b.AsSpan(2), CUShort(o.Val.Length))
            hdr.Write(b, 0, 4) : body.Write(o.Val, 0, o.Val.Length)
        Next
        hdr.WriteByte(&HFF) : body.WriteTo(hdr)
        _framer.WriteMessage(PacketType.TabularResult, hdr.ToArray())
    End Sub

    ' ---------------------------------------------------------------- LOGIN7
    Private Function OnLogin7(p As Byte()) As Boolean
        Dim r As New TdsReader(p)
        r.U32() : Dim tdsVer = r.U32() : Dim pktSize = r.U32() : r.U32() : r.U32() : r.U32()
        r.B() : r.B() : r.B() : r.B() : r.I32() : r.U32()
        Dim field = Function() As String
                        Dim o = r.U16(), l = r.U16()
                        Return Encoding.Unicode.GetString(p, o, l * 2)
                    End Function
        Dim host = field(), user = field()
        r.U16() : r.U16()                 ' password: not checked
        Dim app = field(), server = field()
        r.U16() : r.U16()                 ' extension
        Dim lib_ = field(), lang = field(), db = field()
        Log($"LOGIN7 tds=0x{tdsVer:X8} user='{user}' app='{app}' db='{db}'")
        Dim w As New TdsWriter()
        Try
            _engine = New Engine() With {.W = w}
            If Trace Then _engine.Log = Sub(s) Log(s)
            If db = "" Then db = "master"
            If Not Engine.DatabaseExists(db) Then
                w.Message(True, 4060, 1, 11, $"Cannot open database ""{db}"" requested by the login. The login failed.", "STANDIN", "", 1)
                w.Message(True, 18456, 1, 14, $"Login failed for user '{user}'.", "STANDIN", "", 1)
                w.Done(Tok.Done, DoneStatus.Err, 0, 0)
                _framer.WriteMessage(PacketType.TabularResult, w.ToArray())
                Return False
            End If
            _engine.LoginTo(db)
        Catch ex As Exception
            w.Clear()
            w.Message(True, 4060, 1, 11, $"Cannot open database ""{db}"" requested by the login. The login failed. ({ex.Message})", "STANDIN", "", 1)
            w.Done(Tok.Done, DoneStatus.Err, 0, 0)
            _framer.WriteMessage(PacketType.TabularResult, w.ToArray())
            Return False
        End Try
        Dim ackVer As UInteger = If(tdsVer >= &H74000004UI, &H74000004UI, If(tdsVer >= &H730B0003UI, &H730B0003UI, &H72090002UI))
        w.EnvChange(1, _engine.DbName, "master")
        w.Message(False, 5701, 2, 0, $"Changed database context to '{_engine.DbName}'.", "STANDIN", "", 1)
        w.EnvChangeBin(7, TdsValues.Collation, Array.Empty(Of Byte)())
        w.EnvChange(2, "us_english", "")
        w.LoginAck(ackVer, "Microsoft SQL Server", 16, 0, 4000)
        Dim negotiated = CInt(Math.Clamp(pktSize, 512UI, 32767UI))
        w.EnvChange(4, negotiated.ToString(), "4096")
        w.Done(Tok.Done, DoneStatus.Final, 0, 0)
        Send()
        _framer.PacketSize = negotiated
        Return True
    End Function

    ' ---------------------------------------------------------------- SQL batch
    Private Sub OnSqlBatch(p As Byte())
        Dim r As New TdsReader(p)
        r.SkipAllHeaders()
        Dim sql = Encoding.Unicode.GetString(p, r.Pos, p.Length - r.Pos)
        Log("SQLBatch: " & sql)
        _engine.ExecBatch(sql, New Ctx())
        _engine.W.Done(Tok.Done, _engine.TranBit(), 0, 0)
        Send()
    End Sub

    ' ---------------------------------------------------------------- RPC
    Private Sub OnRpc(p As Byte())
        Dim r As New TdsReader(p)
        r.SkipAllHeaders()
        Do
            Dim nl = r.U16()
            Dim proc As String
            Dim procId = -1
            If nl = &HFFFF Then
                procId = r.U16()
                proc = If(procId = 10, "sp_executesql", $"procid {procId}")
            Else
                proc = r.Ucs2(nl)
            End If
            r.U16()   ' option flags
            Dim prms As New List(Of RpcParam)()
            Dim ctx As New Ctx With {.InProc = True}
            Dim rc = 0
            Dim failed = False
            Try
                While Not r.Eof AndAlso r.Raw(r.Pos) <> &H80 AndAlso r.Raw(r.Pos) <> &HFF AndAlso r.Raw(r.Pos) <> &HFE
                    prms.Add(RpcParam.Read(r))
                End While
                Log($"RPC {proc} " & String.Join(", ", prms.Select(Function(x) x.ToString())))
                Dim args = prms.Select(Function(x) New ProcArg With {.Name = x.Name, .Value = x.Value, .IsOutput = x.IsOutput, .Rpc = x}).ToList()
                Try
                    If procId >= 0 AndAlso procId <> 10 Then
                        Throw New SqlFailure(2812, 16, $"Could not find stored procedure '{proc}'.")
                    End If
                    Dim parts = proc.Replace("[", "").Replace("]", "").Split("."c)
                    Dim db = If(parts.Length >= 3 AndAlso parts(0) <> "", parts(0).ToLowerInvariant(), _engine.Schema)
                    rc = _engine.CallProc(db, parts.Last(), args, ctx)
                Catch f As SqlFailure
                    _engine.Report(f, ctx)
                    failed = True
                End Try
                _engine.W.B(Tok.ReturnStatus) : _engine.W.I32(rc)
                For i = 0 To prms.Count - 1
                    If prms(i).IsOutput Then prms(i).WriteReturnValue(_engine.W, i, args(i).Value)
                Next
            Catch f As SqlFailure
                _engine.Report(f, ctx)
                failed = True
            Finally
                _engine.SaveNames()
            End Try
            Dim more = Not r.Eof AndAlso (r.Raw(r.Pos) = &H80 OrElse r.Raw(r.Pos) = &HFF OrElse r.Raw(r.Pos) = &HFE)
            _engine.W.Done(Tok.DoneProc, If(more, DoneStatus.More, 0) Or If(failed, DoneStatus.Err, 0) Or _engine.TranBit(), 0, 0)
            If Not more Then Exit Do
            r.B()
        Loop
        Send()
    End Sub

    ' ---------------------------------------------------------------- transactions (BeginTransaction/Commit/Rollback)
    Private Sub OnTransactionManager(p As Byte())
        Dim r As New TdsReader(p)
        r.SkipAllHeaders()
        Dim req = r.U16()
        Dim w = _engine.W
        Dim desc(7) As Byte
        Try
            Select Case req
                Case 5
                    Dim iso = r.B()
                    Log($"TM BEGIN isolation={iso}")
                    _engine.BeginTran()
                    _txn = Random.Shared.NextInt64(1, Long.MaxValue)
                    BinaryPrimitives.WriteInt64LittleEndian(desc, _txn)
                    w.EnvChangeBin(8, desc, Array.Empty(Of Byte)())
                Case 7, 8
                    Log(If(req = 7, "TM COMMIT", "TM ROLLBACK"))
                    If _engine.TranCount > 0 Then
                        If req = 7 Then _engine.TranCount = 1 : _engine.CommitTran() Else _engine.RollbackTran()
                    End If
                    BinaryPrimitives.WriteInt64LittleEndian(desc, _txn)
                    w.EnvChangeBin(CByte(If(req = 7, 9, 10)), Array.Empty(Of Byte)(), desc)
                    _txn = 0
                Case Else
                    Throw New SqlFailure(50000, 16, $"Stand-in: transaction manager request {req} is not supported.")
            End Select
            w.Done(Tok.Done, DoneStatus.Final, 0, 0)
        Catch f As SqlFailure
            w.Message(True, f.Number, 1, f.Severity, f.Message, "STANDIN", "", 1)
            w.Done(Tok.Done, DoneStatus.Err, 0, 0)
        End Try
        Send()
    End Sub
End Class
