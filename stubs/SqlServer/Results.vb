' Stand-in for Microsoft SQL Server: PostgreSQL results as TDS result sets (COLMETADATA, browse-mode TABNAME and
' COLINFO for SqlCommandBuilder, ROW), and PostgreSQL errors as SQL Server's numbers and wording.
Imports System.Data
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Npgsql

Enum TdsType
    Int
    SmallInt
    BigInt
    Bit
    NVarChar
    NVarCharMax
    DateTime
    [Date]
    [Decimal]
    Float
    Real
    VarBinaryMax
    Guid
End Enum

Class ColumnInfo
    Public Name As String, BaseTable As String, BaseColumn As String
    Public IsKey As Boolean, IsIdentity As Boolean, Nullable As Boolean = True
    Public Type As TdsType, MaxChars As Integer, Precision As Byte, Scale As Byte
End Class

Module Results
    ''' <summary>Writes one result set and returns its row count.</summary>
    Function WriteResultSet(w As TdsWriter, rd As NpgsqlDataReader, names As List(Of String), browse As Boolean) As Long
        Dim schema = rd.GetColumnSchema()
        Dim n = rd.FieldCount
        Dim rows As New List(Of Object())()
        While rd.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                If rd.IsDBNull(i) Then
                    row(i) = Nothing
                Else
                    Try
                        row(i) = rd.GetValue(i)
                    Catch ex As Exception
                        row(i) = rd.GetFieldValue(Of String)(i)
                    End Try
                End If
            Next
            rows.Add(row)
        End While
        Dim cols As New List(Of ColumnInfo)()
        For i = 0 To n - 1
            Dim sc = schema(i)
            Dim c As New ColumnInfo()
            Dim pgName = rd.GetName(i)
            If names IsNot Nothing AndAlso names.Count = n AndAlso names(i) IsNot Nothing Then
                c.Name = names(i)
            Else
                c.Name = If(pgName = "?column?", "", Idents.Spell(pgName))
            End If
            c.Nullable = If(sc.AllowDBNull, True)
            If sc.BaseTableName IsNot Nothing AndAlso sc.TableOID <> 0 Then
                c.BaseTable = sc.BaseTableName : c.BaseColumn = sc.BaseColumnName
                c.IsKey = sc.IsKey = True : c.IsIdentity = sc.IsAutoIncrement = True
            End If
            Dim dtn = If(sc.DataTypeName, "").ToLowerInvariant()
            Dim ft As Type = Nothing
            Try
                ft = rd.GetFieldType(i)
            Catch
            End Try
            Select Case True
                Case ft Is GetType(Integer) : c.Type = TdsType.Int
                Case ft Is GetType(Short) : c.Type = TdsType.SmallInt
                Case ft Is GetType(Long)
                    ' SUM/computed bigint: SQL Server gives int where the values are ints
                    Dim ci = i
                    c.Type = If(c.BaseTable Is Nothing AndAlso rows.All(Function(r) r(ci) Is Nothing OrElse (CLng(r(ci)) >= Integer.MinValue AndAlso CLng(r(ci)) <= Integer.MaxValue)), TdsType.Int, TdsType.BigInt)
                Case ft Is GetType(Boolean) : c.Type = TdsType.Bit
                Case ft Is GetType(Double) : c.Type = TdsType.Float
                Case ft Is GetType(Single) : c.Type = TdsType.Real
                Case ft Is GetType(Decimal)
                    c.Type = TdsType.Decimal
                    If sc.NumericPrecision.HasValue AndAlso sc.NumericPrecision.Value > 0 AndAlso sc.NumericPrecision.Value <= 38 Then
                        c.Precision = CByte(sc.NumericPrecision.Value)
                        c.Scale = CByte(Math.Max(0, If(sc.NumericScale, 0)))
                    Else
                        ' Where PostgreSQL reports no usable precision, the column is announced as
                        ' precision 38 with the largest scale found in the fetched rows (capped at
                        ' 28). SQL Server instead sends the declared precision and scale of the
                        ' column type, so the scale here can vary from one result set to the next.
                        c.Precision = 38
                        Dim sMax = 0
                        For Each r In rows
                            If r(i) IsNot Nothing Then sMax = Math.Max(sMax, CInt((Decimal.GetBits(CDec(r(i)))(3) >> 16) And &HFF))
                        Next
                        c.Scale = CByte(Math.Min(sMax, 28))
                    End If
                Case ft Is GetType(DateTime) OrElse ft Is GetType(DateTimeOffset)
                    c.Type = If(dtn = "date", TdsType.Date, TdsType.DateTime)
                Case ft Is GetType(DateOnly) : c.Type = TdsType.Date
                Case ft Is GetType(Guid) : c.Type = TdsType.Guid
                Case ft Is GetType(Byte()) : c.Type = TdsType.VarBinaryMax
                Case Else
                    Dim size = If(sc.ColumnSize, -1)
                    If (dtn.StartsWith("character varying") OrElse dtn.StartsWith("character") OrElse dtn.StartsWith("varchar") OrElse dtn.StartsWith("bpchar")) AndAlso size > 0 AndAlso size <= 4000 Then
                        c.Type = TdsType.NVarChar : c.MaxChars = size
                    ElseIf dtn = "name" Then
                        c.Type = TdsType.NVarChar : c.MaxChars = 128
                    Else
                        c.Type = TdsType.NVarCharMax
                    End If
            End Select
            cols.Add(c)
        Next
        WriteColMetadata(w, cols)
        If browse Then WriteBrowseInfo(w, cols)
        For Each r In rows
            WriteRow(w, cols, r)
        Next
        Return rows.Count
    End Function

    ''' <summary>SqlClient reads a NOT NULL column of a fixed-size type in its fixed form (INT4, not INTN).</summary>
    Function FixedType(c As ColumnInfo) As Byte
        If c.Nullable Then Return 0
        Select Case c.Type
            Case TdsType.Int : Return &H38
            Case TdsType.SmallInt : Return &H34
            Case TdsType.BigInt : Return &H7F
            Case TdsType.Bit : Return &H32
            Case TdsType.Float : Return &H3E
            Case TdsType.Real : Return &H3B
            Case TdsType.DateTime : Return &H3D
        End Select
        Return 0
    End Function

    Sub WriteTypeInfo(w As TdsWriter, c As ColumnInfo)
        Dim f = FixedType(c)
        If f <> 0 Then w.B(f) : Return
        Select Case c.Type
            Case TdsType.Int : w.B(&H26) : w.B(4)
            Case TdsType.SmallInt : w.B(&H26) : w.B(2)
            Case TdsType.BigInt : w.B(&H26) : w.B(8)
            Case TdsType.Bit : w.B(&H68) : w.B(1)
            Case TdsType.Float : w.B(&H6D) : w.B(8)
            Case TdsType.Real : w.B(&H6D) : w.B(4)
            Case TdsType.DateTime : w.B(&H6F) : w.B(8)
            Case TdsType.Date : w.B(&H28)
            Case TdsType.Guid : w.B(&H24) : w.B(16)
            Case TdsType.Decimal : w.B(&H6A) : w.B(17) : w.B(c.Precision) : w.B(c.Scale)
            Case TdsType.NVarChar : w.B(&HE7) : w.U16(c.MaxChars * 2) : w.Bytes(TdsValues.Collation)
            Case TdsType.NVarCharMax : w.B(&HE7) : w.U16(&HFFFF) : w.Bytes(TdsValues.Collation)
            Case TdsType.VarBinaryMax : w.B(&HA5) : w.U16(&HFFFF)
        End Select
    End Sub

    Sub WriteColMetadata(w As TdsWriter, cols As List(Of ColumnInfo))
        w.B(Tok.ColMetadata) : w.U16(cols.Count)
        For Each c In cols
            w.U32(0)
            w.U16((If(c.Nullable, 1, 0)) Or (If(c.IsIdentity, &H10, &H8)))
            WriteTypeInfo(w, c)
            w.BVarChar(c.Name)
        Next
    End Sub

    ''' <summary>TABNAME + COLINFO (browse mode, SET NO_BROWSETABLE ON): base tables and key columns.</summary>
    Sub WriteBrowseInfo(w As TdsWriter, cols As List(Of ColumnInfo))
        Dim tables = cols.Where(Function(c) c.BaseTable IsNot Nothing).Select(Function(c) c.BaseTable).Distinct().ToList()
        Dim t As New TdsWriter()
        For Each tn In tables
            t.B(1) : t.UsVarChar(Idents.Spell(tn))
        Next
        Dim tb = t.ToArray() : w.B(Tok.TabName) : w.U16(tb.Length) : w.Bytes(tb)
        Dim ci As New TdsWriter()
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            Dim tableNum = If(c.BaseTable Is Nothing, 0, tables.IndexOf(c.BaseTable) + 1)
            Dim baseCol = Idents.Spell(c.BaseColumn)
            Dim differentName = c.BaseColumn IsNot Nothing AndAlso Not baseCol.Equals(c.Name, StringComparison.Ordinal)
            Dim status = If(tableNum = 0, 4, 0) Or If(c.IsKey, 8, 0) Or If(differentName, &H20, 0)
            ci.B(CByte(i + 1)) : ci.B(CByte(tableNum)) : ci.B(CByte(status))
            If differentName Then ci.BVarChar(baseCol)
        Next
        Dim cb = ci.ToArray() : w.B(Tok.ColInfo) : w.U16(cb.Length) : w.Bytes(cb)
    End Sub

    Sub WriteValue(w As TdsWriter, c As ColumnInfo, v As Object)
        Dim isNull = v Is Nothing OrElse v Is DBNull.Value
        If Not isNull AndAlso FixedType(c) <> 0 Then
            Select Case c.Type
                Case TdsType.Int : w.I32(CInt(v))
                Case TdsType.SmallInt : w.U16(CShort(v) And &HFFFF)
                Case TdsType.BigInt : w.I64(CLng(v))
                Case TdsType.Bit : w.B(CByte(If(CBool(v), 1, 0)))
                Case TdsType.Float : w.I64(BitConverter.DoubleToInt64Bits(CDbl(v)))
                Case TdsType.Real : w.I32(BitConverter.SingleToInt32Bits(CSng(v)))
                Case TdsType.DateTime : TdsValues.WriteDateTime(w, If(TypeOf v Is DateTimeOffset, DirectCast(v, DateTimeOffset).DateTime, CDate(v)))
            End Select
            Return
        End If
        Select Case c.Type
            Case TdsType.Int : If isNull Then w.B(0) Else w.B(4) : w.I32(CInt(v))
            Case TdsType.SmallInt : If isNull Then w.B(0) Else w.B(2) : w.U16(CShort(v) And &HFFFF)
            Case TdsType.BigInt : If isNull Then w.B(0) Else w.B(8) : w.I64(CLng(v))
            Case TdsType.Bit : If isNull Then w.B(0) Else w.B(1) : w.B(CByte(If(CBool(v), 1, 0)))
            Case TdsType.Float : If isNull Then w.B(0) Else w.B(8) : w.I64(BitConverter.DoubleToInt64Bits(CDbl(v)))
            Case TdsType.Real : If isNull Then w.B(0) Else w.B(4) : w.I32(BitConverter.SingleToInt32Bits(CSng(v)))
            Case TdsType.DateTime
                If isNull Then
                    w.B(0)
                Else
                    w.B(8)
                    TdsValues.WriteDateTime(w, If(TypeOf v Is DateTimeOffset, DirectCast(v, DateTimeOffset).DateTime, CDate(v)))
                End If
            Case TdsType.Date
                If isNull Then
                    w.B(0)
                Else
                    Dim d As DateTime = If(TypeOf v Is DateOnly, DirectCast(v, DateOnly).ToDateTime(TimeOnly.MinValue), CDate(v))
                    Dim days = CInt((d.Date - DateTime.MinValue).TotalDays)
                    w.B(3) : w.B(CByte(days And &HFF)) : w.B(CByte((days >> 8) And &HFF)) : w.B(CByte((days >> 16) And &HFF))
                End If
            Case TdsType.Guid : If isNull Then w.B(0) Else w.B(16) : w.Bytes(DirectCast(v, Guid).ToByteArray())
            Case TdsType.Decimal : If isNull Then w.B(0) Else TdsValues.WriteDecimal(w, Convert.ToDecimal(v, CultureInfo.InvariantCulture), c.Scale)
            Case TdsType.NVarChar
                If isNull Then
                    w.U16(&HFFFF)
                Else
                    Dim s = Engine.ValueText(v)
                    If s.Length > c.MaxChars Then s = s.Substring(0, c.MaxChars)
                    Dim b = Encoding.Unicode.GetBytes(s) : w.U16(b.Length) : w.Bytes(b)
                End If
            Case TdsType.NVarCharMax
                TdsValues.WritePlp(w, If(isNull, Nothing, Encoding.Unicode.GetBytes(Engine.ValueText(v))))
            Case TdsType.VarBinaryMax
                TdsValues.WritePlp(w, If(isNull, Nothing, DirectCast(v, Byte())))
        End Select
    End Sub

    Sub WriteRow(w As TdsWriter, cols As List(Of ColumnInfo), row As Object())
        w.B(Tok.Row)
        For i = 0 To cols.Count - 1
            WriteValue(w, cols(i), row(i))
        Next
    End Sub
End Module

Module Errors
    <ThreadStatic> Public Local As Dictionary(Of String, String)

    Private Function Spell(n As String) As String
        If n Is Nothing Then Return ""
        Dim s As String = Nothing
        If Local IsNot Nothing AndAlso Local.TryGetValue(n, s) Then Return s
        Return Idents.Spell(n)
    End Function
    Private Function Quoted(s As String) As String
        Dim m = Regex.Match(If(s, ""), """([^""]+)""")
        Return If(m.Success, m.Groups(1).Value, s)
    End Function

    Private Function SpellDotted(s As String) As String
        Return String.Join(".", s.Split("."c).Select(Function(p) Spell(p)))
    End Function

    ''' <summary>A PostgreSQL error as SQL Server would have reported it.</summary>
    Function Map(e As PostgresException, sql As String, db As String) As SqlFailure
        Dim verb = Regex.Match(sql, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        Dim tbl = If(e.TableName Is Nothing, "", Spell(e.TableName))
        Select Case e.SqlState
            Case "42P01"
                Return New SqlFailure(208, 16, $"Invalid object name '{SpellDotted(Quoted(e.MessageText))}'.", True)
            Case "3F000"
                Return New SqlFailure(208, 16, $"Invalid object name '{Quoted(e.MessageText)}'.", True)
            Case "42703"
                Dim m = Regex.Match(e.MessageText, "column (?:""?[\w]+""?\.)?""?([^""\s]+)""? does not exist")
                Dim col = If(m.Success, m.Groups(1).Value, Quoted(e.MessageText))
                If col.Contains("."c) Then col = col.Substring(col.LastIndexOf("."c) + 1)
                Return New SqlFailure(207, 16, $"Invalid column name '{Spell(col)}'.", True)
            Case "42883"
                If e.MessageText.StartsWith("function") Then
                    Dim fn = Regex.Match(e.MessageText, "function (?:\w+\.)?([\w""]+)\(").Groups(1).Value.Trim(""""c)
                    Return New SqlFailure(195, 15, $"'{fn}' is not a recognized built-in function name.", True)
                End If
                Return New SqlFailure(402, 16, "The data types are incompatible in the operator: " & e.MessageText, True)
            Case "42804", "42846"
                Return New SqlFailure(206, 16, "Operand type clash: " & e.MessageText, True)
            Case "42P07"
                Return New SqlFailure(2714, 16, $"There is already an object named '{Spell(Quoted(e.MessageText))}' in the database.")
            Case "42701"
                Return New SqlFailure(2705, 16, $"Column names in each table must be unique. Column name '{Spell(Quoted(e.MessageText))}' is specified more than once.")
            Case "23505"
                Dim key = Regex.Match(If(e.Detail, ""), "\)=\((.*)\) already exists").Groups(1).Value
                Dim kind = If(If(e.ConstraintName, "").ToLowerInvariant().StartsWith("pk") OrElse If(e.ConstraintName, "").EndsWith("_pkey"), "PRIMARY KEY", "UNIQUE KEY")
                Return New SqlFailure(2627, 14, $"Violation of {kind} constraint '{Spell(e.ConstraintName)}'. Cannot insert duplicate key in object 'dbo.{tbl}'. The duplicate key value is ({key}).")
            Case "23502"
                Return New SqlFailure(515, 16, $"Cannot insert the value NULL into column '{Spell(e.ColumnName)}', table '{db}.dbo.{tbl}'; column does not allow nulls. {If(verb = "UPDATE", "UPDATE", "INSERT")} fails.")
            Case "23503"
                If verb = "DELETE" OrElse e.MessageText.Contains("update or delete") Then
                    Return New SqlFailure(547, 16, $"The {verb} statement conflicted with the REFERENCE constraint ""{Spell(e.ConstraintName)}"". The conflict occurred in database ""{db}"", table ""dbo.{tbl}"".")
                End If
                Return New SqlFailure(547, 16, $"The {If(verb = "UPDATE", "UPDATE", "INSERT")} statement conflicted with the FOREIGN KEY constraint ""{Spell(e.ConstraintName)}"". The conflict occurred in database ""{db}"", table ""dbo.{tbl}"".")
            Case "23514"
                Return New SqlFailure(547, 16, $"The {verb} statement conflicted with the CHECK constraint ""{Spell(e.ConstraintName)}"". The conflict occurred in database ""{db}"", table ""dbo.{tbl}"".")
            Case "22012"
                Return New SqlFailure(8134, 16, "Divide by zero error encountered.", True)
            Case "22001"
                Return New SqlFailure(8152, 16, "String or binary data would be truncated.")
            ' Every PostgreSQL numeric overflow is reported as a conversion to int. SQL Server
            ' names the actual target type in error 8115, such as bigint or numeric.
            Case "22003"
                Return New SqlFailure(8115, 16, "Arithmetic overflow error converting expression to data type int.", True)
            Case "22P02"
                Dim m = Regex.Match(e.MessageText, "invalid input syntax for type (\w+( \w+)?): ""(.*)""")
                If m.Success AndAlso (m.Groups(1).Value.StartsWith("timestamp") OrElse m.Groups(1).Value = "date") Then
                    Return New SqlFailure(241, 16, "Conversion failed when converting date and/or time from character string.", True)
                End If
                Dim ty = If(m.Success, m.Groups(1).Value, "int")
                ty = If(ty = "integer", "int", If(ty = "boolean", "bit", ty))
                If ty = "numeric" OrElse ty.StartsWith("double") OrElse ty = "real" Then
                    Return New SqlFailure(8114, 16, "Error converting data type varchar to numeric.", True)
                End If
                Return New SqlFailure(245, 16, $"Conversion failed when converting the varchar value '{If(m.Success, m.Groups(3).Value, "")}' to data type {ty}.", True)
            Case "22007", "22008"
                Return New SqlFailure(241, 16, "Conversion failed when converting date and/or time from character string.", True)
            Case "42601"
                Dim near = Regex.Match(e.MessageText, "at or near ""([^""]*)""").Groups(1).Value
                Return New SqlFailure(102, 15, $"Incorrect syntax near '{near}'.", True)
            Case "42P06", "42P04"
                Return New SqlFailure(1801, 16, $"Database '{Quoted(e.MessageText)}' already exists. Choose a different database name.")
            Case "40P01"
                Return New SqlFailure(1205, 13, "Transaction was deadlocked on lock resources with another process and has been chosen as the deadlock victim. Rerun the transaction.", True)
            Case "25P02"
                Return New SqlFailure(3930, 16, "The current transaction cannot be committed and cannot support operations that write to the log file. Roll back the transaction.", True)
            Case "42P16"
                Return New SqlFailure(1779, 16, $"Table '{If(tbl <> "", tbl, Spell(Quoted(e.MessageText)))}' already has a primary key defined on it.")
            Case "42702"
                Return New SqlFailure(209, 16, $"Ambiguous column name '{Spell(Quoted(e.MessageText))}'.", True)
            Case "42803"
                Return New SqlFailure(8120, 16, "Column is invalid in the select list because it is not contained in either an aggregate function or the GROUP BY clause. (" & e.MessageText & ")", True)
        End Select
        ' An unmapped PostgreSQL state comes back as error 50000, with the PostgreSQL message and
        ' state appended. SQL Server itself never reports that wording, so a caller that checks
        ' for a specific SQL Server error number will not find one here.
        Return New SqlFailure(50000, 16, $"{e.MessageText} (PostgreSQL {e.SqlState})", e.SqlState.StartsWith("42"))
    End Function
End Module
