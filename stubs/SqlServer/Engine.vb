' Stand-in for Microsoft SQL Server: the T-SQL engine of one connection. It runs batches statement by statement:
' control flow, variables, procedures (stored as their CREATE PROCEDURE text and run here), transactions and SET
' options are done here; each query or DML statement is rewritten and run in PostgreSQL, and its results are written
' as TDS tokens. A SQL Server database is a PostgreSQL schema of the stand-in's database.
Imports System.Collections.Concurrent
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.SqlServer.TransactSql.ScriptDom
Imports Npgsql
Imports NpgsqlTypes

''' <summary>An error as SQL Server reports it. Abort: the rest of the batch does not run.</summary>
Class SqlFailure
    Inherits Exception
    Public Number As Integer, Severity As Byte, State As Byte = 1, Abort As Boolean, Line As Integer = 1
    Sub New(number As Integer, severity As Byte, message As String, Optional abort As Boolean = False)
        MyBase.New(message)
        Me.Number = number : Me.Severity = severity : Me.Abort = abort
    End Sub
End Class

Class Variable
    Public Name As String, TypeName As String, Length As Integer = -1, Scale As Integer = -1
    Public Value As Object
End Class

''' <summary>What a batch, a procedure call or sp_executesql runs in: its variables and its flow state.</summary>
Class Ctx
    Public ReadOnly Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Public InProc As Boolean, Depth As Integer, ProcName As String = ""
    Public ReturnCode As Integer, Returned As Boolean, BreakLoop As Boolean, ContinueLoop As Boolean
    Public TryDepth As Integer
    Public Caught As SqlFailure
    Public ReadOnly TempTables As New List(Of String)()   ' #tables and table variables that end with this procedure
    ReadOnly Property DoneTok As Byte
        Get
            Return If(InProc, Tok.DoneInProc, Tok.Done)
        End Get
    End Property
End Class

Class CursorState
    Public Query As SelectStatement, Ps As ParsedScript, Rows As List(Of Object()), Pos As Integer
End Class

Class ParsedScript
    Public Text As String, Script As TSqlScript, Tokens As IList(Of TSqlParserToken), Rw As Rewriter
End Class

Class ProcDef
    Public Name As String, Db As String, Definition As String
    Public Parsed As ParsedScript, Body As ProcedureStatementBody
End Class

''' <summary>One argument of a procedure call (EXEC text or RPC).</summary>
Class ProcArg
    Public Name As String, Value As Object, IsOutput As Boolean, CallerVar As String, Rpc As RpcParam, ValueType As String
End Class

Class Engine
    Public Shared PgConnString As String
    Shared ReadOnly ProcCache As New ConcurrentDictionary(Of String, ProcDef)()
    Shared ReadOnly DbSpelling As New ConcurrentDictionary(Of String, String)()

    Public ReadOnly Pg As NpgsqlConnection
    Public W As New TdsWriter()
    Public DbName As String = "master", Schema As String = "master", LoginDb As String = "master"
    Public NoCount, FmtOnly, Browse As Boolean
    Public TranCount As Integer
    Public RowCount As Long, LastError As Integer
    Public ErrorSink As Action(Of SqlFailure)
    Public Log As Action(Of String) = Sub(s)
                                      End Sub
    Private _savepointLevel As Integer

    Sub New()
        Pg = New NpgsqlConnection(PgConnString)
        Pg.Open()
    End Sub

    Sub Close()
        Try
            Pg.Dispose()
        Catch
        End Try
    End Sub

    ' ================================================================ databases
    Shared Sub LoadDatabases(c As NpgsqlConnection)
        Using cmd As New NpgsqlCommand("SELECT lname, name FROM tsql.databases", c), rd = cmd.ExecuteReader()
            While rd.Read()
                DbSpelling(rd.GetString(0)) = rd.GetString(1)
            End While
        End Using
        Using cmd As New NpgsqlCommand("SELECT lname, name FROM tsql.names", c), rd = cmd.ExecuteReader()
            While rd.Read()
                Idents.Spelling.TryAdd(rd.GetString(0), rd.GetString(1))
            End While
        End Using
    End Sub

    ''' <summary>Databases loaded while the stand-in runs (up.sh) are picked up at their first use.</summary>
    Shared Function DatabaseExists(name As String) As Boolean
        If DbSpelling.ContainsKey(name.ToLowerInvariant()) Then Return True
        Try
            Using c As New NpgsqlConnection(PgConnString)
                c.Open()
                LoadDatabases(c)
            End Using
        Catch
        End Try
        Return DbSpelling.ContainsKey(name.ToLowerInvariant())
    End Function

    Sub Exec(sql As String)
        Using cmd As New NpgsqlCommand(sql, Pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using cmd As New NpgsqlCommand(sql, Pg)
            For Each v In values
                cmd.Parameters.Add(New NpgsqlParameter() With {.Value = If(v, DBNull.Value)})
            Next
            Dim r = cmd.ExecuteScalar()
            Return If(r Is DBNull.Value, Nothing, r)
        End Using
    End Function

    Sub CreateDatabase(name As String)
        Dim l = name.ToLowerInvariant()
        If DatabaseExists(l) Then Throw New SqlFailure(1801, 16, $"Database '{name}' already exists. Choose a different database name.")
        Exec($"SELECT tsql.make_catalog({Lit(l)})")
        Scalar("INSERT INTO tsql.databases (lname, name) VALUES ($1, $2) ON CONFLICT (lname) DO UPDATE SET name = EXCLUDED.name", l, name)
        DbSpelling(l) = name
    End Sub

    Sub DropDatabase(name As String)
        Dim l = name.ToLowerInvariant()
        If Not DatabaseExists(l) Then Throw New SqlFailure(3701, 11, $"Cannot drop the database '{name}', because it does not exist or you do not have permission.")
        ' Nothing checks whether this or another session is using the database, so it is dropped
        ' even while it is the current one; SQL Server refuses with error 3702.
        Exec($"DROP SCHEMA IF EXISTS {Idents.Q(l)} CASCADE")
        Scalar("DELETE FROM tsql.procs WHERE db = $1", l)
        Scalar("DELETE FROM tsql.extprops WHERE db = $1", l)
        Scalar("DELETE FROM tsql.databases WHERE lname = $1", l)
        Dim dummy As String = Nothing
        DbSpelling.TryRemove(l, dummy)
        For Each k In ProcCache.Keys.Where(Function(x) x.StartsWith(l & "."))
            Dim d As ProcDef = Nothing
            ProcCache.TryRemove(k, d)
        Next
    End Sub

    Sub UseDatabase(name As String)
        Dim l = name.ToLowerInvariant()
        If Not DatabaseExists(l) Then Throw New SqlFailure(911, 16, $"Database '{name}' does not exist. Make sure that the name is entered correctly.", True)
        Dim old = DbName
        SetSchema(l)
        DbName = DbSpelling(l)
        If old <> DbName Then
            W.EnvChange(1, DbName, old)
            W.Message(False, 5701, 2, 0, $"Changed database context to '{DbName}'.", "STANDIN", "", 1)
        End If
    End Sub

    Private Sub SetSchema(l As String)
        Exec($"SET search_path = {Idents.Q(l)}, tsql")
        Schema = l
    End Sub

    Sub LoginTo(db As String)
        Dim l = db.ToLowerInvariant()
        SetSchema(l)
        DbName = DbSpelling(l) : LoginDb = DbName
    End Sub

    ''' <summary>sp_reset_connection: what a pooled connection gets back to.</summary>
    Sub ResetSession()
        If TranCount > 0 Then
            Try
                Exec("ROLLBACK")
            Catch
            End Try
            TranCount = 0
        End If
        NoCount = False : FmtOnly = False : Browse = False
        Exec("DISCARD TEMP")
        If Schema <> LoginDb.ToLowerInvariant() Then
            SetSchema(LoginDb.ToLowerInvariant())
            DbName = LoginDb
        End If
    End Sub

    Shared Function Lit(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Sub SaveNames()
        Dim l As String = Nothing
        While Idents.Pending.TryDequeue(l)
            Scalar("INSERT INTO tsql.names (lname, name) VALUES ($1, $2) ON CONFLICT DO NOTHING", l, Idents.Spelling(l))
        End While
    End Sub

    ' ================================================================ parsing
    Shared Function Parse(text As String) As ParsedScript
        Dim parser As New TSql160Parser(True)
        Dim errors As IList(Of ParseError) = Nothing
        Dim frag = parser.Parse(New StringReader(text), errors)
        If errors.Count > 0 Then
            Dim e = errors(0)
            Dim near = NearToken(text, e.Offset)
            ' Every parse error is reported as error 102 with severity 15 here, whatever its kind,
            ' while SQL Server gives different numbers to different syntax errors.
            Throw New SqlFailure(102, 15, If(near <> "", $"Incorrect syntax near '{near}'.", e.Message), True) With {.Line = e.Line}
        End If
        Dim ps As New ParsedScript With {.Text = text, .Script = DirectCast(frag, TSqlScript), .Tokens = frag.ScriptTokenStream}
        ps.Rw = New Rewriter(ps.Tokens)
        frag.Accept(ps.Rw)
        Return ps
    End Function

    Private Shared Function NearToken(text As String, offset As Integer) As String
        If offset < 0 OrElse offset >= text.Length Then Return ""
        Dim m = Regex.Match(text.Substring(offset), "^\s*(\w+|'[^']*'|.)")
        Return If(m.Success, m.Groups(1).Value, "")
    End Function

    ' ================================================================ batches
    ''' <summary>Runs a batch text; errors are written as ERROR tokens (and given to ErrorSink).</summary>
    Sub ExecBatch(text As String, ctx As Ctx)
        Try
            Dim ps = Parse(text)
            ' Each GO-separated batch of the text runs in turn here; SQL Server itself rejects GO
            ' as a syntax error, because only client tools split scripts on it.
            For Each b In ps.Script.Batches
                ExecList(b.Statements, ps, ctx)
            Next
        Catch f As SqlFailure
            Report(f, ctx)
        Finally
            If ctx.TempTables.Count > 0 Then DropTemps(ctx)
            SaveNames()
        End Try
    End Sub

    Sub Report(f As SqlFailure, ctx As Ctx)
        LastError = f.Number
        W.Message(True, f.Number, f.State, f.Severity, f.Message, "STANDIN", If(ctx.ProcName, ""), f.Line)
        W.Done(ctx.DoneTok, DoneStatus.Err Or DoneStatus.More Or TranBit(), 0, 0)
        If ErrorSink IsNot Nothing Then ErrorSink(f)
        Log($"  error {f.Number}: {f.Message}")
    End Sub

    Function TranBit() As Integer
        Return If(TranCount > 0, DoneStatus.InXact, 0)
    End Function

    Sub DoneOk(ctx As Ctx, curCmd As Integer, rows As Long, counted As Boolean)
        W.Done(ctx.DoneTok, DoneStatus.More Or TranBit() Or If(counted AndAlso Not NoCount, DoneStatus.Count, 0), curCmd, rows)
    End Sub

    Sub ExecList(stmts As IList(Of TSqlStatement), ps As ParsedScript, ctx As Ctx)
        For Each st In stmts
            If ctx.Returned OrElse ctx.BreakLoop OrElse ctx.ContinueLoop Then Exit For
            ExecStmt(st, ps, ctx)
        Next
    End Sub

    Sub ExecStmt(st As TSqlStatement, ps As ParsedScript, ctx As Ctx)
        Errors.Local = ps.Rw.Local
        Try
            ExecCore(st, ps, ctx)
        Catch f As SqlFailure When ctx.TryDepth = 0 AndAlso Not f.Abort
            If f.Line <= 1 Then f.Line = st.StartLine
            Report(f, ctx)
        Catch ex As NpgsqlException When Not TypeOf ex Is PostgresException
            Throw New SqlFailure(50000, 20, "Stand-in: lost the PostgreSQL connection: " & ex.Message, True)
        Catch ex As Exception When Not TypeOf ex Is SqlFailure AndAlso Not TypeOf ex Is PostgresException
            Log("  internal error: " & ex.ToString())
            Throw New SqlFailure(50000, 16, "Stand-in: " & ex.Message, True)
        End Try
    End Sub

    Private Sub ExecCore(st As TSqlStatement, ps As ParsedScript, ctx As Ctx)
        Dim rw = ps.Rw
        Select Case True
            Case TypeOf st Is BeginEndBlockStatement
                ExecList(DirectCast(st, BeginEndBlockStatement).StatementList.Statements, ps, ctx)
            Case TypeOf st Is DeclareVariableStatement
                For Each d In DirectCast(st, DeclareVariableStatement).Declarations
                    Dim v = NewVar(d.VariableName.Value, d.DataType)
                    ' The variable is replaced and set to NULL each time this statement runs, so a
                    ' DECLARE without a value inside a WHILE resets it on every turn, and
                    ' declaring the same name twice raises no error. SQL Server declares once per
                    ' batch, keeps the value across turns and rejects a second declaration with
                    ' error 134.
                    ctx.Vars(v.Name) = v
                    If d.Value IsNot Nothing Then v.Value = ToVarType(Eval(d.Value, ps, ctx), v)
                Next
            Case TypeOf st Is SetVariableStatement
                Dim s = DirectCast(st, SetVariableStatement)
                Dim v = GetVar(s.Variable.Name, ctx)
                Dim val = Eval(s.Expression, ps, ctx)
                Select Case s.AssignmentKind
                    Case AssignmentKind.AddEquals
                        If TypeOf v.Value Is String OrElse TypeOf val Is String Then val = If(v.Value Is Nothing OrElse val Is Nothing, Nothing, CStr(v.Value) & CStr(val)) Else val = If(v.Value Is Nothing OrElse val Is Nothing, Nothing, CDec(v.Value) + CDec(val))
                    Case AssignmentKind.SubtractEquals : val = If(v.Value Is Nothing OrElse val Is Nothing, Nothing, CDec(v.Value) - CDec(val))
                End Select
                v.Value = ToVarType(val, v)
            Case TypeOf st Is IfStatement
                Dim s = DirectCast(st, IfStatement)
                If EvalPredicate(s.Predicate, ps, ctx) Then
                    ExecStmt(s.ThenStatement, ps, ctx)
                ElseIf s.ElseStatement IsNot Nothing Then
                    ExecStmt(s.ElseStatement, ps, ctx)
                End If
            Case TypeOf st Is WhileStatement
                Dim s = DirectCast(st, WhileStatement)
                Dim guard = 0
                While EvalPredicate(s.Predicate, ps, ctx)
                    guard += 1
                    ' SQL Server puts no cap on WHILE turns; this limit exists only here.
                    If guard > 10000000 Then Throw New SqlFailure(50000, 16, "Stand-in: WHILE loop stopped after 10,000,000 turns.", True)
                    ExecStmt(s.Statement, ps, ctx)
                    If ctx.BreakLoop Then ctx.BreakLoop = False : Exit While
                    ctx.ContinueLoop = False
                    If ctx.Returned Then Exit While
                End While
            Case TypeOf st Is BreakStatement : ctx.BreakLoop = True
            Case TypeOf st Is ContinueStatement : ctx.ContinueLoop = True
            Case TypeOf st Is ReturnStatement
                Dim s = DirectCast(st, ReturnStatement)
                ctx.ReturnCode = If(s.Expression Is Nothing, 0, CInt(If(ToNumber(Eval(s.Expression, ps, ctx)), 0)))
                ctx.Returned = True
            Case TypeOf st Is PrintStatement
                Dim val = Eval(DirectCast(st, PrintStatement).Expression, ps, ctx)
                W.Message(False, 0, 1, 0, ValueText(val), "STANDIN", ctx.ProcName, st.StartLine)
            Case TypeOf st Is RaiseErrorStatement
                Dim s = DirectCast(st, RaiseErrorStatement)
                Dim msg = ValueText(Eval(s.FirstParameter, ps, ctx))
                Dim sev = CInt(If(ToNumber(Eval(s.SecondParameter, ps, ctx)), 16))
                For Each p In s.OptionalParameters
                    Dim pv = ValueText(Eval(p, ps, ctx))
                    ' Each extra argument replaces the next format specifier with its plain text,
                    ' so width, precision and flags are dropped: %5d with 7 gives "7", where SQL
                    ' Server gives four spaces and 7. The state argument is never read, so State
                    ' stays 1.
                    Dim m = Regex.Match(msg, "%[-+ 0#]*\d*(\.\d+)?[sdiuxXo]")
                    If m.Success Then msg = msg.Substring(0, m.Index) & pv & msg.Substring(m.Index + m.Length)
                Next
                Dim num = 50000
                ' A numeric first argument becomes the error number and also, as digits, the
                ' message text; SQL Server instead looks the number up among its stored messages.
                If TypeOf s.FirstParameter Is IntegerLiteral Then num = CInt(DirectCast(s.FirstParameter, IntegerLiteral).Value)
                ' Severity above 18 is lowered to 18 and never ends the connection, while SQL
                ' Server needs WITH LOG for 19 to 25 and closes the connection from 20 up.
                If sev > 10 Then Throw New SqlFailure(num, CByte(Math.Min(sev, 18)), msg)
                W.Message(False, num, 1, CByte(sev), msg, "STANDIN", ctx.ProcName, st.StartLine)
            Case TypeOf st Is ThrowStatement
                Dim s = DirectCast(st, ThrowStatement)
                If s.ErrorNumber Is Nothing Then
                    If ctx.Caught IsNot Nothing Then Throw New SqlFailure(ctx.Caught.Number, ctx.Caught.Severity, ctx.Caught.Message)
                    Throw New SqlFailure(10704, 15, "To rethrow an error, a THROW statement must be used inside a CATCH block.")
                End If
                ' The state argument of THROW is ignored here, so State stays 1, while SQL Server
                ' sends the given state.
                Throw New SqlFailure(CInt(ToNumber(Eval(s.ErrorNumber, ps, ctx))), 16, ValueText(Eval(s.Message, ps, ctx)))
            Case TypeOf st Is TryCatchStatement
                Dim s = DirectCast(st, TryCatchStatement)
                ctx.TryDepth += 1
                Dim caught As SqlFailure = Nothing
                Try
                    ExecList(s.TryStatements.Statements, ps, ctx)
                Catch f As SqlFailure
                    caught = f
                Finally
                    ctx.TryDepth -= 1
                End Try
                If caught IsNot Nothing Then
                    Dim saved = ctx.Caught
                    ctx.Caught = caught
                    LastError = caught.Number
                    ExecList(s.CatchStatements.Statements, ps, ctx)
                    ctx.Caught = saved
                End If
            Case TypeOf st Is ExecuteStatement
                ExecExecute(DirectCast(st, ExecuteStatement).ExecuteSpecification, ps, ctx)
            Case TypeOf st Is ProcedureStatementBody AndAlso (TypeOf st Is CreateProcedureStatement OrElse TypeOf st Is AlterProcedureStatement OrElse TypeOf st Is CreateOrAlterProcedureStatement)
                StoreProc(DirectCast(st, ProcedureStatementBody), ps, TypeOf st Is CreateProcedureStatement)
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is CreateFunctionStatement AndAlso TypeOf DirectCast(st, CreateFunctionStatement).ReturnType Is ScalarFunctionReturnType
                CreateScalarFunction(DirectCast(st, CreateFunctionStatement), rw, ctx)
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is DropProcedureStatement
                Dim s = DirectCast(st, DropProcedureStatement)
                For Each o In s.Objects
                    DropProc(o, s.IsIfExists)
                Next
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is CreateDatabaseStatement
                CreateDatabase(DirectCast(st, CreateDatabaseStatement).DatabaseName.Value)
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is DropDatabaseStatement
                For Each d In DirectCast(st, DropDatabaseStatement).Databases
                    DropDatabase(d.Value)
                Next
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is UseStatement
                UseDatabase(DirectCast(st, UseStatement).DatabaseName.Value)
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is CreateTableStatement
                Dim ct = DirectCast(st, CreateTableStatement)
                RunSql(Ddl.CreateTable(ct, rw), ctx, StmtMode.NonQuery, Nothing, 0)
                If ctx.Depth > 0 AndAlso ct.SchemaObjectName.BaseIdentifier.Value.StartsWith("#") Then ctx.TempTables.Add(Rewriter.ObjectName(ct.SchemaObjectName))
            Case TypeOf st Is AlterTableAddTableElementStatement
                For Each sql In Ddl.AlterAdd(DirectCast(st, AlterTableAddTableElementStatement), rw)
                    RunSql(sql, ctx, StmtMode.Silent, Nothing, 0)
                Next
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is AlterTableDropTableElementStatement
                For Each sql In Ddl.AlterDrop(DirectCast(st, AlterTableDropTableElementStatement))
                    RunSql(sql, ctx, StmtMode.Silent, Nothing, 0)
                Next
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is AlterTableAlterColumnStatement
                For Each sql In Ddl.AlterColumn(DirectCast(st, AlterTableAlterColumnStatement), rw)
                    RunSql(sql, ctx, StmtMode.Silent, Nothing, 0)
                Next
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is AlterTableConstraintModificationStatement, TypeOf st Is AlterTableSetStatement, TypeOf st Is DropIndexStatement,
                 TypeOf st Is AlterIndexStatement, TypeOf st Is DropStatisticsStatement, TypeOf st Is CreateStatisticsStatement,
                 TypeOf st Is UpdateStatisticsStatement, TypeOf st Is GrantStatement, TypeOf st Is RevokeStatement, TypeOf st Is DenyStatement,
                 TypeOf st Is CheckpointStatement, TypeOf st Is AlterDatabaseStatement
                ' GRANT, DENY, REVOKE, statistics, ALTER DATABASE and constraint changes have no
                ' effect here. DROP INDEX on an index that does not exist also succeeds, where SQL
                ' Server reports error 3701.
                DoneOk(ctx, 0, 0, False)   ' nothing to do on PostgreSQL
            Case TypeOf st Is CreateIndexStatement
                RunSql(Ddl.CreateIndex(DirectCast(st, CreateIndexStatement)), ctx, StmtMode.NonQuery, Nothing, 0)
            Case TypeOf st Is CreateViewStatement OrElse TypeOf st Is AlterViewStatement OrElse TypeOf st Is CreateOrAlterViewStatement
                Dim v = DirectCast(st, ViewStatementBody)
                Idents.Learn(v.SchemaObjectName.BaseIdentifier.Value)
                Dim cols = Rewriter.OutputNames(v.SelectStatement.QueryExpression)
                If cols IsNot Nothing Then cols.ForEach(Sub(c) Idents.Learn(c))
                Dim colList = If(v.Columns.Count > 0, " (" & String.Join(", ", v.Columns.Select(Function(c) Idents.Q(c.Value))) & ")", "")
                v.Columns.ToList().ForEach(Sub(c) Idents.Learn(c.Value))
                If TypeOf st Is CreateViewStatement Then
                    RunSql($"CREATE VIEW {Rewriter.ObjectName(v.SchemaObjectName)}{colList} AS {rw.Emit(v.SelectStatement)}", ctx, StmtMode.NonQuery, Nothing, 0)
                Else
                    RunSql($"DROP VIEW IF EXISTS {Rewriter.ObjectName(v.SchemaObjectName)}", ctx, StmtMode.Silent, Nothing, 0)
                    RunSql($"CREATE VIEW {Rewriter.ObjectName(v.SchemaObjectName)}{colList} AS {rw.Emit(v.SelectStatement)}", ctx, StmtMode.NonQuery, Nothing, 0)
                End If
            Case TypeOf st Is DropTableStatement
                Dim s = DirectCast(st, DropTableStatement)
                For Each o In s.Objects
                    Dim sql = "DROP TABLE " & If(s.IsIfExists, "IF EXISTS ", "") & Rewriter.ObjectName(o)
                    Try
                        RunSql(sql, ctx, StmtMode.Silent, Nothing, 0)
                    Catch f As SqlFailure When f.Number = 208
                        Throw New SqlFailure(3701, 11, $"Cannot drop the table '{o.BaseIdentifier.Value}', because it does not exist or you do not have permission.")
                    End Try
                Next
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is SelectStatement
                ExecSelect(DirectCast(st, SelectStatement), ps, ctx)
            Case TypeOf st Is InsertStatement
                Dim ins = DirectCast(st, InsertStatement)
                If TypeOf ins.InsertSpecification.InsertSource Is ExecuteInsertSource Then
                    ExecInsertExec(ins, ps, ctx)
                Else
                    RunSql(rw.Emit(st), ctx, StmtMode.NonQuery, Nothing, &HC3)
                End If
            Case TypeOf st Is UpdateStatement
                RunSql(Dml.Update(DirectCast(st, UpdateStatement), rw), ctx, StmtMode.NonQuery, Nothing, &HC5)
            Case TypeOf st Is DeleteStatement
                RunSql(rw.Emit(st), ctx, StmtMode.NonQuery, Nothing, &HC4)
            Case TypeOf st Is BeginTransactionStatement
                BeginTran()
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is CommitTransactionStatement
                CommitTran()
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is RollbackTransactionStatement
                Dim s = DirectCast(st, RollbackTransactionStatement)
                If s.Name IsNot Nothing AndAlso TranCount > 0 AndAlso SavepointNames.Contains(s.Name.Value.ToLowerInvariant()) Then
                    Exec("ROLLBACK TO SAVEPOINT " & Idents.Q("u_" & s.Name.Value))
                Else
                    RollbackTran()
                End If
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is SaveTransactionStatement
                Dim s = DirectCast(st, SaveTransactionStatement)
                ' SAVE TRANSACTION outside a transaction is silently ignored here, while SQL
                ' Server raises error 628.
                If TranCount > 0 Then Exec("SAVEPOINT " & Idents.Q("u_" & s.Name.Value)) : SavepointNames.Add(s.Name.Value.ToLowerInvariant())
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is TruncateTableStatement
                RunSql("TRUNCATE TABLE " & Rewriter.ObjectName(DirectCast(st, TruncateTableStatement).TableName), ctx, StmtMode.NonQuery, Nothing, 0)
            Case TypeOf st Is PredicateSetStatement
                Dim s = DirectCast(st, PredicateSetStatement)
                If s.Options.HasFlag(SetOptions.NoCount) Then NoCount = s.IsOn
                If s.Options.HasFlag(SetOptions.FmtOnly) Then FmtOnly = s.IsOn
                SetByText(st, ps)
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is SetIdentityInsertStatement
                Dim s = DirectCast(st, SetIdentityInsertStatement)
                If Not s.IsOn Then ResyncIdentity(s.Table)
                DoneOk(ctx, 0, 0, False)
            ' Other SET statements are read only for FMTONLY and NO_BROWSETABLE, so XACT_ABORT,
            ' ANSI_NULLS, DATEFIRST, LANGUAGE and the isolation level change nothing here, while
            ' SQL Server applies each of them.
            Case st.GetType().Name.StartsWith("Set") OrElse TypeOf st Is SetTransactionIsolationLevelStatement
                SetByText(st, ps)
                DoneOk(ctx, 0, 0, False)
            Case TypeOf st Is DeclareCursorStatement, TypeOf st Is OpenCursorStatement, TypeOf st Is FetchCursorStatement,
                 TypeOf st Is CloseCursorStatement, TypeOf st Is DeallocateCursorStatement
                ExecCursor(st, ps, ctx)
            Case TypeOf st Is DeclareTableVariableStatement
                Dim b = DirectCast(st, DeclareTableVariableStatement).Body
                Dim tn = Idents.Q(b.VariableName.Value)
                RunSql("DROP TABLE IF EXISTS " & tn, ctx, StmtMode.Silent, Nothing, 0)
                RunSql(Ddl.CreateTableFrom(tn, b.Definition, rw, True), ctx, StmtMode.Silent, Nothing, 0)
                ctx.TempTables.Add(tn)
            Case TypeOf st Is GoToStatement, TypeOf st Is LabelStatement, TypeOf st Is WaitForStatement
                ' These statements abort the batch here, while SQL Server runs GOTO, labels and
                ' WAITFOR.
                Throw New SqlFailure(50000, 16, $"Stand-in: {st.GetType().Name.Replace("Statement", "")} is not supported.", True)
            Case Else
                RunSql(rw.Emit(st), ctx, StmtMode.NonQuery, Nothing, 0)
        End Select
    End Sub

    Private ReadOnly SavepointNames As New HashSet(Of String)()
    Private ReadOnly Cursors As New Dictionary(Of String, CursorState)(StringComparer.OrdinalIgnoreCase)
    Public FetchStatus As Integer = -1

    Private Function CursorOf(id As CursorId) As CursorState
        Dim c As CursorState = Nothing
        If Cursors.TryGetValue(id.Name.Value, c) Then Return c
        Throw New SqlFailure(16916, 16, $"A cursor with the name '{id.Name.Value}' does not exist.")
    End Function

    Private Sub ExecCursor(st As TSqlStatement, ps As ParsedScript, ctx As Ctx)
        Select Case True
            Case TypeOf st Is DeclareCursorStatement
                Dim d = DirectCast(st, DeclareCursorStatement)
                ' Declaring a name that is already declared silently replaces that cursor; SQL
                ' Server reports that a cursor with the name already exists.
                Cursors(d.Name.Value) = New CursorState With {.Query = d.CursorDefinition.Select, .Ps = ps}
            Case TypeOf st Is OpenCursorStatement
                Dim c = CursorOf(DirectCast(st, OpenCursorStatement).Cursor)
                ' All rows are read once at OPEN and kept, so later table changes are not seen
                ' while fetching. Opening an open cursor reruns the query, where SQL Server
                ' reports that the cursor is already open.
                c.Rows = RunSql(c.Ps.Rw.Emit(c.Query), ctx, StmtMode.Value, Nothing, 0)
                c.Pos = 0
            Case TypeOf st Is FetchCursorStatement
                Dim f = DirectCast(st, FetchCursorStatement)
                Dim c = CursorOf(f.Cursor)
                If c.Rows Is Nothing Then Throw New SqlFailure(16917, 16, "Cursor is not open.")
                ' Only FIRST moves back; NEXT, PRIOR, LAST, ABSOLUTE and RELATIVE all take the
                ' next row here, while SQL Server moves as each asks on a SCROLL cursor.
                If f.FetchType IsNot Nothing AndAlso f.FetchType.Orientation = FetchOrientation.First Then c.Pos = 0
                If c.Pos < c.Rows.Count Then
                    Dim row = c.Rows(c.Pos)
                    c.Pos += 1
                    For k = 0 To Math.Min(f.IntoVariables.Count, row.Length) - 1
                        Dim v = GetVar(f.IntoVariables(k).Name, ctx)
                        v.Value = ToVarType(row(k), v)
                    Next
                    FetchStatus = 0
                Else
                    FetchStatus = -1
                End If
            Case TypeOf st Is CloseCursorStatement
                CursorOf(DirectCast(st, CloseCursorStatement).Cursor).Rows = Nothing
            Case TypeOf st Is DeallocateCursorStatement
                ' Deallocating a name that was never declared does nothing here, while SQL Server
                ' reports that the cursor does not exist.
                Cursors.Remove(DirectCast(st, DeallocateCursorStatement).Cursor.Name.Value)
        End Select
    End Sub

    Private Sub DropTemps(ctx As Ctx)
        For Each t In ctx.TempTables
            Try
                RunSql("DROP TABLE IF EXISTS " & t, ctx, StmtMode.Silent, Nothing, 0)
            Catch
            End Try
        Next
        ctx.TempTables.Clear()
    End Sub

    Private Sub SetByText(st As TSqlStatement, ps As ParsedScript)
        Dim t = ps.Text.Substring(st.StartOffset, st.FragmentLength).ToUpperInvariant()
        Dim isOn = Regex.IsMatch(t, "\bON\b")
        If t.Contains("FMTONLY") Then FmtOnly = isOn
        If t.Contains("NO_BROWSETABLE") Then Browse = isOn
    End Sub

    Private Sub ResyncIdentity(t As SchemaObjectName)
        Dim tn = Rewriter.ObjectName(t)
        Dim col = Scalar("SELECT a.attname FROM pg_attribute a WHERE a.attrelid = $1::regclass AND a.attidentity <> '' LIMIT 1", tn)
        If col Is Nothing Then Return
        Exec($"SELECT setval(pg_get_serial_sequence({Lit(tn)}, {Lit(CStr(col))}), greatest(coalesce((SELECT max({Idents.Q(CStr(col))}) FROM {tn}), 0), 1), (SELECT count(*) > 0 FROM {tn}))")
    End Sub

    ' ================================================================ transactions
    Sub BeginTran()
        If TranCount = 0 Then Exec("BEGIN") : SavepointNames.Clear()
        TranCount += 1
    End Sub

    Sub CommitTran()
        If TranCount = 0 Then Throw New SqlFailure(3902, 16, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount -= 1
        If TranCount = 0 Then Exec("COMMIT")
    End Sub

    Sub RollbackTran()
        If TranCount = 0 Then Throw New SqlFailure(3903, 16, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount = 0
        Exec("ROLLBACK")
    End Sub

    ' ================================================================ SELECT
    Private Sub ExecSelect(sel As SelectStatement, ps As ParsedScript, ctx As Ctx)
        Dim rw = ps.Rw
        Dim qs = TryCast(sel.QueryExpression, QuerySpecification)
        If qs IsNot Nothing AndAlso qs.SelectElements.Any(Function(e) TypeOf e Is SelectSetVariable) Then
            Dim targets = qs.SelectElements.OfType(Of SelectSetVariable)().Select(Function(e) GetVar(e.Variable.Name, ctx)).ToList()
            If qs.FromClause Is Nothing AndAlso qs.WhereClause Is Nothing AndAlso qs.SelectElements.OfType(Of SelectSetVariable)().All(Function(e) IsLocal(e.Expression)) Then
                Dim k = 0
                For Each e In qs.SelectElements.OfType(Of SelectSetVariable)()
                    targets(k).Value = ToVarType(Eval(e.Expression, ps, ctx), targets(k)) : k += 1
                Next
                RowCount = 1
                Return
            End If
            Dim rows = RunSql(rw.Emit(sel), ctx, StmtMode.Assign, Nothing, &HC1)
            If rows.Count > 0 Then
                Dim last = rows(rows.Count - 1)
                For k = 0 To Math.Min(targets.Count, last.Length) - 1
                    targets(k).Value = ToVarType(last(k), targets(k))
                Next
            End If
            Return
        End If
        If sel.Into IsNot Nothing Then
            Idents.Learn(sel.Into.BaseIdentifier.Value)
            Dim cols = Rewriter.OutputNames(sel.QueryExpression)
            If cols IsNot Nothing Then cols.ForEach(Sub(c) Idents.Learn(c))
            RunSql(rw.Emit(sel), ctx, StmtMode.NonQuery, Nothing, &HC1)
            If ctx.Depth > 0 AndAlso sel.Into.BaseIdentifier.Value.StartsWith("#") Then ctx.TempTables.Add(Rewriter.ObjectName(sel.Into))
            Return
        End If
        RunSql(rw.Emit(sel), ctx, StmtMode.Results, Rewriter.OutputNames(sel.QueryExpression), &HC1)
    End Sub

    ' ================================================================ expressions
    Private Shared Function IsLocal(e As ScalarExpression) As Boolean
        Return TypeOf e Is Literal OrElse TypeOf e Is VariableReference OrElse
            (TypeOf e Is UnaryExpression AndAlso TypeOf DirectCast(e, UnaryExpression).Expression Is Literal)
    End Function

    Function Eval(e As ScalarExpression, ps As ParsedScript, ctx As Ctx) As Object
        Select Case True
            Case e Is Nothing : Return Nothing
            Case TypeOf e Is NullLiteral : Return Nothing
            Case TypeOf e Is IntegerLiteral
                Dim l = Long.Parse(DirectCast(e, IntegerLiteral).Value, CultureInfo.InvariantCulture)
                Return If(l >= Integer.MinValue AndAlso l <= Integer.MaxValue, CObj(CInt(l)), CObj(l))
            Case TypeOf e Is NumericLiteral : Return Decimal.Parse(DirectCast(e, NumericLiteral).Value, CultureInfo.InvariantCulture)
            Case TypeOf e Is StringLiteral : Return DirectCast(e, StringLiteral).Value
            Case TypeOf e Is VariableReference : Return GetVar(DirectCast(e, VariableReference).Name, ctx).Value
            Case TypeOf e Is UnaryExpression AndAlso TypeOf DirectCast(e, UnaryExpression).Expression Is Literal AndAlso DirectCast(e, UnaryExpression).UnaryExpressionType = UnaryExpressionType.Negative
                Dim v = Eval(DirectCast(e, UnaryExpression).Expression, ps, ctx)
                If TypeOf v Is Integer Then Return -CInt(v)
                If TypeOf v Is Long Then Return -CLng(v)
                If TypeOf v Is Decimal Then Return -CDec(v)
        End Select
        Dim rows = RunSql("SELECT " & ps.Rw.Emit(e), ctx, StmtMode.Value, Nothing, 0)
        If rows.Count = 0 Then Return Nothing
        Return rows(0)(0)
    End Function

    Function EvalPredicate(p As BooleanExpression, ps As ParsedScript, ctx As Ctx) As Boolean
        Dim rows = RunSql("SELECT CASE WHEN " & ps.Rw.EmitPredicate(p) & " THEN 1 ELSE 0 END", ctx, StmtMode.Value, Nothing, 0)
        Return rows.Count > 0 AndAlso CInt(rows(0)(0)) = 1
    End Function

    Function GetVar(name As String, ctx As Ctx) As Variable
        Dim v As Variable = Nothing
        If ctx.Vars.TryGetValue(name, v) Then Return v
        ' An undeclared variable is found only when the statement naming it runs, after the
        ' earlier statements of the batch have run. SQL Server rejects the whole batch with error
        ' 137 at compile time, before any of it runs.
        Throw New SqlFailure(137, 15, $"Must declare the scalar variable ""{name}"".", True)
    End Function

    Shared Function NewVar(name As String, dt As DataTypeReference) As Variable
        Dim v As New Variable With {.Name = name, .TypeName = Rewriter.TypeNameOf(dt)}
        Dim typeParams As IList(Of Literal) = Nothing
        If TypeOf dt Is ParameterizedDataTypeReference Then typeParams = DirectCast(dt, ParameterizedDataTypeReference).Parameters
        If typeParams IsNot Nothing AndAlso typeParams.Count > 0 Then
            If TypeOf typeParams(0) Is MaxLiteral Then v.Length = -1 Else v.Length = CInt(Val(typeParams(0).Value))
            If typeParams.Count > 1 Then v.Scale = CInt(Val(typeParams(1).Value))
        ElseIf {"varchar", "nvarchar", "char", "nchar"}.Contains(v.TypeName) Then
            v.Length = 1
        End If
        Return v
    End Function

    Shared Function NewVar(name As String, typeText As String) As Variable
        Dim m = Regex.Match(typeText.Trim(), "^\[?(\w+)\]?\s*(\(\s*(\w+)\s*(,\s*(\d+)\s*)?\))?", RegexOptions.IgnoreCase)
        Dim v As New Variable With {.Name = name, .TypeName = m.Groups(1).Value.ToLowerInvariant()}
        If m.Groups(3).Success Then v.Length = If(m.Groups(3).Value.Equals("max", StringComparison.OrdinalIgnoreCase), -1, CInt(Val(m.Groups(3).Value)))
        If m.Groups(5).Success Then v.Scale = CInt(m.Groups(5).Value)
        Return v
    End Function

    Shared Function ToNumber(v As Object) As Decimal?
        If v Is Nothing OrElse v Is DBNull.Value Then Return Nothing
        If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
        If TypeOf v Is String Then
            Dim d As Decimal
            If Decimal.TryParse(CStr(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
            ' The message always names int, even when the value is headed for decimal or bit; SQL
            ' Server names the actual target type.
            Throw New SqlFailure(245, 16, $"Conversion failed when converting the varchar value '{v}' to data type int.", True)
        End If
        Return Convert.ToDecimal(v, CultureInfo.InvariantCulture)
    End Function

    Shared Function ValueText(v As Object) As String
        If v Is Nothing OrElse v Is DBNull.Value Then Return ""
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Shared Function ParseDate(s As String) As DateTime
        s = s.Trim()
        Dim d As DateTime
        Dim fmts = {"dd/MM/yyyy", "d/M/yyyy", "dd/MM/yyyy HH:mm:ss", "d/M/yyyy H:mm:ss", "dd/MM/yyyy H:mm", "d/M/yyyy H:mm", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss",
                    "yyyy-MM-dd HH:mm:ss.fff", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "dd-MM-yyyy", "dd.MM.yyyy", "HH:mm:ss", "HH:mm"}
        If DateTime.TryParseExact(s, fmts, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Throw New SqlFailure(241, 16, "Conversion failed when converting date and/or time from character string.", True)
    End Function

    ''' <summary>A value converted to a variable's declared type, as SET/SELECT @x = would.</summary>
    Shared Function ToVarType(value As Object, v As Variable) As Object
        If value Is Nothing OrElse value Is DBNull.Value Then Return Nothing
        Select Case v.TypeName
            ' No range is checked per type: 300 stored into a tinyint stays 300, and a value
            ' beyond the int range fails CInt, which ExecStmt turns into error 50000. SQL Server
            ' raises arithmetic overflow error 8115 in both cases.
            Case "int", "integer", "smallint", "tinyint"
                If TypeOf value Is String Then
                    Dim s = CStr(value).Trim(), l As Long
                    If Not Long.TryParse(s, NumberStyles.Integer, CultureInfo.InvariantCulture, l) Then Throw New SqlFailure(245, 16, $"Conversion failed when converting the varchar value '{value}' to data type {v.TypeName}.", True)
                    Return CInt(l)
                End If
                If TypeOf value Is DateTime Then Return CInt((CDate(value) - New DateTime(1900, 1, 1)).TotalDays)
                Return CInt(Math.Truncate(ToNumber(value).Value))
            Case "bigint" : Return CLng(Math.Truncate(ToNumber(value).Value))
            Case "bit"
                If TypeOf value Is String Then Dim s = CStr(value).Trim().ToLowerInvariant() : Return s = "true" OrElse (s <> "false" AndAlso ToNumber(s).Value <> 0)
                Return ToNumber(value).Value <> 0
            Case "decimal", "numeric", "money", "smallmoney"
                Dim d = ToNumber(value).Value
                Return If(v.Scale >= 0, Math.Round(d, v.Scale, MidpointRounding.AwayFromZero), d)
            Case "float", "real" : Return CDbl(ToNumber(value).Value)
            Case "datetime", "smalldatetime", "date", "datetime2"
                If TypeOf value Is DateTime Then Return value
                If TypeOf value Is String Then Return ParseDate(CStr(value))
                Return New DateTime(1900, 1, 1).AddDays(CDbl(ToNumber(value).Value))
            Case "uniqueidentifier"
                If TypeOf value Is Guid Then Return value
                Return Guid.Parse(CStr(value))
            Case "varbinary", "binary", "image"
                If TypeOf value Is Byte() Then Return value
                ' Text becomes UTF-16 bytes whatever its declared type, so 'AB' gives 0x41004200;
                ' SQL Server gives 0x4142 for varchar text and UTF-16 only for nvarchar.
                Return Encoding.Unicode.GetBytes(ValueText(value))
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "sysname"
                Dim s = ValueText(value)
                If v.Length > 0 AndAlso s.Length > v.Length Then s = s.Substring(0, v.Length)
                Return s
        End Select
        Return value
    End Function

    ' ================================================================ running SQL on PostgreSQL
    Enum StmtMode
        Results     ' rows go to the client
        NonQuery    ' DONE with a row count
        Silent      ' no DONE (part of a statement)
        Value       ' rows returned to the engine (expressions)
        Assign      ' SELECT @x = ...: rows returned, DONE with a count
    End Enum

    Private Shared ReadOnly MarkerRx As New Regex(ChrW(1) & "(@@?[^" & ChrW(2) & "]+)" & ChrW(2))

    Function BuildCommand(sql As String, ctx As Ctx) As NpgsqlCommand
        Dim cmd As New NpgsqlCommand() With {.Connection = Pg}
        Dim index As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Dim text = MarkerRx.Replace(sql, Function(m)
                                              Dim name = m.Groups(1).Value
                                              Dim n As Integer
                                              If Not index.TryGetValue(name, n) Then
                                                  cmd.Parameters.Add(MakeParam(name, ctx))
                                                  n = cmd.Parameters.Count
                                                  index(name) = n
                                              End If
                                              Return "$" & n
                                          End Function)
        cmd.CommandText = text
        Return cmd
    End Function

    Private Function MakeParam(name As String, ctx As Ctx) As NpgsqlParameter
        If name.StartsWith("@@") Then
            Dim c = ctx.Caught
            Select Case name.ToLowerInvariant()
                Case "@@rowcount" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = CInt(Math.Min(RowCount, Integer.MaxValue))}
                Case "@@error" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = LastError}
                Case "@@trancount" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = TranCount}
                ' @@SPID is always 51, so every session reports the same id, unlike SQL Server,
                ' where each session has its own.
                Case "@@spid" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = 51}
                Case "@@nestlevel" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = ctx.Depth}
                Case "@@fetch_status" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = FetchStatus}
                Case "@@error_number" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = If(c Is Nothing, CObj(DBNull.Value), c.Number)}
                Case "@@error_severity" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = If(c Is Nothing, CObj(DBNull.Value), CInt(c.Severity))}
                Case "@@error_state" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = If(c Is Nothing, CObj(DBNull.Value), CInt(c.State))}
                Case "@@error_line" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = If(c Is Nothing, CObj(DBNull.Value), c.Line)}
                Case "@@error_message" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Text, .Value = If(c Is Nothing, CObj(DBNull.Value), c.Message)}
                Case "@@error_procedure" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Text, .Value = If(c Is Nothing, CObj(DBNull.Value), ctx.ProcName)}
                Case "@@servername" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Text, .Value = "STANDIN"}
                ' @@LANGUAGE and @@DATEFIRST are fixed, and SET LANGUAGE or SET DATEFIRST cannot
                ' change them, while in SQL Server they follow those settings.
                Case "@@language" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Text, .Value = "us_english"}
                Case "@@datefirst" : Return New NpgsqlParameter() With {.NpgsqlDbType = NpgsqlDbType.Integer, .Value = 7}
                Case Else : Throw New SqlFailure(50000, 16, $"Stand-in: {name} is not supported.", True)
            End Select
        End If
        Return ParamFor(GetVar(name, ctx))
    End Function

    Shared Function ParamFor(v As Variable) As NpgsqlParameter
        Dim p As New NpgsqlParameter()
        Dim val = v.Value
        Select Case v.TypeName
            Case "int", "integer" : p.NpgsqlDbType = NpgsqlDbType.Integer
            Case "bigint" : p.NpgsqlDbType = NpgsqlDbType.Bigint
            Case "smallint", "tinyint" : p.NpgsqlDbType = NpgsqlDbType.Smallint : If val IsNot Nothing Then val = CShort(val)
            Case "bit" : p.NpgsqlDbType = NpgsqlDbType.Boolean
            Case "decimal", "numeric", "money", "smallmoney" : p.NpgsqlDbType = NpgsqlDbType.Numeric
            Case "float" : p.NpgsqlDbType = NpgsqlDbType.Double
            Case "real" : p.NpgsqlDbType = NpgsqlDbType.Real : If val IsNot Nothing Then val = CSng(val)
            Case "datetime", "smalldatetime", "datetime2" : p.NpgsqlDbType = NpgsqlDbType.Timestamp
            Case "date" : p.NpgsqlDbType = NpgsqlDbType.Date
            Case "uniqueidentifier" : p.NpgsqlDbType = NpgsqlDbType.Uuid
            Case "varbinary", "binary", "image" : p.NpgsqlDbType = NpgsqlDbType.Bytea
            Case Else
                ' strings travel untyped, as T-SQL literals do: PostgreSQL gives them the type of where they are used
                p.NpgsqlDbType = NpgsqlDbType.Unknown
                If val IsNot Nothing Then val = ValueText(val)
        End Select
        p.Value = If(val, DBNull.Value)
        Return p
    End Function

    ''' <summary>Runs one PostgreSQL statement. A failure inside a transaction is rolled back to a savepoint, so the
    ''' statements before it stay, as in SQL Server.</summary>
    Function RunSql(sql As String, ctx As Ctx, mode As StmtMode, names As List(Of String), curCmd As Integer) As List(Of Object())
        Dim result As New List(Of Object())()
        If FmtOnly AndAlso mode <> StmtMode.Results AndAlso mode <> StmtMode.Value Then
            If mode <> StmtMode.Silent Then DoneOk(ctx, 0, 0, False)
            Return result
        End If
        Log("  pg> " & sql.Replace(Rewriter.VarOpen, "").Replace(Rewriter.VarClose, ""))
        Dim useSavepoint = TranCount > 0
        If useSavepoint Then _savepointLevel += 1 : Exec("SAVEPOINT s" & _savepointLevel)
        Try
            Using cmd = BuildCommand(sql, ctx)
                Dim behavior = If(FmtOnly AndAlso mode = StmtMode.Results, CommandBehavior.SchemaOnly, CommandBehavior.Default)
                If Browse AndAlso mode = StmtMode.Results Then behavior = behavior Or CommandBehavior.KeyInfo
                Using rd = cmd.ExecuteReader(behavior)
                    If mode = StmtMode.Results AndAlso rd.FieldCount > 0 AndAlso Capture IsNot Nothing Then
                        While rd.Read()
                            Dim row(rd.FieldCount - 1) As Object
                            For i = 0 To rd.FieldCount - 1
                                row(i) = If(rd.IsDBNull(i), Nothing, rd.GetValue(i))
                            Next
                            Capture.Add(row)
                        End While
                    ElseIf mode = StmtMode.Results AndAlso rd.FieldCount > 0 Then
                        Dim n = Results.WriteResultSet(W, rd, names, Browse)
                        RowCount = n
                        DoneOk(ctx, &HC1, n, True)
                    ElseIf rd.FieldCount > 0 Then
                        While rd.Read()
                            Dim row(rd.FieldCount - 1) As Object
                            For i = 0 To rd.FieldCount - 1
                                row(i) = If(rd.IsDBNull(i), Nothing, rd.GetValue(i))
                            Next
                            result.Add(row)
                        End While
                        If mode = StmtMode.Assign Then RowCount = result.Count : DoneOk(ctx, &HC1, result.Count, True)
                    Else
                        rd.Close()
                        Dim ra = rd.RecordsAffected
                        If mode = StmtMode.NonQuery Then
                            Dim counted = ra >= 0 AndAlso (curCmd = &HC3 OrElse curCmd = &HC4 OrElse curCmd = &HC5 OrElse curCmd = &HC1)
                            RowCount = Math.Max(ra, 0)
                            DoneOk(ctx, curCmd, Math.Max(ra, 0), counted)
                        End If
                    End If
                End Using
            End Using
            If useSavepoint Then Exec("RELEASE SAVEPOINT s" & _savepointLevel)
            ' @@ERROR is cleared only here, after a statement that reached PostgreSQL succeeds.
            ' PRINT of a literal or SET of a literal leaves the previous error number in place,
            ' whereas SQL Server resets @@ERROR after every statement.
            LastError = 0
        Catch ex As PostgresException
            If useSavepoint Then
                Try
                    Exec("ROLLBACK TO SAVEPOINT s" & _savepointLevel)
                Catch
                End Try
            End If
            Log($"  pg error {ex.SqlState}: {ex.MessageText}")
            Throw Errors.Map(ex, sql, DbName)
        Finally
            If useSavepoint Then _savepointLevel -= 1
        End Try
        Return result
    End Function

    ' ================================================================ procedures
    Sub StoreProc(p As ProcedureStatementBody, ps As ParsedScript, isCreate As Boolean)
        Dim name = p.ProcedureReference.Name
        Dim db = If(name.DatabaseIdentifier IsNot Nothing, name.DatabaseIdentifier.Value.ToLowerInvariant(), Schema)
        Dim lname = name.BaseIdentifier.Value.ToLowerInvariant()
        Dim def = ps.Text.Substring(p.StartOffset, p.FragmentLength)
        ' Procedures are keyed by database and name only, dropping the schema part, so dbo.p and
        ' other.p are one procedure here, while SQL Server keeps one per schema. The duplicate
        ' check also looks only at procedures, not at tables or views of the same name, which SQL
        ' Server also rejects with 2714.
        If isCreate AndAlso Scalar("SELECT 1 FROM tsql.procs WHERE db = $1 AND lname = $2", db, lname) IsNot Nothing Then
            Throw New SqlFailure(2714, 16, $"There is already an object named '{name.BaseIdentifier.Value}' in the database.")
        End If
        Scalar("INSERT INTO tsql.procs (db, lname, name, definition) VALUES ($1, $2, $3, $4) ON CONFLICT (db, lname) DO UPDATE SET definition = EXCLUDED.definition, name = EXCLUDED.name",
               db, lname, name.BaseIdentifier.Value, def)
        Dim d As ProcDef = Nothing
        ProcCache.TryRemove(db & "." & lname, d)
    End Sub

    ''' <summary>A scalar function whose body returns one expression (BEGIN RETURN expr END) becomes a PostgreSQL SQL
    ''' function of the database's schema; its parameters @x are named p_x.</summary>
    Sub CreateScalarFunction(f As CreateFunctionStatement, rw As Rewriter, ctx As Ctx)
        Dim sts = f.StatementList.Statements
        If sts.Count = 1 AndAlso TypeOf sts(0) Is BeginEndBlockStatement Then sts = DirectCast(sts(0), BeginEndBlockStatement).StatementList.Statements
        Dim body = rw.Emit(DirectCast(sts.Last(), ReturnStatement).Expression)
        Dim pars As New List(Of String)()
        For Each p In f.Parameters
            Dim pn = "p_" & p.VariableName.Value.Substring(1).ToLowerInvariant()
            body = body.Replace(Rewriter.VarOpen & p.VariableName.Value.ToLowerInvariant() & Rewriter.VarClose, pn)
            pars.Add(pn & " " & Rewriter.PgType(p.DataType))
        Next
        RunSql($"CREATE OR REPLACE FUNCTION {Idents.Q(f.Name.BaseIdentifier.Value.ToLowerInvariant())}({String.Join(", ", pars)}) RETURNS {Rewriter.PgType(DirectCast(f.ReturnType, ScalarFunctionReturnType).DataType)} LANGUAGE sql AS $f$ SELECT {body} $f$", ctx, StmtMode.Silent, Nothing, 0)
    End Sub

    Sub DropProc(name As SchemaObjectName, ifExists As Boolean)
        Dim db = If(name.DatabaseIdentifier IsNot Nothing, name.DatabaseIdentifier.Value.ToLowerInvariant(), Schema)
        Dim lname = name.BaseIdentifier.Value.ToLowerInvariant()
        Dim n = Scalar("WITH d AS (DELETE FROM tsql.procs WHERE db = $1 AND lname = $2 RETURNING 1) SELECT count(*) FROM d", db, lname)
        Dim d As ProcDef = Nothing
        ProcCache.TryRemove(db & "." & lname, d)
        If CLng(n) = 0 AndAlso Not ifExists Then
            Throw New SqlFailure(3701, 11, $"Cannot drop the procedure '{name.BaseIdentifier.Value}', because it does not exist or you do not have permission.")
        End If
    End Sub

    Function GetProc(db As String, lname As String) As ProcDef
        Dim key = db & "." & lname
        Dim d As ProcDef = Nothing
        If ProcCache.TryGetValue(key, d) Then Return d
        Dim def As String = Nothing, name As String = Nothing
        Using cmd As New NpgsqlCommand("SELECT name, definition FROM tsql.procs WHERE db = $1 AND lname = $2", Pg)
            cmd.Parameters.Add(New NpgsqlParameter() With {.Value = db})
            cmd.Parameters.Add(New NpgsqlParameter() With {.Value = lname})
            Using rd = cmd.ExecuteReader()
                If Not rd.Read() Then Return Nothing
                name = rd.GetString(0) : def = rd.GetString(1)
            End Using
        End Using
        Dim ps = Parse(def)
        Dim body = ps.Script.Batches.SelectMany(Function(b) b.Statements).OfType(Of ProcedureStatementBody)().First()
        d = New ProcDef With {.Name = name, .Db = db, .Definition = def, .Parsed = ps, .Body = body}
        ProcCache(key) = d
        Return d
    End Function

    ''' <summary>Runs a stored procedure; output values are put back into args. Returns the return status.</summary>
    Function CallProc(db As String, procName As String, args As List(Of ProcArg), ctx As Ctx) As Integer
        Dim lname = procName.ToLowerInvariant()
        If lname.StartsWith("sp_") OrElse lname.StartsWith("xp_") Then
            Dim sys = SystemProcs.Run(Me, lname, args, ctx)
            If sys.HasValue Then Return sys.Value
        End If
        Dim def = GetProc(db, lname)
        ' A procedure missing from its database is looked for in master whatever its name; SQL
        ' Server falls back to master only for names starting with sp_.
        If def Is Nothing AndAlso db <> "master" Then def = GetProc("master", lname)
        If def Is Nothing Then Throw New SqlFailure(2812, 16, $"Could not find stored procedure '{procName}'.")
        If ctx.Depth >= 32 Then Throw New SqlFailure(217, 16, "Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32).", True)
        Dim pctx As New Ctx With {.InProc = True, .Depth = ctx.Depth + 1, .ProcName = def.Name, .TryDepth = ctx.TryDepth}
        Dim pars = def.Body.Parameters
        ' bind: positional first, then by name
        Dim bound As New Dictionary(Of String, ProcArg)(StringComparer.OrdinalIgnoreCase)
        Dim pos = 0
        For Each a In args
            ' Positional arguments may follow named ones here, and a parameter given twice keeps
            ' its last value. SQL Server rejects a positional value after a named one, and a
            ' parameter supplied more than once.
            If a.Name Is Nothing OrElse a.Name = "" Then
                If pos >= pars.Count Then Throw New SqlFailure(8144, 16, $"Procedure or function {def.Name} has too many arguments specified.")
                bound(pars(pos).VariableName.Value) = a : pos += 1
            Else
                If Not pars.Any(Function(p) p.VariableName.Value.Equals(a.Name, StringComparison.OrdinalIgnoreCase)) Then
                    Throw New SqlFailure(8145, 16, $"{a.Name} is not a parameter for procedure {def.Name}.")
                End If
                bound(a.Name) = a
            End If
        Next
        For Each p In pars
            Dim v = NewVar(p.VariableName.Value, p.DataType)
            Dim a As ProcArg = Nothing
            If bound.TryGetValue(p.VariableName.Value, a) AndAlso Not (a.Value Is Nothing AndAlso a.ValueType = "default") Then
                v.Value = ToVarType(a.Value, v)
            ElseIf p.Value IsNot Nothing Then
                v.Value = ToVarType(Eval(p.Value, def.Parsed, pctx), v)
            Else
                Throw New SqlFailure(201, 16, $"Procedure or function '{def.Name}' expects parameter '{p.VariableName.Value}', which was not supplied.")
            End If
            pctx.Vars(v.Name) = v
        Next
        Dim oldSchema = Schema
        Dim oldNoCount = NoCount
        If def.Db <> Schema Then SetSchema(def.Db)
        Try
            ExecList(def.Body.StatementList.Statements, def.Parsed, pctx)
        Finally
            DropTemps(pctx)
            If Schema <> oldSchema Then SetSchema(oldSchema)
            NoCount = oldNoCount   ' SET options of a procedure end with it
        End Try
        For Each kv In bound
            If kv.Value.IsOutput Then kv.Value.Value = pctx.Vars(kv.Key).Value
        Next
        Return pctx.ReturnCode
    End Function

    ''' <summary>INSERT INTO t EXEC p: the result rows of p go into t instead of to the client.</summary>
    Private Sub ExecInsertExec(ins As InsertStatement, ps As ParsedScript, ctx As Ctx)
        Dim spec = ins.InsertSpecification
        Dim saved = Capture
        Dim rows As New List(Of Object())()
        Capture = rows
        Try
            ExecExecute(DirectCast(spec.InsertSource, ExecuteInsertSource).Execute, ps, ctx)
        Finally
            Capture = saved
        End Try
        Dim head = "INSERT INTO " & ps.Rw.Emit(spec.Target) &
            If(spec.Columns.Count > 0, " (" & String.Join(", ", spec.Columns.Select(Function(c) Idents.Q(c.MultiPartIdentifier.Identifiers.Last().Value))) & ")", "")
        For Each r In rows
            Dim sql = head & " VALUES (" & String.Join(", ", Enumerable.Range(1, r.Length).Select(Function(k) "$" & k)) & ")"
            Try
                Using cmd As New NpgsqlCommand(sql, Pg)
                    For Each v In r
                        cmd.Parameters.Add(New NpgsqlParameter() With {.Value = If(v, DBNull.Value)})
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As PostgresException
                Throw Errors.Map(ex, sql, DbName)
            End Try
        Next
        RowCount = rows.Count
        DoneOk(ctx, &HC3, rows.Count, True)
    End Sub

    Private Capture As List(Of Object())

    Private Sub ExecExecute(spec As ExecuteSpecification, ps As ParsedScript, ctx As Ctx)
        Dim ent = spec.ExecutableEntity
        If TypeOf ent Is ExecutableStringList Then
            Dim sb As New StringBuilder()
            For Each s In DirectCast(ent, ExecutableStringList).Strings
                sb.Append(ValueText(Eval(s, ps, ctx)))
            Next
            Log("  dynamic SQL: " & sb.ToString())
            Dim dctx As New Ctx With {.InProc = ctx.InProc, .Depth = ctx.Depth + 1, .ProcName = ctx.ProcName, .TryDepth = ctx.TryDepth}
            Dim dps = Parse(sb.ToString())
            For Each b In dps.Script.Batches
                ExecList(b.Statements, dps, dctx)
            Next
            Return
        End If
        Dim pr = DirectCast(ent, ExecutableProcedureReference)
        Dim procName As String, db = Schema
        If pr.ProcedureReference.ProcedureVariable IsNot Nothing Then
            procName = ValueText(GetVar(pr.ProcedureReference.ProcedureVariable.Name, ctx).Value)
            Dim parts = procName.Replace("[", "").Replace("]", "").Split("."c)
            procName = parts.Last()
            If parts.Length >= 3 AndAlso parts(0) <> "" Then db = parts(0).ToLowerInvariant()
        Else
            Dim n = pr.ProcedureReference.ProcedureReference.Name
            procName = n.BaseIdentifier.Value
            If n.DatabaseIdentifier IsNot Nothing Then db = n.DatabaseIdentifier.Value.ToLowerInvariant()
        End If
        Dim args As New List(Of ProcArg)()
        For Each p In pr.Parameters
            Dim a As New ProcArg With {.Name = If(p.Variable Is Nothing, Nothing, p.Variable.Name), .IsOutput = p.IsOutput}
            Dim pv = p.ParameterValue
            If TypeOf pv Is ColumnReferenceExpression AndAlso DirectCast(pv, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing Then
                a.Value = DirectCast(pv, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value   ' EXEC p RB4: a bare word is a string
            ElseIf TypeOf pv Is IdentifierLiteral Then
                a.Value = DirectCast(pv, IdentifierLiteral).Value
            ElseIf TypeOf pv Is DefaultLiteral Then
                a.ValueType = "default"
            Else
                a.Value = Eval(pv, ps, ctx)
            End If
            If p.IsOutput AndAlso TypeOf pv Is VariableReference Then a.CallerVar = DirectCast(pv, VariableReference).Name
            args.Add(a)
        Next
        Dim rc = CallProc(db, procName, args, ctx)
        For Each a In args
            If a.IsOutput AndAlso a.CallerVar IsNot Nothing Then
                Dim v = GetVar(a.CallerVar, ctx)
                v.Value = ToVarType(a.Value, v)
            End If
        Next
        If spec.Variable IsNot Nothing Then GetVar(spec.Variable.Name, ctx).Value = rc
        If ctx.Depth = 0 AndAlso Capture Is Nothing Then
            W.B(Tok.ReturnStatus) : W.I32(rc)
            W.Done(Tok.DoneProc, DoneStatus.More Or TranBit(), 0, 0)
        End If
    End Sub
End Class
