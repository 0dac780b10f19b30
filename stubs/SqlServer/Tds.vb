' Stand-in for Microsoft SQL Server: the TDS 7.4 wire format (packet framing, token writer, request reader and the
' value encodings), written from the public MS-TDS specification.
Imports System.Buffers.Binary
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text

    Module PacketType
        Public Const SqlBatch As Byte = &H1, Rpc As Byte = &H3, TabularResult As Byte = &H4, Attention As Byte = &H6,
            TransactionManager As Byte = &HE, Login7 As Byte = &H10, PreLogin As Byte = &H12
    End Module

    Module Tok
        Public Const ColMetadata As Byte = &H81, TokError As Byte = &HAA, Info As Byte = &HAB, ReturnStatus As Byte = &H79,
            ReturnValue As Byte = &HAC, LoginAck As Byte = &HAD, Row As Byte = &HD1, EnvChange As Byte = &HE3,
            Done As Byte = &HFD, DoneProc As Byte = &HFE, DoneInProc As Byte = &HFF, TabName As Byte = &HA4, ColInfo As Byte = &HA5
    End Module

    Module DoneStatus
        Public Const Final As UShort = 0, More As UShort = 1, Err As UShort = 2, InXact As UShort = 4, Count As UShort = &H10, Attn As UShort = &H20
    End Module

    ''' <summary>Reads whole TDS messages (packets up to EOM) and writes messages split into packets.</summary>
    Class TdsFramer
        Private ReadOnly _s As NetworkStream
        Public PacketSize As Integer = 4096

        Sub New(s As NetworkStream)
            _s = s
        End Sub

        Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
            Dim ms As New MemoryStream()
            Dim first = True
            Dim hdr(7) As Byte
            Do
                If Not ReadExact(hdr) Then Return Nothing
                Dim len = (CInt(hdr(2)) << 8) Or hdr(3)
                Dim body(len - 9) As Byte
                If len > 8 AndAlso Not ReadExact(body) Then Return Nothing
                If first Then type = hdr(0) : status = hdr(1) : first = False
                ms.Write(body, 0, len - 8)
                If (hdr(1) And 1) <> 0 Then Exit Do
            Loop
            Return ms.ToArray()
        End Function

        Private Function ReadExact(buf As Byte()) As Boolean
            Dim off = 0
            While off < buf.Length
                Dim n = _s.Read(buf, off, buf.Length - off)
                If n <= 0 Then Return False
                off += n
            End While
            Return True
        End Function

        Sub WriteMessage(type As Byte, payload As Byte())
            Dim max = PacketSize - 8, id As Byte = 1, off = 0
            Using ms As New MemoryStream()
                Do
                    Dim n = Math.Min(max, payload.Length - off)
                    ms.WriteByte(type)
                    ms.WriteByte(CByte(If(off + n >= payload.Length, 1, 0)))
                    ms.WriteByte(CByte((n + 8) >> 8)) : ms.WriteByte(CByte((n + 8) And &HFF))
                    ms.WriteByte(0) : ms.WriteByte(&H33)
                    ms.WriteByte(id) : ms.WriteByte(0)
                    id = CByte((id + 1) And &HFF)
                    ms.Write(payload, off, n)
                    off += n
                Loop While off < payload.Length
                Dim all = ms.ToArray()
                _s.Write(all, 0, all.Length)
            End Using
            _s.Flush()
        End Sub
    End Class

    ''' <summary>Little-endian token-stream builder.</summary>
    Class TdsWriter
        Private ReadOnly _ms As New MemoryStream()
        Function ToArray() As Byte()
            Return _ms.ToArray()
        End Function
        ReadOnly Property Length As Integer
            Get
                Return CInt(_ms.Length)
            End Get
        End Property
        Sub Clear()
            _ms.SetLength(0)
        End Sub
        Sub B(v As Byte)
            _ms.WriteByte(v)
        End Sub
        Sub Bytes(v As Byte())
            _ms.Write(v, 0, v.Length)
        End Sub
        Sub Bytes(v As Byte(), off As Integer, n As Integer)
            _ms.Write(v, off, n)
        End Sub
        Sub U16(v As Integer)
            _ms.WriteByte(CByte(v And &HFF)) : _ms.WriteByte(CByte((v >> 8) And &HFF))
        End Sub
        Sub I32(v As Integer)
            Dim b(3) As Byte : BinaryPrimitives.WriteInt32LittleEndian(b, v) : Bytes(b)
        End Sub
        Sub U32(v As UInteger)
            Dim b(3) As Byte : BinaryPrimitives.WriteUInt32LittleEndian(b, v) : Bytes(b)
        End Sub
        Sub I64(v As Long)
            Dim b(7) As Byte : BinaryPrimitives.WriteInt64LittleEndian(b, v) : Bytes(b)
        End Sub
        Sub U64(v As ULong)
            Dim b(7) As Byte : BinaryPrimitives.WriteUInt64LittleEndian(b, v) : Bytes(b)
        End Sub
        Sub BVarChar(s As String)
            s = If(s, "")
            If s.Length > 255 Then s = s.Substring(0, 255)
            B(CByte(s.Length)) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub
        Sub UsVarChar(s As String)
            s = If(s, "")
            U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub

        Sub Done(token As Byte, status As Integer, curCmd As Integer, rows As Long)
            B(token) : U16(status) : U16(curCmd) : I64(rows)
        End Sub

        Sub EnvChange(type As Byte, newV As String, oldV As String)
            Dim t As New TdsWriter()
            t.B(type) : t.BVarChar(newV) : t.BVarChar(oldV)
            Dim a = t.ToArray() : B(Tok.EnvChange) : U16(a.Length) : Bytes(a)
        End Sub

        Sub EnvChangeBin(type As Byte, newV As Byte(), oldV As Byte())
            Dim t As New TdsWriter()
            t.B(type) : t.B(CByte(newV.Length)) : t.Bytes(newV) : t.B(CByte(oldV.Length)) : t.Bytes(oldV)
            Dim a = t.ToArray() : B(Tok.EnvChange) : U16(a.Length) : Bytes(a)
        End Sub

        Sub Message(isError As Boolean, number As Integer, state As Byte, cls As Byte, text As String, server As String, proc As String, line As Integer)
            Dim t As New TdsWriter()
            If text.Length > 4000 Then text = text.Substring(0, 4000)
            t.I32(number) : t.B(state) : t.B(cls) : t.UsVarChar(text) : t.BVarChar(server) : t.BVarChar(proc) : t.I32(line)
            Dim a = t.ToArray() : B(If(isError, Tok.TokError, Tok.Info)) : U16(a.Length) : Bytes(a)
        End Sub

        Sub LoginAck(tdsVersion As UInteger, progName As String, maj As Byte, min As Byte, build As Integer)
            Dim t As New TdsWriter()
            t.B(1)
            Dim v(3) As Byte : BinaryPrimitives.WriteUInt32BigEndian(v, tdsVersion) : t.Bytes(v)
            t.BVarChar(progName) : t.B(maj) : t.B(min) : t.B(CByte(build >> 8)) : t.B(CByte(build And &HFF))
            Dim a = t.ToArray() : B(Tok.LoginAck) : U16(a.Length) : Bytes(a)
        End Sub
    End Class

    ''' <summary>Little-endian reader over a request payload.</summary>
    Class TdsReader
        Private ReadOnly _b As Byte()
        Public Pos As Integer
        Sub New(b As Byte(), Optional pos As Integer = 0)
            _b = b : Me.Pos = pos
        End Sub
        ReadOnly Property Eof As Boolean
            Get
                Return Pos >= _b.Length
            End Get
        End Property
        ReadOnly Property Raw As Byte()
            Get
                Return _b
            End Get
        End Property
        Function B() As Byte
            Pos += 1 : Return _b(Pos - 1)
        End Function
        Function U16() As Integer
            Dim v = BinaryPrimitives.ReadUInt16LittleEndian(_b.AsSpan(Pos)) : Pos += 2 : Return v
        End Function
        Function I32() As Integer
            Dim v = BinaryPrimitives.ReadInt32LittleEndian(_b.AsSpan(Pos)) : Pos += 4 : Return v
        End Function
        Function U32() As UInteger
            Dim v = BinaryPrimitives.ReadUInt32LittleEndian(_b.AsSpan(Pos)) : Pos += 4 : Return v
        End Function
        Function I64() As Long
            Dim v = BinaryPrimitives.ReadInt64LittleEndian(_b.AsSpan(Pos)) : Pos += 8 : Return v
        End Function
        Function U64() As ULong
            Dim v = BinaryPrimitives.ReadUInt64LittleEndian(_b.AsSpan(Pos)) : Pos += 8 : Return v
        End Function
        Function Bytes(n As Integer) As Byte()
            Dim r = _b.AsSpan(Pos, n).ToArray() : Pos += n : Return r
        End Function
        Function Ucs2(chars As Integer) As String
            Dim s = Encoding.Unicode.GetString(_b, Pos, chars * 2) : Pos += chars * 2 : Return s
        End Function
        Function BVarChar() As String
            Return Ucs2(B())
        End Function
        Sub SkipAllHeaders()
            Dim total = BinaryPrimitives.ReadInt32LittleEndian(_b.AsSpan(Pos))
            Pos += total
        End Sub
    End Class

    ''' <summary>Value encodings shared by result rows, output parameters and RPC parameter decoding.</summary>
    Module TdsValues
        ReadOnly Epoch1900 As New DateTime(1900, 1, 1)
        Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' SQL_Latin1_General_CP1_CI_AS

        Sub WriteDateTime(w As TdsWriter, d As DateTime)
            Dim days = CInt((d.Date - Epoch1900).TotalDays)
            Dim ticks = CUInt(Math.Round((d - d.Date).Ticks / CDbl(TimeSpan.TicksPerSecond) * 300.0))
            If ticks >= 300UI * 86400UI Then days += 1 : ticks = 0
            w.I32(days) : w.U32(ticks)
        End Sub

        Function ReadDateTime(r As TdsReader) As DateTime
            Dim days = r.I32(), ticks = r.U32()
            Return Epoch1900.AddDays(days).AddTicks(CLng(Math.Round(ticks * (TimeSpan.TicksPerSecond / 300.0))))
        End Function

        Function Pow10(n As Integer) As Decimal
            Dim p As Decimal = 1
            For i = 1 To n : p *= 10 : Next
            Return p
        End Function

        ''' <summary>DECIMALN value: length 17, sign, 16-byte magnitude scaled by 10^scale.</summary>
        Sub WriteDecimal(w As TdsWriter, v As Decimal, scale As Byte)
            Dim scaled = New BigInteger(Math.Round(v, Math.Min(CInt(scale), 28), MidpointRounding.AwayFromZero) * Pow10(Math.Min(CInt(scale), 28)))
            w.B(17) : w.B(CByte(If(scaled.Sign < 0, 0, 1)))
            Dim mag = BigInteger.Abs(scaled).ToByteArray(isUnsigned:=True, isBigEndian:=False)
            Dim buf(15) As Byte
            Array.Copy(mag, buf, Math.Min(16, mag.Length))
            w.Bytes(buf)
        End Sub

        Function ReadDecimalBody(r As TdsReader, len As Integer, scale As Byte) As Decimal
            Dim sign = r.B()
            Dim mag = New BigInteger(r.Bytes(len - 1), isUnsigned:=True, isBigEndian:=False)
            Dim v = CDec(mag) / Pow10(scale)
            Return If(sign = 0, -v, v)
        End Function

        Sub WritePlp(w As TdsWriter, data As Byte())
            If data Is Nothing Then w.U64(ULong.MaxValue) : Return
            w.U64(CULng(data.Length))
            Dim off = 0
            While off < data.Length
                Dim n = Math.Min(8000, data.Length - off)
                w.U32(CUInt(n)) : w.Bytes(data, off, n)
                off += n
            End While
            w.U32(0)
        End Sub
    End Module

