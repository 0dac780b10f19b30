' Stand-in for Microsoft SQL Server: rewrites T-SQL (parsed by ScriptDom) into PostgreSQL text. Every replacement is
' keyed by the first token of the fragment it replaces; variables are left as markers (Chr(1) & name & Chr(2)) that the
' engine turns into $n parameters when it runs the statement.
Imports System.Collections.Concurrent
Imports System.Text
Imports Microsoft.SqlServer.TransactSql.ScriptDom

''' <summary>Identifier spelling: PostgreSQL keeps names in lower case, results give them back as the T-SQL scripts spelt them.</summary>
Module Idents
    Public ReadOnly Spelling As New ConcurrentDictionary(Of String, String)()
    Public ReadOnly Pending As New ConcurrentQueue(Of String)()

    Function Unquote(t As String) As String
        If t Is Nothing Then Return Nothing
        If t.Length >= 2 AndAlso t(0) = "["c Then Return t.Substring(1, t.Length - 2).Replace("]]", "]")
        If t.Length >= 2 AndAlso t(0) = """"c Then Return t.Substring(1, t.Length - 2).Replace("""""", """")
        Return t
    End Function

    ''' <summary>Quoted lower-case PostgreSQL identifier.</summary>
    Function Q(name As String) As String
        Return """" & name.ToLowerInvariant().Replace("""", """""") & """"
    End Function

    ''' <summary>Records how a script spells a name (first spelling wins); saved by the engine.</summary>
    Sub Learn(name As String)
        If String.IsNullOrEmpty(name) Then Return
        Dim l = name.ToLowerInvariant()
        If l = name Then Return
        If Spelling.TryAdd(l, name) Then Pending.Enqueue(l)
    End Sub

    Function Spell(pgName As String) As String
        If pgName Is Nothing Then Return ""
        Dim s As String = Nothing
        If Spelling.TryGetValue(pgName, s) Then Return s
        Return pgName
    End Function
End Module

Class Rewriter
    Inherits TSqlFragmentVisitor

    Public Const VarOpen As Char = ChrW(1), VarClose As Char = ChrW(2)
    Private ReadOnly _tokens As IList(Of TSqlParserToken)
    Private ReadOnly _replace As New Dictionary(Of Integer, (Last As Integer, Text As String))()
    Private ReadOnly _append As New Dictionary(Of Integer, String)()

    ''' <summary>Names as this script spells them (for error messages about names no DDL has spelt).</summary>
    Public ReadOnly Local As New Dictionary(Of String, String)()

    Sub New(tokens As IList(Of TSqlParserToken))
        _tokens = tokens
        For Each tk In tokens
            If tk.TokenType = TSqlTokenType.Identifier OrElse tk.TokenType = TSqlTokenType.QuotedIdentifier Then
                Dim n = Unquote(tk.Text)
                Local.TryAdd(n.ToLowerInvariant(), n)
            End If
        Next
    End Sub

    Sub Replace(f As TSqlFragment, text As String)
        _replace(f.FirstTokenIndex) = (f.LastTokenIndex, text)
    End Sub

    Function Emit(f As TSqlFragment) As String
        If f Is Nothing Then Return ""
        Return Emit(f.FirstTokenIndex, f.LastTokenIndex)
    End Function

    Function Emit(first As Integer, last As Integer) As String
        Dim sb As New StringBuilder()
        Dim i = first
        While i <= last
            Dim r As (Last As Integer, Text As String) = Nothing
            If _replace.TryGetValue(i, r) AndAlso r.Last <= last Then
                ' A space after the rewritten text, as after a number: "SET x=1WHERE" must reach PostgreSQL as "x = 1 WHERE".
                sb.Append(r.Text).Append(" ")
                Dim appendedAfterLast As String = Nothing
                If _append.TryGetValue(r.Last, appendedAfterLast) Then sb.Append(appendedAfterLast)
                i = r.Last + 1
                Continue While
            End If
            Dim tok = _tokens(i)
            Select Case tok.TokenType
                Case TSqlTokenType.QuotedIdentifier, TSqlTokenType.Identifier
                    sb.Append(Q(Unquote(tok.Text)))
                Case TSqlTokenType.UnicodeStringLiteral
                    sb.Append(tok.Text.Substring(1))
                Case TSqlTokenType.Variable
                    sb.Append(VarOpen).Append(tok.Text.ToLowerInvariant()).Append(VarClose)
                Case TSqlTokenType.SingleLineComment
                    sb.Append(" ")
                Case TSqlTokenType.MultilineComment
                    sb.Append(" ")
                Case TSqlTokenType.Semicolon
                    If i <> last Then sb.Append(";")
                Case TSqlTokenType.DoubleColon
                    ' ::fn_listextendedproperty(...)
                Case TSqlTokenType.Integer, TSqlTokenType.Numeric, TSqlTokenType.Real, TSqlTokenType.Money
                    ' T-SQL reads "2WHERE" as "2 WHERE"; PostgreSQL wants the space.
                    sb.Append(tok.Text).Append(" ")
                Case Else
                    sb.Append(tok.Text)
            End Select
            Dim appended As String = Nothing
            If _append.TryGetValue(i, appended) Then sb.Append(appended)
            i += 1
        End While
        Return sb.ToString().Trim()
    End Function

    ' ---------------------------------------------------------------- names
    Public Overrides Sub ExplicitVisit(node As Identifier)
        Replace(node, Q(node.Value))
    End Sub

    Public Shared Function ObjectName(node As SchemaObjectName) As String
        Dim baseName = node.BaseIdentifier.Value
        If baseName.StartsWith("#") Then Return Q(baseName)
        ' sys.objects / INFORMATION_SCHEMA.TABLES: the stand-in's views sys_objects / information_schema_tables
        If node.SchemaIdentifier IsNot Nothing AndAlso (node.SchemaIdentifier.Value.Equals("sys", StringComparison.OrdinalIgnoreCase) OrElse
                                                        node.SchemaIdentifier.Value.Equals("information_schema", StringComparison.OrdinalIgnoreCase)) Then
            baseName = node.SchemaIdentifier.Value & "_" & baseName
        End If
        ' Any schema other than sys or information_schema has been dropped by now, so dbo.T and
        ' another schema's T name the same PostgreSQL table, where SQL Server keeps them apart.
        If node.DatabaseIdentifier IsNot Nothing AndAlso node.DatabaseIdentifier.Value <> "" Then
            Return Q(node.DatabaseIdentifier.Value) & "." & Q(baseName)
        End If
        Return Q(baseName)
    End Function

    Public Overrides Sub ExplicitVisit(node As SchemaObjectName)
        If node.BaseIdentifier Is Nothing Then Return
        Replace(node, ObjectName(node))
    End Sub

    Public Overrides Sub ExplicitVisit(node As MultiPartIdentifier)
        Dim parts As New List(Of String)()
        Dim n = node.Identifiers.Count
        For k = 0 To n - 1
            Dim v = node.Identifiers(k).Value
            If v = "" Then Continue For
            ' db.dbo.table.column, dbo.table.column: the schema part (dbo) is not kept
            If n >= 3 AndAlso k = n - 3 Then Continue For
            parts.Add(Q(v))
        Next
        Replace(node, String.Join(".", parts))
    End Sub

    Public Overrides Sub ExplicitVisit(node As NamedTableReference)
        Dim s = ObjectName(node.SchemaObject)
        If node.Alias IsNot Nothing Then s &= " " & Q(node.Alias.Value)
        Replace(node, s)
    End Sub

    Public Overrides Sub ExplicitVisit(node As VariableTableReference)
        Replace(node, Q(node.Variable.Name) & If(node.Alias IsNot Nothing, " " & Q(node.Alias.Value), ""))
    End Sub

    Public Overrides Sub ExplicitVisit(node As SelectScalarExpression)
        MyBase.ExplicitVisit(node)
        If node.ColumnName IsNot Nothing Then
            Dim aliasName = If(node.ColumnName.Identifier IsNot Nothing, node.ColumnName.Identifier.Value, node.ColumnName.Value)
            Replace(node, Emit(node.Expression) & " AS " & Q(aliasName))
        End If
    End Sub

    Public Overrides Sub ExplicitVisit(node As SelectSetVariable)
        MyBase.ExplicitVisit(node)
        Replace(node, Emit(node.Expression))
    End Sub

    Public Overrides Sub ExplicitVisit(node As AssignmentSetClause)
        MyBase.ExplicitVisit(node)
        If node.Column IsNot Nothing Then
            ' UPDATE t SET t.col = x: PostgreSQL takes the bare column name
            Dim col = Q(node.Column.MultiPartIdentifier.Identifiers(node.Column.MultiPartIdentifier.Identifiers.Count - 1).Value)
            Dim val = Emit(node.NewValue)
            ' SET col = '': converted to the column's type as SQL Server does (0 for numbers, 1900-01-01 for dates)
            If TypeOf node.NewValue Is StringLiteral AndAlso DirectCast(node.NewValue, StringLiteral).Value.Trim() = "" Then val = "tsql.cast_like(" & val & ", " & col & ")"
            Select Case node.AssignmentKind
                Case AssignmentKind.AddEquals : val = col & " + (" & val & ")"
                Case AssignmentKind.SubtractEquals : val = col & " - (" & val & ")"
                Case AssignmentKind.MultiplyEquals : val = col & " * (" & val & ")"
                Case AssignmentKind.DivideEquals : val = col & " / (" & val & ")"
            End Select
            Replace(node, col & " = " & val)
        End If
    End Sub

    ' ---------------------------------------------------------------- types
    Public Shared Function PgType(typeName As String, p0 As String, p1 As String) As String
        Select Case typeName.ToLowerInvariant()
            Case "int", "integer" : Return "integer"
            Case "bigint" : Return "bigint"
            ' tinyint becomes smallint here, so the column also accepts negative numbers and
            ' values above 255, unlike SQL Server's tinyint, which holds only 0 to 255.
            Case "smallint", "tinyint" : Return "smallint"
            Case "bit" : Return "boolean"
            Case "nvarchar", "varchar", "sysname", "nvarchar2"
                ' A varchar or nvarchar with no length becomes an unbounded varchar in this stub,
                ' while SQL Server takes a missing length as 1 in a declaration and as 30 in CAST
                ' or CONVERT.
                If p0 Is Nothing Then Return If(typeName.ToLowerInvariant() = "sysname", "varchar(128)", "varchar")
                If p0.Equals("max", StringComparison.OrdinalIgnoreCase) Then Return "text"
                Return "varchar(" & p0 & ")"
            Case "nchar", "char" : Return "char(" & If(p0, "1") & ")"
            Case "ntext", "text", "xml" : Return "text"
            ' datetime2 and datetimeoffset are cut to millisecond precision here, and
            ' datetimeoffset loses its offset, whereas SQL Server keeps up to seven fractional
            ' digits and the offset.
            Case "datetime", "datetime2", "datetimeoffset" : Return "timestamp(3)"
            Case "smalldatetime" : Return "timestamp(0)"
            Case "date" : Return "date"
            Case "time" : Return "time"
            Case "decimal", "numeric" : Return "numeric(" & If(p0, "18") & "," & If(p1, "0") & ")"
            Case "money" : Return "numeric(19,4)"
            Case "smallmoney" : Return "numeric(10,4)"
            Case "float" : Return If(p0 IsNot Nothing AndAlso Val(p0) <= 24, "real", "double precision")
            Case "real" : Return "real"
            Case "uniqueidentifier" : Return "uuid"
            Case "varbinary", "binary", "image", "timestamp", "rowversion" : Return "bytea"
            ' sql_variant is stored as plain text, so the base type that SQL Server keeps with
            ' each value is lost.
            Case "sql_variant" : Return "text"
        End Select
        Return Nothing
    End Function

    Public Shared Function PgType(dt As DataTypeReference) As String
        Dim name As String, p0 As String = Nothing, p1 As String = Nothing
        If TypeOf dt Is SqlDataTypeReference Then
            Dim s = DirectCast(dt, SqlDataTypeReference)
            name = s.SqlDataTypeOption.ToString()
            If s.Parameters.Count > 0 Then p0 = If(TypeOf s.Parameters(0) Is MaxLiteral, "max", s.Parameters(0).Value)
            If s.Parameters.Count > 1 Then p1 = s.Parameters(1).Value
        Else
            name = dt.Name.BaseIdentifier.Value
            If TypeOf dt Is ParameterizedDataTypeReference Then
                Dim pd = DirectCast(dt, ParameterizedDataTypeReference)
                If pd.Parameters.Count > 0 Then p0 = pd.Parameters(0).Value
                If pd.Parameters.Count > 1 Then p1 = pd.Parameters(1).Value
            End If
        End If
        Return If(PgType(name, p0, p1), "text")
    End Function

    Public Overrides Sub ExplicitVisit(node As SqlDataTypeReference)
        Replace(node, PgType(node))
    End Sub

    Public Overrides Sub ExplicitVisit(node As UserDataTypeReference)
        Replace(node, PgType(node))
    End Sub

    Public Shared Function TypeNameOf(dt As DataTypeReference) As String
        If TypeOf dt Is SqlDataTypeReference Then Return DirectCast(dt, SqlDataTypeReference).SqlDataTypeOption.ToString().ToLowerInvariant()
        Return dt.Name.BaseIdentifier.Value.ToLowerInvariant()
    End Function

    ' ---------------------------------------------------------------- expressions
    Private Function Args(node As FunctionCall) As List(Of String)
        Return node.Parameters.Select(Function(p) Emit(p)).ToList()
    End Function

    ''' <summary>The datepart argument of DATEADD/DATEDIFF/DATEPART as written (day, mm, yyyy ...).</summary>
    Private Function DatePartText(e As ScalarExpression) As String
        Return "'" & Unquote(_tokens(e.FirstTokenIndex).Text).Trim("'"c).ToLowerInvariant() & "'"
    End Function

    Public Overrides Sub ExplicitVisit(node As FunctionCall)
        MyBase.ExplicitVisit(node)
        Dim name = node.FunctionName.Value.ToUpperInvariant()
        Dim a = Args(node)
        Dim j = Function() String.Join(", ", a)
        Dim repl As String = Nothing
        ' dbo.F(...): a function the database's scripts created (CREATE FUNCTION), found in its schema.
        If node.CallTarget IsNot Nothing Then repl = node.FunctionName.Value.ToLowerInvariant() & "(" & j() & ")"
        Select Case If(repl Is Nothing, name, "")
            Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP" : repl = "tsql.getdate()"
            Case "GETUTCDATE", "SYSUTCDATETIME" : repl = "tsql.getutcdate()"
            Case "ISNULL"
                If a.Count = 2 Then
                    Dim second = a(1)
                    ' an int literal as second argument takes the type of the first (ISNULL(bitcol, 0), ISNULL(textcol, 0))
                    Dim p1 = node.Parameters(1)
                    If TypeOf p1 Is IntegerLiteral OrElse TypeOf p1 Is NumericLiteral OrElse
                       (TypeOf p1 Is UnaryExpression AndAlso TypeOf DirectCast(p1, UnaryExpression).Expression Is Literal) Then
                        second = "'" & second.Replace(" ", "") & "'"
                    ElseIf TypeOf p1 Is StringLiteral AndAlso DirectCast(p1, StringLiteral).Value.Trim() = "" AndAlso TypeOf node.Parameters(0) Is ColumnReferenceExpression Then
                        ' ISNULL(intcol, ''): '' converted to the column's type (0 for numbers)
                        second = "tsql.cast_like(" & second & ", " & a(0) & ")"
                    ElseIf Not (TypeOf p1 Is Literal) AndAlso Not (TypeOf node.Parameters(0) Is Literal) Then
                        ' an expression: converted to the first argument's type, as T-SQL does
                        second = "tsql.cast_like((" & second & ")::text, " & a(0) & ")"
                    End If
                    repl = "coalesce(" & a(0) & ", " & second & ")"
                End If
            Case "LEN" : repl = "tsql.len(" & j() & ")"
            Case "DATALENGTH" : repl = "tsql.datalength(" & j() & ")"
            Case "REPLICATE" : repl = "tsql.replicate(" & j() & ")"
            Case "SPACE" : repl = "tsql.space(" & j() & ")"
            Case "CHARINDEX" : repl = "tsql.charindex(" & j() & ")"
            Case "SUBSTRING" : repl = "tsql.substring(" & j() & ")"
            Case "STUFF" : repl = "tsql.stuff(" & j() & ")"
            Case "STR" : repl = "tsql.str(" & j() & ")"
            Case "ISNUMERIC" : repl = "tsql.isnumeric(" & j() & ")"
            Case "ISDATE" : repl = "tsql.isdate(" & j() & ")"
            Case "YEAR", "MONTH", "DAY" : repl = "tsql." & name.ToLowerInvariant() & "(" & j() & ")"
            Case "DATEADD", "DATEDIFF", "DATEPART", "DATENAME"
                a(0) = DatePartText(node.Parameters(0))
                repl = "tsql." & name.ToLowerInvariant() & "(" & j() & ")"
            Case "NEWID" : repl = "gen_random_uuid()"
            ' IDENT_CURRENT's table argument is dropped, so it gives the same as SCOPE_IDENTITY
            ' here, while SQL Server returns the last identity generated for the named table.
            Case "SCOPE_IDENTITY", "IDENT_CURRENT" : repl = "tsql.lastval()"
            Case "OBJECT_ID" : repl = "tsql.object_id(" & j() & ")"
            Case "OBJECTPROPERTY" : repl = "tsql.objectproperty(" & j() & ")"
            Case "OBJECT_NAME" : repl = "tsql.object_name(" & j() & ")"
            ' DB_NAME(id) ignores its argument in this stub; SQL Server returns the name of the
            ' database with that id.
            Case "DB_NAME" : repl = "tsql.db_name()"
            Case "DB_ID" : repl = "tsql.db_id(" & j() & ")"
            ' These all give the fixed text 'dbo', where SQL Server returns the actual user or
            ' login name of the session.
            Case "USER_NAME", "SUSER_SNAME", "SUSER_NAME", "CURRENT_USER", "SYSTEM_USER" : repl = "'dbo'"
            ' HOST_NAME is a fixed text here; SQL Server returns the workstation name the client
            ' sent at login.
            Case "HOST_NAME" : repl = "'localhost'"
            ' APP_NAME is a fixed text here; SQL Server returns the application name the client
            ' sent at login.
            Case "APP_NAME" : repl = "'standin'"
            Case "ROUND" : repl = "tsql.round(" & j() & ")"
            Case "COUNT" : repl = "(" & Emit(node.FirstTokenIndex, node.LastTokenIndex) & ")::integer"
            Case "COUNT_BIG" : repl = "count(" & If(node.Parameters.Count = 0, "*", j()) & ")"
            Case "LOG" : repl = "ln(" & j() & ")"
            Case "LOG10" : repl = "log(" & j() & ")"
            Case "SQUARE" : repl = "power(" & j() & ", 2)"
            ' A seed argument to RAND is dropped, so RAND(n) does not restart a repeatable
            ' sequence as it does in SQL Server.
            Case "RAND" : repl = "random()"
            Case "CHAR", "NCHAR" : repl = "chr(" & j() & ")"
            Case "UNICODE" : repl = "ascii(" & j() & ")"
            Case "ERROR_MESSAGE", "ERROR_NUMBER", "ERROR_SEVERITY", "ERROR_STATE", "ERROR_LINE", "ERROR_PROCEDURE"
                repl = VarOpen & "@@" & name.ToLowerInvariant() & VarClose
            Case "FN_LISTEXTENDEDPROPERTY" : repl = "fn_listextendedproperty(" & j() & ")"
        End Select
        If repl IsNot Nothing Then
            Replace(node, repl)
        Else
            ' other built-ins keep their name (UPPER, LOWER, REPLACE, ABS, ...), unquoted
            _replace(node.FunctionName.FirstTokenIndex) = (node.FunctionName.LastTokenIndex, node.FunctionName.Value.ToLowerInvariant())
        End If
    End Sub

    Public Overrides Sub ExplicitVisit(node As LeftFunctionCall)
        MyBase.ExplicitVisit(node)
        Replace(node, "tsql.left(" & String.Join(", ", node.Parameters.Select(Function(p) Emit(p))) & ")")
    End Sub

    Public Overrides Sub ExplicitVisit(node As RightFunctionCall)
        MyBase.ExplicitVisit(node)
        Replace(node, "tsql.right(" & String.Join(", ", node.Parameters.Select(Function(p) Emit(p))) & ")")
    End Sub

    Public Overrides Sub ExplicitVisit(node As IIfCall)
        MyBase.ExplicitVisit(node)
        Replace(node, "CASE WHEN " & Emit(node.Predicate) & " THEN " & Emit(node.ThenExpression) & " ELSE " & Emit(node.ElseExpression) & " END")
    End Sub

    Public Overrides Sub ExplicitVisit(node As ParameterlessCall)
        Select Case node.ParameterlessCallType
            Case ParameterlessCallType.CurrentTimestamp : Replace(node, "tsql.getdate()")
            ' Every other parameterless call, such as CURRENT_USER or SESSION_USER, gives 'dbo'
            ' rather than the session's user as in SQL Server.
            Case Else : Replace(node, "'dbo'")
        End Select
    End Sub

    Function ConvertTo(dt As DataTypeReference, expr As String, style As String) As String
        Dim tn = TypeNameOf(dt)
        Dim pg = PgType(dt)
        Select Case tn
            Case "int", "integer", "smallint", "tinyint"
                Return "tsql.toint(" & expr & ")" & If(tn = "int" OrElse tn = "integer", "", "::" & pg)
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "sysname"
                Dim s = "tsql.conv_str(" & expr & ", " & If(style, "0") & ")"
                Return If(pg.StartsWith("varchar(") OrElse pg.StartsWith("char("), "CAST(" & s & " AS " & pg & ")", s)
            Case "datetime", "smalldatetime", "datetime2", "date"
                Dim s = "tsql.conv_dt(" & expr & ", " & If(style, "0") & ")"
                Return If(tn = "datetime" OrElse tn = "datetime2", s, "CAST(" & s & " AS " & pg & ")")
            Case Else
                Return "CAST(" & expr & " AS " & pg & ")"
        End Select
    End Function

    Public Overrides Sub ExplicitVisit(node As CastCall)
        MyBase.ExplicitVisit(node)
        Replace(node, ConvertTo(node.DataType, Emit(node.Parameter), Nothing))
    End Sub

    Public Overrides Sub ExplicitVisit(node As TryCastCall)
        MyBase.ExplicitVisit(node)
        ' TRY_CAST is rewritten exactly as CAST, with nothing added to yield NULL on a failed
        ' conversion as SQL Server's TRY_CAST does.
        Replace(node, ConvertTo(node.DataType, Emit(node.Parameter), Nothing))
    End Sub

    Public Overrides Sub ExplicitVisit(node As ConvertCall)
        MyBase.ExplicitVisit(node)
        Replace(node, ConvertTo(node.DataType, Emit(node.Parameter), If(node.Style Is Nothing, Nothing, Emit(node.Style))))
    End Sub

    Public Overrides Sub ExplicitVisit(node As TryConvertCall)
        MyBase.ExplicitVisit(node)
        ' TRY_CONVERT is rewritten exactly as CONVERT, with nothing added to yield NULL on a
        ' failed conversion as SQL Server's TRY_CONVERT does.
        Replace(node, ConvertTo(node.DataType, Emit(node.Parameter), If(node.Style Is Nothing, Nothing, Emit(node.Style))))
    End Sub

    Public Overrides Sub ExplicitVisit(node As GlobalVariableExpression)
        Select Case node.Name.ToUpperInvariant()
            Case "@@IDENTITY" : Replace(node, "tsql.lastval()")
            ' @@VERSION is a fixed text here rather than the description of the running server's
            ' build that SQL Server returns.
            Case "@@VERSION" : Replace(node, "'Microsoft SQL Server 2022 (stand-in over PostgreSQL)'")
            Case Else : Replace(node, VarOpen & node.Name.ToLowerInvariant() & VarClose)
        End Select
    End Sub

    ''' <summary>col = 'text' (or @v) and col LIKE 'x%' ignore case, as SQL Server's CI collation does.</summary>
    Public Overrides Sub ExplicitVisit(node As BooleanComparisonExpression)
        MyBase.ExplicitVisit(node)
        Dim t = node.ComparisonType
        ' Only =, <> and != get the case-insensitive call; <, >, <= and >= stay plain PostgreSQL
        ' comparisons, so they do not ignore case as they would under a case-insensitive SQL
        ' Server collation.
        If t <> BooleanComparisonType.Equals AndAlso t <> BooleanComparisonType.NotEqualToBrackets AndAlso t <> BooleanComparisonType.NotEqualToExclamation Then Return
        Dim col As ScalarExpression = Nothing, lit As ScalarExpression = Nothing
        If TypeOf node.FirstExpression Is ColumnReferenceExpression AndAlso (TypeOf node.SecondExpression Is StringLiteral OrElse TypeOf node.SecondExpression Is VariableReference) Then
            col = node.FirstExpression : lit = node.SecondExpression
        ElseIf TypeOf node.SecondExpression Is ColumnReferenceExpression AndAlso (TypeOf node.FirstExpression Is StringLiteral OrElse TypeOf node.FirstExpression Is VariableReference) Then
            col = node.SecondExpression : lit = node.FirstExpression
        Else
            Return
        End If
        Replace(node, If(t = BooleanComparisonType.Equals, "", "NOT ") & "tsql.ci_eq(" & Emit(col) & ", " & Emit(lit) & ")")
    End Sub

    Public Overrides Sub ExplicitVisit(node As LikePredicate)
        MyBase.ExplicitVisit(node)
        Replace(node, "CAST(" & Emit(node.FirstExpression) & " AS text)" & If(node.NotDefined, " NOT", "") & " ILIKE " & Emit(node.SecondExpression) &
                If(node.EscapeExpression IsNot Nothing, " ESCAPE " & Emit(node.EscapeExpression), ""))
    End Sub

    Public Overrides Sub ExplicitVisit(node As BinaryLiteral)
        Replace(node, "'\x" & node.Value.Substring(2) & "'::bytea")
    End Sub

    Public Overrides Sub ExplicitVisit(node As QuerySpecification)
        MyBase.ExplicitVisit(node)
        If node.TopRowFilter IsNot Nothing Then
            Dim top = node.TopRowFilter
            Replace(top, "")
            ' With TOP n PERCENT the TOP is removed and no LIMIT is added, so every row comes
            ' back, while SQL Server returns only that percentage of the rows.
            If Not top.Percent Then
                Dim n = Emit(top.Expression)
                Dim lastTok = node.LastTokenIndex
                Dim prev As String = Nothing
                _append.TryGetValue(lastTok, prev)
                _append(lastTok) = prev & " LIMIT " & n
            End If
        End If
    End Sub

    Public Overrides Sub ExplicitVisit(node As SelectStatement)
        MyBase.ExplicitVisit(node)
        If node.Into IsNot Nothing AndAlso node.Into.BaseIdentifier.Value.StartsWith("#") Then
            Replace(node.Into, "TEMP " & ObjectName(node.Into))
        End If
    End Sub

    Public Overrides Sub ExplicitVisit(node As InsertStatement)
        MyBase.ExplicitVisit(node)
        ' INSERT t (t.col, ...): SQL Server takes the table's name before a column; PostgreSQL only the column
        For Each c In node.InsertSpecification.Columns
            Dim ids = c.MultiPartIdentifier.Identifiers
            If ids.Count > 1 Then Replace(c, Emit(ids(ids.Count - 1)))
        Next
        ' INSERT ... VALUES ('0:00:00'): a time alone is 1900-01-01 at that time for a datetime column, as SQL Server
        ' converts it (a Date never set, written by VB as its time only), and stays text for a text column
        Dim valores = TryCast(node.InsertSpecification.InsertSource, ValuesInsertSource)
        If valores IsNot Nothing Then
            For Each fila In valores.RowValues
                For Each v In fila.ColumnValues
                    If TypeOf v Is StringLiteral AndAlso RegularExpressions.Regex.IsMatch(DirectCast(v, StringLiteral).Value, "^\s*\d{1,2}:\d{2}(:\d{2}(\.\d{1,3})?)?\s*$") Then Replace(v, "ROW(" & Emit(v) & ")::tsql.hora")
                    ' '' as SQL Server converts it: 0 for a number or bit, 1900-01-01 for a date, '' for text
                    If TypeOf v Is StringLiteral AndAlso DirectCast(v, StringLiteral).Value.Trim() = "" Then Replace(v, "ROW(" & Emit(v) & ")::tsql.blanco")
                Next
            Next
        End If
        ' INSERT t (...) VALUES: PostgreSQL needs INTO
        If _tokens(node.FirstTokenIndex).TokenType = TSqlTokenType.Insert Then
            Dim nx = node.FirstTokenIndex + 1
            While nx < _tokens.Count AndAlso (_tokens(nx).TokenType = TSqlTokenType.WhiteSpace)
                nx += 1
            End While
            If nx < _tokens.Count AndAlso _tokens(nx).TokenType <> TSqlTokenType.Into Then
                Dim prev As String = Nothing
                _append.TryGetValue(node.FirstTokenIndex, prev)
                _append(node.FirstTokenIndex) = prev & " INTO"
            End If
        End If
    End Sub

    Public Overrides Sub ExplicitVisit(node As DeleteSpecification)
        MyBase.ExplicitVisit(node)
        ' DELETE t WHERE ...: PostgreSQL needs FROM
        Dim nx = node.FirstTokenIndex + 1
        While nx < _tokens.Count AndAlso _tokens(nx).TokenType = TSqlTokenType.WhiteSpace
            nx += 1
        End While
        If nx < _tokens.Count AndAlso _tokens(nx).TokenType <> TSqlTokenType.From Then
            Dim prev As String = Nothing
            _append.TryGetValue(node.FirstTokenIndex, prev)
            _append(node.FirstTokenIndex) = prev & " FROM"
        End If
    End Sub

    ''' <summary>ScriptDom leaves the EXISTS keyword before the predicate's first token.</summary>
    Function StartIndex(f As TSqlFragment) As Integer
        Dim i = f.FirstTokenIndex
        If TypeOf f Is ExistsPredicate AndAlso _tokens(i).TokenType <> TSqlTokenType.Exists Then
            Dim k = i - 1
            While k >= 0 AndAlso (_tokens(k).TokenType = TSqlTokenType.WhiteSpace OrElse _tokens(k).TokenType = TSqlTokenType.SingleLineComment OrElse _tokens(k).TokenType = TSqlTokenType.MultilineComment)
                k -= 1
            End While
            If k >= 0 AndAlso _tokens(k).TokenType = TSqlTokenType.Exists Then i = k
        End If
        Return i
    End Function

    Function EmitPredicate(f As TSqlFragment) As String
        Return Emit(StartIndex(f), f.LastTokenIndex)
    End Function

    Public Overrides Sub ExplicitVisit(node As ExistsPredicate)
        MyBase.ExplicitVisit(node)
        _replace(StartIndex(node)) = (node.LastTokenIndex, "EXISTS " & Emit(node.Subquery))
    End Sub

    ''' <summary>Column spelling of a select list: alias, or the column's name, or Nothing (unnamed / star).</summary>
    Public Shared Function OutputNames(qe As QueryExpression) As List(Of String)
        While TypeOf qe Is BinaryQueryExpression
            qe = DirectCast(qe, BinaryQueryExpression).FirstQueryExpression
        End While
        While TypeOf qe Is QueryParenthesisExpression
            qe = DirectCast(qe, QueryParenthesisExpression).QueryExpression
        End While
        Dim qs = TryCast(qe, QuerySpecification)
        If qs Is Nothing Then Return Nothing
        Dim names As New List(Of String)()
        For Each el In qs.SelectElements
            If TypeOf el Is SelectStarExpression Then Return Nothing
            Dim sse = TryCast(el, SelectScalarExpression)
            If sse Is Nothing Then names.Add(Nothing) : Continue For
            If sse.ColumnName IsNot Nothing Then
                names.Add(If(sse.ColumnName.Identifier IsNot Nothing, sse.ColumnName.Identifier.Value, sse.ColumnName.Value))
            ElseIf TypeOf sse.Expression Is ColumnReferenceExpression AndAlso DirectCast(sse.Expression, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing Then
                Dim col = DirectCast(sse.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value
                Dim spelt As String = Nothing
                names.Add(If(Spelling.TryGetValue(col.ToLowerInvariant(), spelt), spelt, col))
            Else
                names.Add("")
            End If
        Next
        Return names
    End Function
End Class
