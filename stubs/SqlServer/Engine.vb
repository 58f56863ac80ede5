' Stand-in for Microsoft SQL Server for MIBENIA's tests and runs.
' Runs T-SQL batches, procedures and functions statement by statement over one SQLite database.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Public Class Var
    Public T As TType
    Public V As Object
    Sub New(t As TType, v As Object)
        Me.T = t : Me.V = v
    End Sub
End Class

Public Class Frame
    Public Vars As New Dictionary(Of String, Var)(StringComparer.OrdinalIgnoreCase)
    Public InProc As Boolean
    Public IsFunc As Boolean
    Public NoCount As Boolean
    Public Ret As Object
End Class

''' <summary>An argument of a procedure call; OutValue/OutType are filled for OUTPUT arguments.</summary>
Public Class Arg
    Public Name As String
    Public Value As Object
    Public T As TType
    Public IsOut As Boolean
    Public Target As String
    Public OutValue As Object
    Public OutType As TType
End Class

''' <summary>Where results go: the TDS stream of a client, or nowhere for the database script.</summary>
Public Interface ISink
    Sub Result(cols As List(Of Col), rows As List(Of Object()))
    Sub StmtDone(count As Long, hasCount As Boolean, inProc As Boolean, isSelect As Boolean)
    Sub Info(msg As String)
End Interface

Public Enum Flow
    Normal
    Ret
End Enum

Public Class Engine
    Public ReadOnly Lock As New Object
    Public Sink As ISink
    Private ReadOnly Conn As SqliteConnection
    Private ReadOnly Tables As New Dictionary(Of String, TableInfo)
    Private ReadOnly Views As New Dictionary(Of String, ViewStatementBody)
    Private ReadOnly Procs As New Dictionary(Of String, ProcedureStatementBody)
    Private ReadOnly Funcs As New Dictionary(Of String, FunctionStatementBody)
    ' AFTER INSERT triggers by the key of their table.
    Private ReadOnly Triggers As New Dictionary(Of String, TriggerStatementBody)
    Private Identity As Object
    Private Depth As Integer

    Sub New(path As String)
        Conn = New SqliteConnection("Data Source=" & path)
        Conn.Open()
        Fn.Register(Conn)
        Conn.CreateFunction(Of Object)("tsql_udf", New Func(Of Object(), Object)(
            Function(a) CallFunc(CStr(a(0)), a.Skip(1).Select(Function(x) If(TypeOf x Is DBNull, Nothing, x)).ToArray())), False)
        NonQuery("CREATE TABLE IF NOT EXISTS __tsql_objects(name TEXT PRIMARY KEY, kind TEXT, src TEXT)", Nothing, Nothing)
        LoadMeta()
    End Sub

    ' ---------------- metadata ----------------

    Public Function Key(schema As String, name As String) As String
        If schema Is Nothing OrElse schema.Equals("dbo", StringComparison.OrdinalIgnoreCase) Then Return name.ToLowerInvariant()
        Return (schema & "." & name).ToLowerInvariant()
    End Function
    Public Function Key(n As SchemaObjectName) As String
        Return Key(n.SchemaIdentifier?.Value, n.BaseIdentifier.Value)
    End Function
    Private Function Display(n As SchemaObjectName) As String
        Dim s = n.SchemaIdentifier?.Value
        Return If(s Is Nothing OrElse s.Equals("dbo", StringComparison.OrdinalIgnoreCase), n.BaseIdentifier.Value, s & "." & n.BaseIdentifier.Value)
    End Function

    Private Sub LoadMeta()
        Dim names = Query("SELECT name FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite%' AND name <> '__tsql_objects'", Nothing, Nothing)
        For Each r In names
            LoadTable(CStr(r(0)), False)
        Next
        For Each r In Query("SELECT src FROM __tsql_objects ORDER BY rowid", Nothing, Nothing)
            Dim st = Parse(CStr(r(0))).Batches(0).Statements(0)
            Register(st, Nothing)
        Next
    End Sub

    Private Sub LoadTable(name As String, temp As Boolean)
        Dim ti As New TableInfo With {.Name = name, .SqlName = Tx.Q(name)}
        For Each c In Query($"PRAGMA {If(temp, "temp.", "")}table_xinfo({Tx.Q(name)})", Nothing, Nothing)
            Dim decl = CStr(c(2))
            If CLng(c(6)) >= 2 Then ti.Computed.Add(CStr(c(1)))
            If decl = "INTEGER" AndAlso CLng(c(5)) = 1 Then ti.Identity = CStr(c(1))
            ti.Cols.Add(New Col(CStr(c(1)), If(TType.Parse(decl), New TType("nvarchar", 4000))))
        Next
        Tables(name.ToLowerInvariant()) = ti
    End Sub

    Public Function Table(n As SchemaObjectName) As TableInfo
        Dim ti As TableInfo = Nothing
        If Tables.TryGetValue(Key(n), ti) Then Return ti
        Throw New SqlErr($"Invalid object name '{Display(n)}'.", 208)
    End Function

    Public Function FuncType(key As String) As TType
        Dim f As FunctionStatementBody = Nothing
        If Not Funcs.TryGetValue(key.ToLowerInvariant(), f) Then Return Nothing
        Dim rt = TryCast(f.ReturnType, ScalarFunctionReturnType)
        Return If(rt Is Nothing, New TType("nvarchar", 4000), Tx.TypeOfRef(rt.DataType, 1))
    End Function

    ''' <summary>A table source: SQLite text, columns and the table (Nothing for views and catalog views).</summary>
    Public Function Source(n As SchemaObjectName, tx As Tx) As Tuple(Of String, List(Of Col), TableInfo)
        Dim k = Key(n)
        Dim ti As TableInfo = Nothing
        If Tables.TryGetValue(k, ti) Then Return Tuple.Create(ti.SqlName, ti.Cols, ti)
        Dim v As ViewStatementBody = Nothing
        If Views.TryGetValue(k, v) Then
            Dim r = tx.Query(v.SelectStatement.QueryExpression, Nothing)
            Dim cols = If(v.Columns.Count > 0, r.Cols.Select(Function(c, i) New Col(v.Columns(i).Value, c.T)).ToList(), r.Cols)
            If v.Columns.Count > 0 Then Return Tuple.Create(Tx.Renamed(r, cols), cols, CType(Nothing, TableInfo))
            Return Tuple.Create("(" & r.Sql & ")", cols, CType(Nothing, TableInfo))
        End If
        If If(n.SchemaIdentifier?.Value, "").Equals("sys", StringComparison.OrdinalIgnoreCase) Then
            ' Every sys object is served by the same single fixed row (column_id 1, name 'id',
            ' object_id 1), whatever view is named, whereas SQL Server reads its real catalog.
            Return Tuple.Create("(SELECT 1 AS column_id, 'id' AS name, 1 AS object_id)", New List(Of Col) From {New Col("column_id", Tx.IntT()), New Col("name", New TType("nvarchar", 128)), New Col("object_id", Tx.IntT())}, CType(Nothing, TableInfo))
        End If
        Throw New SqlErr($"Invalid object name '{Display(n)}'.", 208)
    End Function

    ' ---------------- SQLite access ----------------

    Private Function Cmd(sql As String, tx As Tx, f As Frame) As SqliteCommand
        Dim c = Conn.CreateCommand()
        c.CommandText = sql
        If tx IsNot Nothing Then
            For i = 0 To tx.Params.Count - 1
                c.Parameters.AddWithValue("@p" & i, ToLite(GetVar(f, tx.Params(i))))
            Next
        End If
        Return c
    End Function

    Private Shared Function ToLite(v As Object) As Object
        If Fn.IsNull(v) Then Return DBNull.Value
        Select Case True
            ' Decimal and Single values are passed to SQLite as doubles, so decimals lose their
            ' exact precision, which SQL Server keeps. Booleans become 0/1 and GUIDs upper-case
            ' text.
            Case TypeOf v Is Decimal, TypeOf v Is Single : Return CDbl(v)
            Case TypeOf v Is Boolean : Return If(CBool(v), 1L, 0L)
            Case TypeOf v Is DateTime : Return Fn.FmtDate(CDate(v))
            Case TypeOf v Is Integer, TypeOf v Is Short, TypeOf v Is Byte : Return CLng(v)
            Case TypeOf v Is Guid : Return v.ToString().ToUpperInvariant()
        End Select
        Return v
    End Function

    Private Shared Function Wrap(ex As SqliteException) As SqlErr
        Dim m = Regex.Match(ex.Message, "^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
        Dim msg = If(m.Success, m.Groups(1).Value, ex.Message)
        ' Any SQLite UNIQUE failure, even one from a UNIQUE constraint, is reported as a PRIMARY
        ' KEY violation with the SQLite text. SQL Server names the constraint and says UNIQUE KEY
        ' for unique constraints.
        If msg.StartsWith("UNIQUE constraint") Then Return New SqlErr("Violation of PRIMARY KEY constraint. Cannot insert duplicate key. " & msg, 2627)
        If msg.StartsWith("NOT NULL constraint failed: ") Then Return New SqlErr($"Cannot insert the value NULL into column '{msg.Substring(msg.LastIndexOf("."c) + 1)}'; column does not allow nulls. INSERT fails.", 515)
        Return New SqlErr(msg)
    End Function

    Private Function Query(sql As String, tx As Tx, f As Frame) As List(Of Object())
        Dim rows As New List(Of Object())
        Try
            Using c = Cmd(sql, tx, f), r = c.ExecuteReader()
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    For i = 0 To r.FieldCount - 1
                        row(i) = If(r.IsDBNull(i), Nothing, r.GetValue(i))
                    Next
                    rows.Add(row)
                End While
            End Using
        Catch ex As SqliteException
            Dim inner = TryCast(ex.InnerException, SqlErr)
            Throw If(inner, Wrap(ex))
        End Try
        Return rows
    End Function

    Private Function NonQuery(sql As String, tx As Tx, f As Frame) As Integer
        Try
            Using c = Cmd(sql, tx, f)
                Return c.ExecuteNonQuery()
            End Using
        Catch ex As SqliteException
            Throw Wrap(ex)
        End Try
    End Function

    ' ---------------- variables ----------------

    Private Function GetVar(f As Frame, name As String) As Object
        Select Case name
            ' @@identity is one value for the whole Engine, whereas SQL Server keeps it per
            ' session.
            Case "@@identity" : Return Identity
        End Select
        Dim v As Var = Nothing
        If f IsNot Nothing AndAlso f.Vars.TryGetValue(name, v) Then Return v.V
        Throw New SqlErr($"Must declare the scalar variable ""{name}"".", 137)
    End Function

    Private Sub SetVar(f As Frame, name As String, value As Object, Optional src As TType = Nothing)
        Dim v As Var = Nothing
        If Not f.Vars.TryGetValue(name, v) Then Throw New SqlErr($"Must declare the scalar variable ""{name}"".", 137)
        v.V = Fn.Convert(value, v.T, src)
    End Sub

    Private Function NewTx(f As Frame) As Tx
        Return New Tx(Me, Function(n)
                              Dim v As Var = Nothing
                              Return If(f IsNot Nothing AndAlso f.Vars.TryGetValue(n, v), v.T, Nothing)
                          End Function)
    End Function

    Private Function Eval(e As ScalarExpression, f As Frame, Optional t As TType = Nothing) As Object
        If TypeOf e Is StringLiteral Then Return Fn.Convert(CType(e, StringLiteral).Value, t, New TType("varchar"))
        If TypeOf e Is IntegerLiteral Then Return Fn.Convert(CLng(CType(e, IntegerLiteral).Value), t)
        Dim tx = NewTx(f)
        Dim x = tx.Ex(e, New Scope())
        Return Fn.Convert(Query("SELECT " & x.Sql, tx, f)(0)(0), t, x.T)
    End Function

    Private Function Test(b As BooleanExpression, f As Frame) As Boolean
        Dim tx = NewTx(f)
        Return CLng(Query("SELECT CASE WHEN " & tx.Pred(b, New Scope()) & " THEN 1 ELSE 0 END", tx, f)(0)(0)) = 1
    End Function

    ' ---------------- batches ----------------

    Public Shared Function Parse(sql As String) As TSqlScript
        Dim errs As IList(Of ParseError) = Nothing
        Dim script = CType(New TSql160Parser(True).Parse(New StringReader(sql), errs), TSqlScript)
        If errs.Count > 0 Then Throw New SqlErr($"Incorrect syntax near line {errs(0).Line}: {errs(0).Message}", 102)
        Return script
    End Function

    ''' <summary>Runs a batch; vars are the parameters of sp_executesql (or none).</summary>
    Public Function ExecBatch(sql As String, f As Frame) As Frame
        If f Is Nothing Then f = New Frame()
        Dim script = Parse(sql)
        For Each b In script.Batches
            For Each st In b.Statements
                If Exec(st, f, sql) = Flow.Ret Then Return f
            Next
        Next
        Return f
    End Function

    Public Sub RunScript(path As String)
        Dim text = File.ReadAllText(path)
        Dim batches = Regex.Split(text, "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
        Dim line = 1
        For Each b In batches
            If b.Trim() <> "" Then
                Try
                    ExecBatch(b, Nothing)
                Catch ex As Exception
                    Console.Error.WriteLine($"{path}: batch at line {line}: {ex.Message}")
                End Try
            End If
            line += b.Count(Function(c) c = vbLf(0)) + 1
        Next
    End Sub

    Private Function ExecList(list As IList(Of TSqlStatement), f As Frame, src As String) As Flow
        For Each st In list
            Dim r = Exec(st, f, src)
            If r <> Flow.Normal Then Return r
        Next
        Return Flow.Normal
    End Function

    Private Sub Done(f As Frame, n As Long)
        If Not f.NoCount AndAlso Not f.IsFunc Then Sink?.StmtDone(n, True, f.InProc, False)
    End Sub

    Private Function Exec(st As TSqlStatement, f As Frame, src As String) As Flow
        Select Case True
            Case TypeOf st Is SelectStatement
                Dim ss = CType(st, SelectStatement)
                Dim tx = NewTx(f)
                Dim r = tx.Query(ss.QueryExpression, Nothing)
                If ss.Into IsNot Nothing Then Throw New SqlErr("SELECT INTO is not supported by this server.")
                Dim rows = Query(r.Sql, tx, f)
                If r.Assign.Count > 0 Then
                    If rows.Count > 0 Then
                        For i = 0 To r.Assign.Count - 1
                            SetVar(f, r.Assign(i), rows.Last()(i))
                        Next
                    End If
                    Return Flow.Normal
                End If
                If f.IsFunc Then Return Flow.Normal
                Sink?.Result(r.Cols, rows)
                Sink?.StmtDone(rows.Count, Not f.NoCount, f.InProc, True)
            Case TypeOf st Is InsertStatement
                Dim ins = CType(st, InsertStatement).InsertSpecification
                Dim tx = NewTx(f)
                Dim ti As TableInfo = Nothing
                Dim sql = tx.Insert(ins, ti)
                Dim n = NonQuery(sql, tx, f)
                If ti.Identity IsNot Nothing AndAlso n > 0 Then Identity = Query("SELECT last_insert_rowid()", Nothing, Nothing)(0)(0)
                Done(f, n)
                ' The trigger fires only when rows were added, whereas SQL Server runs an AFTER
                ' INSERT trigger once per statement even when it inserts no rows.
                If n > 0 AndAlso Triggers.ContainsKey(ti.Name.ToLowerInvariant()) Then FireInsert(ti, n)
            Case TypeOf st Is UpdateStatement
                Dim tx = NewTx(f)
                Done(f, NonQuery(tx.Update(CType(st, UpdateStatement).UpdateSpecification), tx, f))
            Case TypeOf st Is DeleteStatement
                Dim tx = NewTx(f)
                Done(f, NonQuery(tx.Delete(CType(st, DeleteStatement).DeleteSpecification), tx, f))
            Case TypeOf st Is DeclareVariableStatement
                For Each d In CType(st, DeclareVariableStatement).Declarations
                    Dim t = Tx.TypeOfRef(d.DataType, 1)
                    f.Vars(d.VariableName.Value) = New Var(t, Nothing)
                    If d.Value IsNot Nothing Then f.Vars(d.VariableName.Value).V = Eval(d.Value, f, t)
                Next
            Case TypeOf st Is SetVariableStatement
                Dim sv = CType(st, SetVariableStatement)
                Dim name = sv.Variable.Name
                If Not f.Vars.ContainsKey(name) Then Throw New SqlErr($"Must declare the scalar variable ""{name}"".", 137)
                Dim v = Eval(sv.Expression, f)
                SetVar(f, name, v)
            Case TypeOf st Is PredicateSetStatement
                Dim ps = CType(st, PredicateSetStatement)
                ' Only NOCOUNT is acted on; every other SET option is accepted and has no effect,
                ' unlike SQL Server.
                If (ps.Options And SetOptions.NoCount) <> 0 Then f.NoCount = ps.IsOn
            Case TypeOf st Is IfStatement
                Dim i = CType(st, IfStatement)
                If Test(i.Predicate, f) Then Return Exec(i.ThenStatement, f, src)
                If i.ElseStatement IsNot Nothing Then Return Exec(i.ElseStatement, f, src)
            Case TypeOf st Is WhileStatement
                Dim w = CType(st, WhileStatement)
                Dim guard = 0
                While Test(w.Predicate, f)
                    guard += 1
                    ' SQL Server sets no iteration limit; here a loop is stopped with an error
                    ' after one million passes.
                    If guard > 1000000 Then Throw New SqlErr("WHILE loop ran too long.")
                    Dim r = Exec(w.Statement, f, src)
                    If r = Flow.Ret Then Return r
                End While
            Case TypeOf st Is BeginEndBlockStatement
                Return ExecList(CType(st, BeginEndBlockStatement).StatementList.Statements, f, src)
            Case TypeOf st Is ReturnStatement
                Dim e = CType(st, ReturnStatement).Expression
                f.Ret = If(e Is Nothing, Nothing, Eval(e, f))
                Return Flow.Ret
            Case TypeOf st Is ExecuteStatement
                ExecProc(CType(st, ExecuteStatement).ExecuteSpecification, f)
            Case TypeOf st Is CreateTableStatement : CreateTable(CType(st, CreateTableStatement))
            Case TypeOf st Is ProcedureStatementBody, TypeOf st Is FunctionStatementBody, TypeOf st Is ViewStatementBody, TypeOf st Is TriggerStatementBody
                Register(st, src.Substring(st.StartOffset, st.FragmentLength))
            ' CREATE SCHEMA is accepted and creates nothing; objects in other schemas are simply
            ' kept under schema.name keys.
            Case TypeOf st Is CreateSchemaStatement
            Case Else
                ' Statements that ScriptDom parses but that this switch lacks, such as BEGIN
                ' TRANSACTION, TRY...CATCH or cursor statements, fail here, although SQL Server
                ' runs them.
                Throw New SqlErr("Statement not supported by this server: " & st.GetType().Name)
        End Select
        Return Flow.Normal
    End Function

    ' ---------------- DDL ----------------

    Private Function ColumnSql(cd As ColumnDefinition, cols As List(Of Col), isIdentity As Boolean) As String
        If cd.ComputedColumnExpression IsNot Nothing Then
            Dim tx = NewTx(Nothing)
            Dim x = tx.Ex(cd.ComputedColumnExpression, New Scope With {.Srcs = {New Src With {.AliasName = "", .Table = "", .Cols = cols}}.ToList()})
            Return Tx.Q(cd.ColumnIdentifier.Value) & " " & If(x.T, New TType("sql_variant")).ToString().Replace("(max)", "(2147483647)") & " GENERATED ALWAYS AS (" & x.Sql & ") VIRTUAL"
        End If
        Dim t = Tx.TypeOfRef(cd.DataType, 1)
        ' The declared type and the identity increment are ignored, so the column is always a
        ' SQLite integer rowid counting up by one. SQL Server honours both the type and
        ' IDENTITY(seed, increment).
        If isIdentity Then Return Tx.Q(cd.ColumnIdentifier.Value) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        Dim sb As New Text.StringBuilder(Tx.Q(cd.ColumnIdentifier.Value) & " " & t.ToString().Replace("(max)", "(2147483647)"))
        If t.IsStr Then sb.Append(" COLLATE TSQL")
        If cd.Constraints.OfType(Of NullableConstraintDefinition)().Any(Function(c) Not c.Nullable) Then sb.Append(" NOT NULL")
        If cd.DefaultConstraint IsNot Nothing Then
            Dim tx = NewTx(Nothing)
            sb.Append(" DEFAULT (tsql_to(" & tx.Ex(cd.DefaultConstraint.Expression, New Scope()).Sql & ", " & Tx.Lit(t.ToString()) & "))")
        End If
        Return sb.ToString()
    End Function

    Private Sub CreateTable(ct As CreateTableStatement)
        Dim k = Key(ct.SchemaObjectName)
        ' Only tables are checked for a clash, so a view, procedure or function with the same name
        ' does not stop the create, unlike SQL Server.
        If Tables.ContainsKey(k) Then Throw New SqlErr($"There is already an object named '{ct.SchemaObjectName.BaseIdentifier.Value}' in the database.", 2714)
        Dim name = Display(ct.SchemaObjectName)
        Dim temp = name.StartsWith("#")
        Dim pk As New List(Of String)
        For Each c In ct.Definition.TableConstraints.OfType(Of UniqueConstraintDefinition)().Where(Function(u) u.IsPrimaryKey)
            pk.AddRange(c.Columns.Select(Function(x) x.Column.MultiPartIdentifier.Identifiers.Last().Value))
        Next
        For Each cd In ct.Definition.ColumnDefinitions
            If cd.Constraints.OfType(Of UniqueConstraintDefinition)().Any(Function(u) u.IsPrimaryKey) Then pk.Add(cd.ColumnIdentifier.Value)
        Next
        Dim ident = ct.Definition.ColumnDefinitions.FirstOrDefault(Function(c) c.IdentityOptions IsNot Nothing)
        Dim defs As New List(Of String)
        Dim known = ct.Definition.ColumnDefinitions.Where(Function(c) c.DataType IsNot Nothing).Select(Function(c) New Col(c.ColumnIdentifier.Value, Tx.TypeOfRef(c.DataType, 1))).ToList()
        For Each cd In ct.Definition.ColumnDefinitions
            Dim tdef = ct.Definition.TableConstraints.OfType(Of DefaultConstraintDefinition)().FirstOrDefault(Function(d) d.Column IsNot Nothing AndAlso d.Column.Value.Equals(cd.ColumnIdentifier.Value, StringComparison.OrdinalIgnoreCase))
            If tdef IsNot Nothing AndAlso cd.DefaultConstraint Is Nothing Then cd.DefaultConstraint = New DefaultConstraintDefinition With {.Expression = tdef.Expression}
            defs.Add(ColumnSql(cd, known, cd Is ident))
        Next
        If pk.Count > 0 Then
            If ident Is Nothing Then
                ' SQLite lets PRIMARY KEY columns of such tables hold NULL unless NOT NULL is
                ' declared, and nothing here adds NOT NULL for key columns, whereas SQL Server
                ' makes every key column NOT NULL.
                defs.Add("PRIMARY KEY (" & String.Join(", ", pk.Select(Function(p) Tx.Q(p))) & ")")
            ElseIf Not (pk.Count = 1 AndAlso pk(0).Equals(ident.ColumnIdentifier.Value, StringComparison.OrdinalIgnoreCase)) Then
                defs.Add("UNIQUE (" & String.Join(", ", pk.Select(Function(p) Tx.Q(p))) & ")")
            End If
        End If
        NonQuery("CREATE " & If(temp, "TEMP ", "") & "TABLE " & Tx.Q(name) & " (" & String.Join(", ", defs) & ")", Nothing, Nothing)
        If ident IsNot Nothing AndAlso ident.IdentityOptions.IdentitySeed IsNot Nothing Then
            Dim seed = CLng(Fn.ToDbl(Eval(ident.IdentityOptions.IdentitySeed, Nothing)))
            If seed <> 1 Then NonQuery($"INSERT INTO {If(temp, "temp.", "")}sqlite_sequence(name, seq) VALUES ({Tx.Lit(name)}, {seed - 1})", Nothing, Nothing)
        End If
        LoadTable(name, temp)
    End Sub

    Private Sub Register(st As TSqlStatement, src As String)
        Dim k As String, kind As String
        If TypeOf st Is ProcedureStatementBody Then
            Dim p = CType(st, ProcedureStatementBody)
            k = Key(p.ProcedureReference.Name) : kind = "P"
            Procs(k) = p
        ElseIf TypeOf st Is FunctionStatementBody Then
            Dim fb = CType(st, FunctionStatementBody)
            k = Key(fb.Name) : kind = "FN"
            Funcs(k) = fb
        ElseIf TypeOf st Is TriggerStatementBody Then
            Dim tb = CType(st, TriggerStatementBody)
            If tb.TriggerType = TriggerType.InsteadOf OrElse tb.TriggerActions.Any(Function(a) a.TriggerActionType <> TriggerActionType.Insert) Then
                Throw New SqlErr("Only AFTER INSERT triggers are supported by this server.")
            End If
            k = Key(tb.Name) : kind = "TR"
            ' Each table gets one trigger: a second trigger on the same table replaces the first,
            ' whereas SQL Server keeps and runs both.
            Triggers(Key(tb.TriggerObject.Name)) = tb
        Else
            Dim v = CType(st, ViewStatementBody)
            k = Key(v.SchemaObjectName) : kind = "V"
            Views(k) = v
            Try
                NewTx(Nothing).Query(v.SelectStatement.QueryExpression, Nothing)
            Catch ex As SqlErr
                Views.Remove(k)
                Throw
            End Try
        End If
        If src IsNot Nothing Then
            src = Regex.Replace(src, "^\s*(CREATE\s+OR\s+ALTER|ALTER)\b", "CREATE", RegexOptions.IgnoreCase)
            NonQuery("INSERT OR REPLACE INTO __tsql_objects(name, kind, src) VALUES (" & Tx.Lit(k) & ", " & Tx.Lit(kind) & ", " & Tx.Lit(src) & ")", Nothing, Nothing)
        End If
    End Sub

    ' ---------------- procedures and functions ----------------

    ''' <summary>Runs a procedure's, function's or trigger's statements one nesting level deeper.</summary>
    Private Sub Nested(list As IList(Of TSqlStatement), f As Frame)
        Depth += 1
        Try
            If Depth > 32 Then Throw New SqlErr("Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32).", 217)
            ExecList(list, f, Nothing)
        Finally
            Depth -= 1
        End Try
    End Sub

    ''' <summary>Runs the table's AFTER INSERT trigger with the n rows just inserted as the table "inserted".</summary>
    Private Sub FireInsert(ti As TableInfo, n As Integer)
        Dim tb = Triggers(ti.Name.ToLowerInvariant())
        NonQuery($"CREATE TEMP TABLE inserted AS SELECT * FROM {ti.SqlName} WHERE rowid > (SELECT max(rowid) FROM {ti.SqlName}) - {n}", Nothing, Nothing)
        LoadTable("inserted", True)
        Try
            ' Row counts of the trigger's statements are never sent, as under SET NOCOUNT ON,
            ' whereas SQL Server sends them unless the trigger turns NOCOUNT on.
            Nested(tb.StatementList.Statements, New Frame With {.InProc = True, .NoCount = True})
        Finally
            Tables.Remove("inserted")
            NonQuery("DROP TABLE temp.inserted", Nothing, Nothing)
        End Try
    End Sub

    Private Function ExecProc(es As ExecuteSpecification, f As Frame) As Integer
        Dim pr = CType(es.ExecutableEntity, ExecutableProcedureReference)
        If pr.ProcedureReference.ProcedureReference Is Nothing Then Throw New SqlErr("EXEC @variable is not supported by this server.")
        Dim args As New List(Of Arg)
        For Each p In pr.Parameters
            Dim a As New Arg With {.Name = p.Variable?.Name, .IsOut = p.IsOutput}
            If TypeOf p.ParameterValue Is ColumnReferenceExpression Then
                Dim c = CType(p.ParameterValue, ColumnReferenceExpression)
                If c.ColumnType = ColumnType.Regular AndAlso c.MultiPartIdentifier.Count = 1 Then
                    a.Value = c.MultiPartIdentifier.Identifiers(0).Value : a.T = New TType("nvarchar")
                End If
            Else
                If a.IsOut AndAlso TypeOf p.ParameterValue Is VariableReference Then a.Target = CType(p.ParameterValue, VariableReference).Name
                Dim tx = NewTx(f)
                Dim x = tx.Ex(p.ParameterValue, New Scope())
                a.Value = Query("SELECT " & x.Sql, tx, f)(0)(0) : a.T = x.T
            End If
            args.Add(a)
        Next
        Return CallProc(Key(pr.ProcedureReference.ProcedureReference.Name), args, f)
    End Function

    Public Function CallProc(k As String, args As List(Of Arg), caller As Frame) As Integer
        Dim p As ProcedureStatementBody = Nothing
        If Not Procs.TryGetValue(k.ToLowerInvariant(), p) Then Throw New SqlErr($"Could not find stored procedure '{k}'.", 2812)
        Dim f As New Frame With {.InProc = True, .NoCount = caller IsNot Nothing AndAlso caller.NoCount}
        Dim used As New HashSet(Of Arg)
        For i = 0 To p.Parameters.Count - 1
            Dim pp = p.Parameters(i)
            Dim pname = pp.VariableName.Value
            Dim t = Tx.TypeOfRef(pp.DataType, 1)
            Dim a = args.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals(pname, StringComparison.OrdinalIgnoreCase))
            If a Is Nothing AndAlso i < args.Count AndAlso args(i).Name Is Nothing Then a = args(i)
            If a IsNot Nothing Then used.Add(a)
            If a IsNot Nothing Then
                f.Vars(pname) = New Var(t, Fn.Convert(a.Value, t, a.T))
            ElseIf pp.Value IsNot Nothing Then
                f.Vars(pname) = New Var(t, Eval(pp.Value, f, t))
            ElseIf a IsNot Nothing AndAlso a.IsOut Then
                f.Vars(pname) = New Var(t, Nothing)
            Else
                Throw New SqlErr($"Procedure or function '{p.ProcedureReference.Name.BaseIdentifier.Value}' expects parameter '{pname}', which was not supplied.", 201)
            End If
            If a IsNot Nothing Then a.OutType = t : a.Name = If(a.Name, pname)
        Next
        Dim extra = args.FirstOrDefault(Function(a) Not used.Contains(a))
        If extra IsNot Nothing Then Throw New SqlErr($"{If(extra.Name, "An argument")} is not a parameter for procedure {p.ProcedureReference.Name.BaseIdentifier.Value}.", 8145)
        Nested(p.StatementList.Statements, f)
        ' Values are copied back for any argument marked OUTPUT without checking that the
        ' parameter was declared OUTPUT, which SQL Server rejects with an error.
        For Each a In args.Where(Function(x) x.IsOut)
            a.OutValue = f.Vars(a.Name).V
            If a.Target IsNot Nothing Then SetVar(caller, a.Target, a.OutValue, a.OutType)
        Next
        Return If(Fn.IsNull(f.Ret), 0, CInt(Fn.ToDbl(f.Ret)))
    End Function

    Private Function CallFunc(k As String, args As Object()) As Object
        Dim fb = Funcs(k)
        Dim f As New Frame With {.IsFunc = True, .NoCount = True}
        For i = 0 To fb.Parameters.Count - 1
            Dim pp = fb.Parameters(i)
            Dim t = Tx.TypeOfRef(pp.DataType, 1)
            ' Omitted trailing arguments take the parameter's default and extra ones are ignored,
            ' whereas SQL Server requires every argument of a scalar function, with the DEFAULT
            ' keyword for defaults.
            f.Vars(pp.VariableName.Value) = New Var(t, If(i < args.Length, Fn.Convert(args(i), t), If(pp.Value IsNot Nothing, Eval(pp.Value, f, t), Nothing)))
        Next
        Nested(fb.StatementList.Statements, f)
        Return ToLite(Fn.Convert(f.Ret, FuncType(k)))
    End Function
End Class
