' Stand-in for Microsoft SQL Server: RPC parameters (TYPE_INFO and values as SqlClient sends them), output values
' (RETURNVALUE) and the system procedures the stand-in answers itself (sp_executesql, extended properties).
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Class RpcParam
    Public Name As String, Status As Byte, Type As Byte, Value As Object, Decl As String
    Public TypeInfo As Byte(), MaxLen As Integer, Scale As Byte

    ReadOnly Property IsOutput As Boolean
        Get
            Return (Status And 1) <> 0
        End Get
    End Property

    Public Overrides Function ToString() As String
        Dim v = If(Value Is Nothing, "NULL", Engine.ValueText(Value))
        If v.Length > 60 Then v = v.Substring(0, 60) & "..."
        Return $"{Name}[{Decl}{If(IsOutput, " OUTPUT", "")}]={v}"
    End Function

    Shared Function Read(r As TdsReader) As RpcParam
        Dim p As New RpcParam With {.Name = r.BVarChar(), .Status = r.B(), .Type = r.B()}
        Dim tiStart = r.Pos - 1
        Select Case p.Type
            Case &H26
                Dim max = r.B() : p.MaxLen = max
                p.Decl = If(max = 8, "bigint", If(max = 2, "smallint", If(max = 1, "tinyint", "int")))
                p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim l = r.B()
                p.Value = If(l = 0, Nothing, If(l = 1, CObj(CInt(r.B())), If(l = 2, CObj(CInt(CShort(r.U16()))), If(l = 4, CObj(r.I32()), CObj(r.I64())))))
            Case &H38 : p.Decl = "int" : p.MaxLen = 4 : p.TypeInfo = {&H26, 4} : p.Value = r.I32()
            Case &H68
                r.B() : p.Decl = "bit" : p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim l = r.B() : p.Value = If(l = 0, Nothing, CObj(r.B() <> 0))
            Case &H6D
                Dim max = r.B() : p.MaxLen = max : p.Decl = If(max = 4, "real", "float")
                p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim l = r.B()
                p.Value = If(l = 0, Nothing, If(l = 4, CObj(CDbl(BitConverter.Int32BitsToSingle(r.I32()))), CObj(BitConverter.Int64BitsToDouble(r.I64()))))
            Case &H6A, &H6C
                r.B() : Dim prec = r.B() : p.Scale = r.B()
                p.Decl = $"decimal({prec},{p.Scale})"
                p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim l = r.B() : p.Value = If(l = 0, Nothing, CObj(TdsValues.ReadDecimalBody(r, l, p.Scale)))
            Case &H6E
                Dim max = r.B() : p.MaxLen = max : p.Decl = "money"
                p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim l = r.B()
                If l = 8 Then
                    Dim hi = CLng(r.I32()), lo = CLng(r.U32())
                    p.Value = CDec((hi << 32) Or lo) / 10000D
                ElseIf l = 4 Then
                    p.Value = CDec(r.I32()) / 10000D
                End If
            Case &H6F
                Dim max = r.B() : p.MaxLen = max : p.Decl = "datetime"
                p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim l = r.B()
                If l = 8 Then
                    p.Value = TdsValues.ReadDateTime(r)
                ElseIf l = 4 Then
                    Dim days = r.U16(), mins = r.U16()
                    p.Value = New DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins)
                End If
            Case &H24
                r.B() : p.Decl = "uniqueidentifier" : p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim l = r.B() : p.Value = If(l = 0, Nothing, CObj(New Guid(r.Bytes(16))))
            Case &HE7, &HA7, &HEF, &HAF
                Dim max = r.U16() : r.Bytes(5) : p.MaxLen = max
                Dim uni = p.Type = &HE7 OrElse p.Type = &HEF
                p.Decl = If(uni, "nvarchar", "varchar")
                p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim raw = If(max = &HFFFF, ReadPlp(r), ReadUs(r))
                p.Value = If(raw Is Nothing, Nothing, If(uni, Encoding.Unicode.GetString(raw), Encoding.Latin1.GetString(raw)))
            Case &H63, &H23
                r.U32() : r.Bytes(5)
                p.Decl = If(p.Type = &H63, "ntext", "text")
                p.TypeInfo = {&HE7, &HFF, &HFF, &H9, &H4, &HD0, &H0, &H34}
                Dim l = r.I32()
                If l >= 0 Then
                    Dim raw = r.Bytes(l)
                    p.Value = If(p.Type = &H63, Encoding.Unicode.GetString(raw), Encoding.Latin1.GetString(raw))
                End If
            Case &H22
                r.U32() : p.Decl = "image" : p.TypeInfo = {&HA5, &HFF, &HFF}
                Dim l = r.I32()
                If l >= 0 Then p.Value = r.Bytes(l)
            Case &HA5, &HAD
                Dim max = r.U16() : p.MaxLen = max : p.Decl = "varbinary"
                p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                p.Value = If(max = &HFFFF, ReadPlp(r), ReadUs(r))
            Case &H28
                p.Decl = "date" : p.TypeInfo = {&H28}
                Dim l = r.B()
                If l > 0 Then p.Value = New DateTime(1, 1, 1).AddDays(r.B() Or (CInt(r.B()) << 8) Or (CInt(r.B()) << 16))
            Case &H2A
                Dim scale = r.B() : p.Scale = scale : p.Decl = "datetime2"
                p.TypeInfo = r.Raw.AsSpan(tiStart, r.Pos - tiStart).ToArray()
                Dim l = r.B()
                If l > 0 Then
                    Dim tb = r.Bytes(l - 3)
                    Dim t As Long = 0
                    For i = tb.Length - 1 To 0 Step -1
                        t = (t << 8) Or tb(i)
                    Next
                    For i = scale To 6
                        t *= 10
                    Next
                    Dim days = r.B() Or (CInt(r.B()) << 8) Or (CInt(r.B()) << 16)
                    p.Value = New DateTime(1, 1, 1).AddDays(days).AddTicks(t)
                End If
            Case Else
                ' A parameter type not listed above is refused here with error 8016, though SQL
                ' Server accepts it.
                Throw New SqlFailure(8016, 16, $"The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Parameter ""{p.Name}"": type 0x{p.Type:X2} is not supported by the stand-in.", True)
        End Select
        Return p
    End Function

    Private Shared Function ReadUs(r As TdsReader) As Byte()
        Dim l = r.U16()
        If l = &HFFFF Then Return Nothing
        Return r.Bytes(l)
    End Function

    Private Shared Function ReadPlp(r As TdsReader) As Byte()
        Dim total = r.U64()
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim c = r.U32()
            If c = 0 Then Exit Do
            ms.Write(r.Bytes(CInt(c)), 0, CInt(c))
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>RETURNVALUE token: an output parameter's value, in the type the client declared.</summary>
    Sub WriteReturnValue(w As TdsWriter, ordinal As Integer, v As Object)
        w.B(Tok.ReturnValue) : w.U16(ordinal) : w.BVarChar(Name) : w.B(1) : w.U32(0) : w.U16(1)
        w.Bytes(TypeInfo)
        Dim isNull = v Is Nothing OrElse v Is DBNull.Value
        Select Case TypeInfo(0)
            Case &H26
                If isNull Then w.B(0) : Return
                Dim l = CLng(Math.Truncate(Engine.ToNumber(v).Value))
                Select Case MaxLen
                    Case 1 : w.B(1) : w.B(CByte(l And &HFF))
                    Case 2 : w.B(2) : w.U16(CInt(l And &HFFFF))
                    Case 8 : w.B(8) : w.I64(l)
                    Case Else : w.B(4) : w.I32(CInt(l))
                End Select
            Case &H68 : If isNull Then w.B(0) Else w.B(1) : w.B(CByte(If(Engine.ToNumber(v).Value <> 0, 1, 0)))
            Case &H6D
                If isNull Then
                    w.B(0)
                ElseIf MaxLen = 4 Then
                    w.B(4) : w.I32(BitConverter.SingleToInt32Bits(CSng(Engine.ToNumber(v).Value)))
                Else
                    w.B(8) : w.I64(BitConverter.DoubleToInt64Bits(CDbl(Engine.ToNumber(v).Value)))
                End If
            Case &H6A, &H6C : If isNull Then w.B(0) Else TdsValues.WriteDecimal(w, Engine.ToNumber(v).Value, Scale)
            Case &H6E
                If isNull Then w.B(0) : Return
                Dim m = CLng(Engine.ToNumber(v).Value * 10000D)
                If MaxLen = 4 Then w.B(4) : w.I32(CInt(m)) Else w.B(8) : w.I32(CInt(m >> 32)) : w.U32(CUInt(m And &HFFFFFFFFL))
            Case &H6F
                If isNull Then w.B(0) : Return
                Dim d = CDate(Engine.ToVarType(v, New Variable With {.TypeName = "datetime"}))
                If MaxLen = 4 Then
                    w.B(4) : w.U16(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)) : w.U16(CInt(d.TimeOfDay.TotalMinutes))
                Else
                    w.B(8) : TdsValues.WriteDateTime(w, d)
                End If
            Case &H24 : If isNull Then w.B(0) Else w.B(16) : w.Bytes(CType(Engine.ToVarType(v, New Variable With {.TypeName = "uniqueidentifier"}), Guid).ToByteArray())
            Case &H28
                If isNull Then w.B(0) : Return
                Dim d = CDate(Engine.ToVarType(v, New Variable With {.TypeName = "datetime"}))
                Dim days = CInt((d.Date - DateTime.MinValue).TotalDays)
                w.B(3) : w.B(CByte(days And &HFF)) : w.B(CByte((days >> 8) And &HFF)) : w.B(CByte((days >> 16) And &HFF))
            Case &HA5, &HAD
                Dim b = If(isNull, Nothing, CType(Engine.ToVarType(v, New Variable With {.TypeName = "varbinary"}), Byte()))
                If MaxLen = &HFFFF OrElse TypeInfo.Length = 3 AndAlso TypeInfo(1) = &HFF Then
                    TdsValues.WritePlp(w, b)
                ElseIf b Is Nothing Then
                    w.U16(&HFFFF)
                Else
                    w.U16(b.Length) : w.Bytes(b)
                End If
            Case Else   ' n/varchar
                Dim uni = TypeInfo(0) = &HE7 OrElse TypeInfo(0) = &HEF
                Dim b = If(isNull, Nothing, If(uni, Encoding.Unicode.GetBytes(Engine.ValueText(v)), Encoding.Latin1.GetBytes(Engine.ValueText(v))))
                If MaxLen = &HFFFF OrElse (TypeInfo.Length > 2 AndAlso TypeInfo(1) = &HFF AndAlso TypeInfo(2) = &HFF) Then
                    TdsValues.WritePlp(w, b)
                ElseIf b Is Nothing Then
                    w.U16(&HFFFF)
                Else
                    If b.Length > MaxLen Then b = b.AsSpan(0, MaxLen).ToArray()
                    w.U16(b.Length) : w.Bytes(b)
                End If
        End Select
    End Sub
End Class

Module SystemProcs
    Private Function Arg(args As List(Of ProcArg), name As String, pos As Integer) As Object
        Dim a = args.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals(name, StringComparison.OrdinalIgnoreCase))
        If a IsNot Nothing Then Return a.Value
        If pos < args.Count AndAlso (args(pos).Name Is Nothing OrElse args(pos).Name = "") Then Return args(pos).Value
        Return Nothing
    End Function

    ''' <summary>The system procedures the stand-in answers; Nothing when the name is not one of them.</summary>
    Function Run(e As Engine, lname As String, args As List(Of ProcArg), ctx As Ctx) As Integer?
        Select Case lname
            Case "sp_executesql"
                Return ExecuteSql(e, args, ctx)
            Case "sp_addextendedproperty", "sp_updateextendedproperty", "sp_dropextendedproperty"
                Dim isDrop = lname = "sp_dropextendedproperty"
                Dim off = If(isDrop, 0, 1)
                Dim name = Engine.ValueText(Arg(args, "@name", 0))
                Dim value = If(isDrop, Nothing, Arg(args, "@value", 1))
                ' The property is keyed by the level-1 and level-2 names only; @level0name and the
                ' level types are ignored, whereas SQL Server keys a property by all three levels
                ' together with their types.
                Dim tbl = Engine.ValueText(Arg(args, "@level1name", 4 + off)).ToLowerInvariant()
                Dim col = Engine.ValueText(Arg(args, "@level2name", 6 + off)).ToLowerInvariant()
                If isDrop Then
                    ' Dropping a property that does not exist deletes no rows and still succeeds
                    ' here, where SQL Server raises an error.
                    e.Scalar("DELETE FROM tsql.extprops WHERE db = $1 AND tbl = $2 AND col = $3 AND lower(name) = lower($4)", e.Schema, tbl, col, name)
                Else
                    ' Add and update share one upsert, so adding an existing property or updating
                    ' a missing one succeeds here, while SQL Server raises an error in both cases.
                    e.Scalar("INSERT INTO tsql.extprops (db, tbl, col, name, value) VALUES ($1, $2, $3, $4, $5) ON CONFLICT (db, tbl, col, name) DO UPDATE SET value = EXCLUDED.value",
                             e.Schema, tbl, col, name, If(value Is Nothing, Nothing, Engine.ValueText(value)))
                End If
                e.DoneOk(ctx, 0, 0, False)
                Return 0
            Case "sp_reset_connection"
                e.ResetSession()
                Return 0
        End Select
        Return Nothing
    End Function

    Private ReadOnly DeclRx As New Regex("(@\w+)\s+([\w\[\]]+(?:\s*\([^)]*\))?)(\s+(?:OUTPUT|OUT)\b)?", RegexOptions.IgnoreCase)

    ''' <summary>sp_executesql @stmt, @params, values...: the statement runs with the parameters as its variables.</summary>
    Function ExecuteSql(e As Engine, args As List(Of ProcArg), ctx As Ctx) As Integer
        If args.Count = 0 Then Throw New SqlFailure(201, 16, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
        Dim stmt = Engine.ValueText(args(0).Value)
        Dim decl = If(args.Count > 1 AndAlso (args(1).Name Is Nothing OrElse args(1).Name = "" OrElse args(1).Name.Equals("@params", StringComparison.OrdinalIgnoreCase)), Engine.ValueText(args(1).Value), "")
        Dim inner As New Ctx With {.InProc = True, .Depth = ctx.Depth + 1, .ProcName = ctx.ProcName, .TryDepth = ctx.TryDepth}
        Dim declared As New List(Of Variable)()
        For Each m As Match In DeclRx.Matches(decl)
            Dim v = Engine.NewVar(m.Groups(1).Value, m.Groups(2).Value.Replace("[", "").Replace("]", ""))
            inner.Vars(v.Name) = v
            declared.Add(v)
        Next
        Dim pos = 0
        For i = 2 To args.Count - 1
            Dim a = args(i)
            Dim v As Variable = Nothing
            If a.Name IsNot Nothing AndAlso a.Name <> "" Then
                ' Unlike SQL Server, which fails when a named value is not declared in @params,
                ' this stub accepts it.
                If Not inner.Vars.TryGetValue(a.Name, v) Then
                    ' undeclared parameter sent by a client: take its own type
                    v = Engine.NewVar(a.Name, If(a.Rpc IsNot Nothing, a.Rpc.Decl, "nvarchar(max)"))
                    inner.Vars(v.Name) = v
                End If
            ElseIf pos < declared.Count Then
                v = declared(pos)
            End If
            pos += 1
            If v IsNot Nothing Then v.Value = Engine.ToVarType(a.Value, v)
        Next
        Dim ps = Engine.Parse(stmt)
        For Each b In ps.Script.Batches
            e.ExecList(b.Statements, ps, inner)
        Next
        For i = 2 To args.Count - 1
            Dim a = args(i)
            If a.IsOutput Then
                Dim v As Variable = Nothing
                If a.Name IsNot Nothing AndAlso inner.Vars.TryGetValue(a.Name, v) Then a.Value = v.Value
            End If
        Next
        Return 0
    End Function
End Module
