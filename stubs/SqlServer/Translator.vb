' Stand-in for Microsoft SQL Server for MIBENIA's tests and runs.
' Turns T-SQL statements (ScriptDom trees) into SQLite text, keeping track of T-SQL types.
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Public Class Col
    Public Name As String
    Public T As TType
    Sub New(name As String, t As TType)
        Me.Name = name : Me.T = t
    End Sub
End Class

Public Class TableInfo
    Public Name As String
    Public SqlName As String
    Public Cols As New List(Of Col)
    Public Identity As String
    Public Computed As New List(Of String)
    Function Find(name As String) As Col
        Return Cols.FirstOrDefault(Function(c) c.Name.Equals(name, StringComparison.OrdinalIgnoreCase))
    End Function
End Class

Public Class Src
    Public AliasName As String
    Public Table As String
    Public Info As TableInfo
    Public Cols As List(Of Col)
End Class

Public Class Scope
    Public Srcs As New List(Of Src)
    Public Parent As Scope
    Public OutCols As List(Of Col)
End Class

Public Structure X
    Public Sql As String
    Public T As TType
    Public Name As String
    Sub New(sql As String, t As TType, Optional name As String = "")
        Me.Sql = sql : Me.T = t : Me.Name = name
    End Sub
End Structure

Public Class QResult
    Public Sql As String
    Public Cols As New List(Of Col)
    Public Assign As New List(Of String)
End Class

Public Class Tx
    Public Params As New List(Of String)
    Private ReadOnly E As Engine
    Private ReadOnly VarType As Func(Of String, TType)

    Sub New(engine As Engine, varType As Func(Of String, TType))
        E = engine : Me.VarType = varType
    End Sub

    Public Shared Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function
    Shared Function Lit(s As String) As String
        Return If(s Is Nothing, "NULL", "'" & s.Replace("'", "''") & "'")
    End Function

    Function Param(name As String) As String
        Dim k = name.ToLowerInvariant()
        Dim i = Params.IndexOf(k)
        If i < 0 Then Params.Add(k) : i = Params.Count - 1
        Return "@p" & i
    End Function

    Shared Function TypeOfRef(d As DataTypeReference, Optional defLen As Integer = 1) As TType
        If TypeOf d Is SqlDataTypeReference Then
            Dim r = CType(d, SqlDataTypeReference)
            Dim t = New TType(r.SqlDataTypeOption.ToString())
            Dim ps = r.Parameters.Select(Function(p) If(TypeOf p Is MaxLiteral, -1, CInt(Val(p.Value)))).ToList()
            If t.Name = "decimal" Then
                If ps.Count > 0 Then t.Prec = ps(0)
                If ps.Count > 1 Then t.Scale = ps(1)
            ElseIf ps.Count > 0 Then
                t.Len = ps(0)
            ElseIf t.IsStr AndAlso t.Name <> "text" AndAlso t.Name <> "ntext" AndAlso t.Name <> "uniqueidentifier" Then
                t.Len = defLen
            End If
            Return t
        End If
        Return New TType(d.Name.BaseIdentifier.Value)
    End Function

    Shared Function IntT() As TType
        Return New TType("int")
    End Function
    Shared Function StrT(Optional len As Integer = 8000) As TType
        Return New TType("varchar", len)
    End Function

    ' ---------------- queries ----------------

    Function Query(qe As QueryExpression, parent As Scope) As QResult
        Dim r As QResult
        If TypeOf qe Is QuerySpecification Then
            r = Spec(CType(qe, QuerySpecification), parent)
        ElseIf TypeOf qe Is QueryParenthesisExpression Then
            r = Query(CType(qe, QueryParenthesisExpression).QueryExpression, parent)
            If qe.OrderByClause IsNot Nothing Then r.Sql = "SELECT * FROM (" & r.Sql & ")"
        ElseIf TypeOf qe Is BinaryQueryExpression Then
            Dim b = CType(qe, BinaryQueryExpression)
            Dim a = Query(b.FirstQueryExpression, parent), c = Query(b.SecondQueryExpression, parent)
            Dim op = b.BinaryQueryExpressionType.ToString().ToUpperInvariant() & If(b.All, " ALL", "")
            r = New QResult With {.Sql = Wrap(a.Sql, b.FirstQueryExpression) & " " & op & " " & Wrap(c.Sql, b.SecondQueryExpression)}
            For i = 0 To a.Cols.Count - 1
                r.Cols.Add(New Col(a.Cols(i).Name, TType.Merge(a.Cols(i).T, If(i < c.Cols.Count, c.Cols(i).T, Nothing))))
            Next
        Else
            Throw New SqlErr("Unsupported query: " & qe.GetType().Name)
        End If
        If Not TypeOf qe Is QuerySpecification Then
            If qe.OrderByClause IsNot Nothing Then
                Dim obs As New List(Of String)
                For Each o In qe.OrderByClause.OrderByElements
                    Dim idx = -1
                    If TypeOf o.Expression Is IntegerLiteral Then
                        idx = CInt(CType(o.Expression, IntegerLiteral).Value) - 1
                    ElseIf TypeOf o.Expression Is ColumnReferenceExpression Then
                        Dim n = CType(o.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value
                        idx = r.Cols.FindIndex(Function(c) c.Name.Equals(n, StringComparison.OrdinalIgnoreCase))
                    End If
                    If idx < 0 Then Throw New SqlErr("ORDER BY items must appear in the select list if the statement contains a UNION operator.", 104)
                    obs.Add((idx + 1).ToString() & If(o.SortOrder = SortOrder.Descending, " DESC", ""))
                Next
                r.Sql &= " ORDER BY " & String.Join(", ", obs)
            End If
        End If
        Return r
    End Function

    Private Function Wrap(sql As String, qe As QueryExpression) As String
        If TypeOf qe Is QuerySpecification AndAlso qe.OrderByClause Is Nothing AndAlso CType(qe, QuerySpecification).TopRowFilter Is Nothing Then Return sql
        If TypeOf qe Is BinaryQueryExpression AndAlso qe.OrderByClause Is Nothing Then Return sql
        Return "SELECT * FROM (" & sql & ")"
    End Function

    Function Spec(qs As QuerySpecification, parent As Scope) As QResult
        Dim s As New Scope With {.Parent = parent}
        Dim r As New QResult
        Dim from = ""
        If qs.FromClause IsNot Nothing Then from = " FROM " & String.Join(", ", qs.FromClause.TableReferences.Select(Function(t) FromRef(t, s)))
        Dim items As New List(Of String)
        For Each el In qs.SelectElements
            If TypeOf el Is SelectSetVariable Then
                Dim sv = CType(el, SelectSetVariable)
                Dim x = Ex(sv.Expression, s)
                items.Add(x.Sql & " AS " & Q("v" & r.Assign.Count))
                r.Assign.Add(sv.Variable.Name)
            ElseIf TypeOf el Is SelectStarExpression Then
                Dim st = CType(el, SelectStarExpression)
                Dim qual = st.Qualifier?.Identifiers.Last().Value
                Dim srcs = s.Srcs.Where(Function(x) qual Is Nothing OrElse x.AliasName.Equals(qual, StringComparison.OrdinalIgnoreCase)).ToList()
                ' The fallback to the table name lets T.* match a table that was given an alias.
                ' SQL Server accepts only the alias there and raises error 107 for the table name.
                If srcs.Count = 0 Then srcs = s.Srcs.Where(Function(x) x.Table.Equals(qual, StringComparison.OrdinalIgnoreCase)).ToList()
                If srcs.Count = 0 Then Throw New SqlErr($"The column prefix '{qual}' does not match with a table name or alias name used in the query.", 107)
                For Each sr In srcs
                    For Each c In sr.Cols
                        items.Add(Q(sr.AliasName) & "." & Q(c.Name) & " AS " & Q(c.Name))
                        r.Cols.Add(c)
                    Next
                Next
            Else
                Dim ss = CType(el, SelectScalarExpression)
                Dim x = Ex(ss.Expression, s)
                Dim name = If(ss.ColumnName IsNot Nothing, ss.ColumnName.Value, x.Name)
                items.Add(x.Sql & If(name <> "", " AS " & Q(name), ""))
                r.Cols.Add(New Col(name, x.T))
            End If
        Next
        s.OutCols = r.Cols
        Dim sb As New Text.StringBuilder("SELECT ")
        If qs.UniqueRowFilter = UniqueRowFilter.Distinct Then sb.Append("DISTINCT ")
        sb.Append(String.Join(", ", items)).Append(from)
        If qs.WhereClause IsNot Nothing Then sb.Append(" WHERE ").Append(Pred(qs.WhereClause.SearchCondition, s))
        If qs.GroupByClause IsNot Nothing Then
            ' Every grouping item is cast to ExpressionGroupingSpecification. ROLLUP, CUBE or
            ' GROUPING SETS, which SQL Server accepts, therefore end in an InvalidCastException
            ' here.
            sb.Append(" GROUP BY ").Append(String.Join(", ", qs.GroupByClause.GroupingSpecifications.Select(
                Function(g) Ex(CType(g, ExpressionGroupingSpecification).Expression, s).Sql)))
        End If
        If qs.HavingClause IsNot Nothing Then sb.Append(" HAVING ").Append(Pred(qs.HavingClause.SearchCondition, s))
        If qs.OrderByClause IsNot Nothing Then
            sb.Append(" ORDER BY ").Append(String.Join(", ", qs.OrderByClause.OrderByElements.Select(
                Function(o) OrderItem(o.Expression, s) & If(o.SortOrder = SortOrder.Descending, " DESC", ""))))
        End If
        ' TOP is rendered only as LIMIT with its count. PERCENT and WITH TIES are not read, so TOP
        ' (10) PERCENT returns 10 rows here, whereas SQL Server returns ten percent of the rows.
        If qs.TopRowFilter IsNot Nothing Then sb.Append(" LIMIT ").Append(Ex(qs.TopRowFilter.Expression, s).Sql)
        r.Sql = sb.ToString()
        Return r
    End Function

    Private Function OrderItem(e As ScalarExpression, s As Scope) As String
        If TypeOf e Is ColumnReferenceExpression Then
            Dim ids = CType(e, ColumnReferenceExpression).MultiPartIdentifier.Identifiers
            If ids.Count = 1 AndAlso s.OutCols.Any(Function(c) c.Name.Equals(ids(0).Value, StringComparison.OrdinalIgnoreCase)) Then Return Q(ids(0).Value)
        End If
        Return Ex(e, s).Sql
    End Function

    Function FromRef(t As TableReference, s As Scope) As String
        If TypeOf t Is NamedTableReference Then
            Dim n = CType(t, NamedTableReference)
            Dim baseName = n.SchemaObject.BaseIdentifier.Value
            Dim al = If(n.Alias?.Value, baseName)
            Dim src = E.Source(n.SchemaObject, Me)
            s.Srcs.Add(New Src With {.AliasName = al, .Table = baseName, .Info = src.Item3, .Cols = src.Item2})
            Return src.Item1 & " AS " & Q(al)
        ElseIf TypeOf t Is QueryDerivedTable Then
            Dim d = CType(t, QueryDerivedTable)
            Dim r = Query(d.QueryExpression, s.Parent)
            Dim cols = r.Cols
            If d.Columns.Count > 0 Then cols = cols.Select(Function(c, i) New Col(d.Columns(i).Value, c.T)).ToList()
            Dim al = d.Alias.Value
            s.Srcs.Add(New Src With {.AliasName = al, .Table = al, .Cols = cols})
            If d.Columns.Count > 0 Then
                Return Renamed(r, cols) & " AS " & Q(al)
            End If
            Return "(" & r.Sql & ") AS " & Q(al)
        ElseIf TypeOf t Is QualifiedJoin Then
            Dim j = CType(t, QualifiedJoin)
            Dim l = FromRef(j.FirstTableReference, s), r = FromRef(j.SecondTableReference, s)
            Dim k = Select1(j.QualifiedJoinType)
            Return l & k & r & " ON " & Pred(j.SearchCondition, s)
        ElseIf TypeOf t Is JoinParenthesisTableReference Then
            Return "(" & FromRef(CType(t, JoinParenthesisTableReference).Join, s) & ")"
        End If
        ' CROSS JOIN, CROSS APPLY and OUTER APPLY arrive as other table reference types and end in
        ' this error, though SQL Server supports them.
        Throw New SqlErr("Unsupported table source: " & t.GetType().Name)
    End Function

    ''' <summary>A query whose columns get the names of a column list (derived table or view).</summary>
    Shared Function Renamed(r As QResult, cols As List(Of Col)) As String
        Return "(SELECT " & String.Join(", ", r.Cols.Select(Function(c, i) "__r." & Q(c.Name) & " AS " & Q(cols(i).Name))) & " FROM (" & r.Sql & ") AS __r)"
    End Function

    Private Shared Function Select1(k As QualifiedJoinType) As String
        Select Case k
            Case QualifiedJoinType.LeftOuter : Return " LEFT JOIN "
            Case QualifiedJoinType.RightOuter : Return " RIGHT JOIN "
            Case QualifiedJoinType.FullOuter : Return " FULL JOIN "
            Case Else : Return " INNER JOIN "
        End Select
    End Function

    ' ---------------- DML ----------------

    Function Insert(ins As InsertSpecification, ByRef info As TableInfo) As String
        info = E.Table(CType(ins.Target, NamedTableReference).SchemaObject)
        Dim ti = info
        Dim cols As List(Of Col)
        If ins.Columns.Count > 0 Then
            cols = ins.Columns.Select(Function(c)
                                          Dim n = c.MultiPartIdentifier.Identifiers.Last().Value
                                          Dim cc = ti.Find(n)
                                          If cc Is Nothing Then Throw New SqlErr($"Invalid column name '{n}'.", 207)
                                          Return cc
                                      End Function).ToList()
        Else
            cols = ti.Cols.Where(Function(c) Not c.Name.Equals(ti.Identity, StringComparison.OrdinalIgnoreCase) AndAlso Not ti.Computed.Contains(c.Name)).ToList()
        End If
        Dim head = "INSERT INTO " & ti.SqlName & " (" & String.Join(", ", cols.Select(Function(c) Q(c.Name))) & ") "
        If TypeOf ins.InsertSource Is ValuesInsertSource Then
            Dim v = CType(ins.InsertSource, ValuesInsertSource)
            Dim rows = v.RowValues.Select(Function(rv)
                                              ' This one message, about fewer columns than values,
                                              ' is raised whichever side is longer. SQL Server
                                              ' words the case of too few values differently.
                                              If rv.ColumnValues.Count <> cols.Count Then Throw New SqlErr("There are fewer columns in the INSERT statement than values specified in the VALUES clause.", 109)
                                              ' Each value is built in an empty scope. A DEFAULT
                                              ' keyword in VALUES is not among the expressions Ex
                                              ' handles, so it fails here, though SQL Server fills
                                              ' in the column's default.
                                              Return "(" & String.Join(", ", rv.ColumnValues.Select(Function(x, i) Coerce(Ex(x, New Scope()), cols(i).T))) & ")"
                                          End Function)
            Return head & "VALUES " & String.Join(", ", rows)
        End If
        If TypeOf ins.InsertSource Is SelectInsertSource Then
            Dim r = Query(CType(ins.InsertSource, SelectInsertSource).Select, Nothing)
            If r.Cols.Count <> cols.Count Then Throw New SqlErr("The select list for the INSERT statement contains a different number of items than the insert list.", 120)
            Return "WITH __s(" & String.Join(", ", cols.Select(Function(c, i) "c" & i)) & ") AS (" & r.Sql & ") " & head &
                "SELECT " & String.Join(", ", cols.Select(Function(c, i) Coerce(New X("c" & i, r.Cols(i).T), c.T))) & " FROM __s"
        End If
        Throw New SqlErr("Unsupported INSERT source.")
    End Function

    Private Function Coerce(x As X, t As TType) As String
        If x.Sql = "NULL" OrElse t Is Nothing Then Return x.Sql
        If x.T IsNot Nothing AndAlso t.IsInt AndAlso x.T.IsInt AndAlso t.Name <> "bit" Then Return x.Sql
        Return "tsql_to(" & x.Sql & ", " & Lit(t.ToString()) & ")"
    End Function

    ''' <summary>
    ''' Only the target, SET, FROM and WHERE parts are read. TOP and OUTPUT on the UPDATE are
    ''' ignored here, unlike SQL Server.
    ''' </summary>
    Function Update(u As UpdateSpecification) As String
        Dim tgt = CType(u.Target, NamedTableReference)
        Dim baseName = tgt.SchemaObject.BaseIdentifier.Value
        Dim s As New Scope
        If u.FromClause Is Nothing Then
            Dim info = E.Table(tgt.SchemaObject)
            Dim al = If(tgt.Alias?.Value, baseName)
            s.Srcs.Add(New Src With {.AliasName = al, .Table = baseName, .Info = info, .Cols = info.Cols})
            Dim sets = SetList(u.SetClauses, s, info, Nothing)
            Return "UPDATE " & info.SqlName & " AS " & Q(al) & " SET " & String.Join(", ", sets) &
                If(u.WhereClause IsNot Nothing, " WHERE " & Pred(u.WhereClause.SearchCondition, s), "")
        End If
        Dim from As String = Nothing
        Dim tsrc = JoinTarget(u.FromClause, tgt, s, from)
        Dim vals As New List(Of String)
        Dim sets2 = SetList(u.SetClauses, s, tsrc.Info, vals)
        Return "UPDATE " & tsrc.Info.SqlName & " SET " & String.Join(", ", sets2) & " FROM (SELECT " & Q(tsrc.AliasName) & ".rowid AS __rid" &
            String.Concat(vals.Select(Function(v, i) ", " & v & " AS __v" & i)) & " FROM " & from &
            If(u.WhereClause IsNot Nothing, " WHERE " & Pred(u.WhereClause.SearchCondition, s), "") & ") AS __u WHERE " & tsrc.Info.SqlName & ".rowid = __u.__rid"
    End Function

    Private Function FindTarget(s As Scope, tgt As NamedTableReference) As Src
        Dim n = tgt.SchemaObject.BaseIdentifier.Value
        Dim r = s.Srcs.FirstOrDefault(Function(x) x.AliasName.Equals(n, StringComparison.OrdinalIgnoreCase) AndAlso x.Info IsNot Nothing)
        If r Is Nothing Then r = s.Srcs.FirstOrDefault(Function(x) x.Info IsNot Nothing AndAlso x.Table.Equals(n, StringComparison.OrdinalIgnoreCase))
        Return r
    End Function

    Private Function SetList(clauses As IList(Of SetClause), s As Scope, info As TableInfo, vals As List(Of String)) As List(Of String)
        Dim r As New List(Of String)
        For Each sc In clauses
            If Not TypeOf sc Is AssignmentSetClause Then Throw New SqlErr("Unsupported SET clause.")
            Dim a = CType(sc, AssignmentSetClause)
            ' SQL Server accepts SET @v = expression in an UPDATE to assign a variable; this stub
            ' refuses it.
            If a.Column Is Nothing Then Throw New SqlErr("SET @variable in UPDATE is not supported by this server.")
            Dim n = a.Column.MultiPartIdentifier.Identifiers.Last().Value
            Dim c = info.Find(n)
            If c Is Nothing Then Throw New SqlErr($"Invalid column name '{n}'.", 207)
            Dim x = Ex(a.NewValue, s)
            If vals Is Nothing Then
                r.Add(Q(c.Name) & " = " & Coerce(x, c.T))
            Else
                vals.Add(x.Sql)
                r.Add(Q(c.Name) & " = " & Coerce(New X("__u.__v" & (vals.Count - 1), x.T), c.T))
            End If
        Next
        Return r
    End Function

    ''' <summary>The FROM list of an UPDATE ... FROM, with the target table added when the list
    ''' does not name it; returns the target's source.</summary>
    Private Function JoinTarget(ByVal fc As FromClause, ByVal tgt As NamedTableReference, ByVal s As Scope, ByRef from As String) As Src
        from = String.Join(", ", fc.TableReferences.Select(Function(t) FromRef(t, s)))
        Dim tsrc = FindTarget(s, tgt)
        If tsrc Is Nothing Then
            Dim baseName = tgt.SchemaObject.BaseIdentifier.Value, info = E.Table(tgt.SchemaObject)
            tsrc = New Src With {.AliasName = baseName, .Table = baseName, .Info = info, .Cols = info.Cols}
            s.Srcs.Add(tsrc)
            from = info.SqlName & " AS " & Q(baseName) & ", " & from
        End If
        Return tsrc
    End Function

    Function Delete(d As DeleteSpecification) As String
        Dim tgt = CType(d.Target, NamedTableReference)
        Dim baseName = tgt.SchemaObject.BaseIdentifier.Value
        Dim s As New Scope
        Dim info = E.Table(tgt.SchemaObject)
        s.Srcs.Add(New Src With {.AliasName = baseName, .Table = baseName, .Info = info, .Cols = info.Cols})
        ' Only the target and WHERE are used. A second FROM with joins, TOP and OUTPUT are not
        ' read here, where SQL Server applies them.
        Return "DELETE FROM " & info.SqlName & " AS " & Q(baseName) & If(d.WhereClause IsNot Nothing, " WHERE " & Pred(d.WhereClause.SearchCondition, s), "")
    End Function

    ' ---------------- predicates ----------------

    Function Pred(b As BooleanExpression, s As Scope) As String
        If TypeOf b Is BooleanComparisonExpression Then
            Dim c = CType(b, BooleanComparisonExpression)
            Return Cmp(Ex(c.FirstExpression, s), CmpOp(c.ComparisonType), Ex(c.SecondExpression, s))
        ElseIf TypeOf b Is BooleanBinaryExpression Then
            Dim c = CType(b, BooleanBinaryExpression)
            Return "(" & Pred(c.FirstExpression, s) & If(c.BinaryExpressionType = BooleanBinaryExpressionType.And, " AND ", " OR ") & Pred(c.SecondExpression, s) & ")"
        ElseIf TypeOf b Is BooleanNotExpression Then
            Return "(NOT " & Pred(CType(b, BooleanNotExpression).Expression, s) & ")"
        ElseIf TypeOf b Is BooleanParenthesisExpression Then
            Return "(" & Pred(CType(b, BooleanParenthesisExpression).Expression, s) & ")"
        ElseIf TypeOf b Is BooleanIsNullExpression Then
            Dim c = CType(b, BooleanIsNullExpression)
            Return "(" & Ex(c.Expression, s).Sql & If(c.IsNot, " IS NOT NULL)", " IS NULL)")
        ElseIf TypeOf b Is BooleanTernaryExpression Then
            Dim c = CType(b, BooleanTernaryExpression)
            Dim a = Ex(c.FirstExpression, s), lo = Ex(c.SecondExpression, s), hi = Ex(c.ThirdExpression, s)
            Dim a2 = CoerceTo(lo, a).Sql
            If IsStrCmp(a, lo) Then a2 = "(" & a2 & ") COLLATE TSQL"
            Return "(" & a2 & If(c.TernaryExpressionType = BooleanTernaryExpressionType.NotBetween, " NOT BETWEEN ", " BETWEEN ") & CoerceTo(a, lo).Sql & " AND " & CoerceTo(a, hi).Sql & ")"
        ElseIf TypeOf b Is InPredicate Then
            Dim c = CType(b, InPredicate)
            Dim a = Ex(c.Expression, s)
            Dim lst As String
            If c.Subquery IsNot Nothing Then
                lst = Query(c.Subquery.QueryExpression, s).Sql
            Else
                lst = String.Join(", ", c.Values.Select(Function(v) CoerceTo(a, Ex(v, s)).Sql))
            End If
            Return "(" & If(a.T IsNot Nothing AndAlso a.T.IsStr, "(" & a.Sql & ") COLLATE TSQL", a.Sql) & If(c.NotDefined, " NOT IN (", " IN (") & lst & "))"
        ElseIf TypeOf b Is LikePredicate Then
            Dim c = CType(b, LikePredicate)
            Return "(" & Ex(c.FirstExpression, s).Sql & If(c.NotDefined, " NOT LIKE ", " LIKE ") & Ex(c.SecondExpression, s).Sql &
                If(c.EscapeExpression IsNot Nothing, " ESCAPE " & Ex(c.EscapeExpression, s).Sql, "") & ")"
        ElseIf TypeOf b Is ExistsPredicate Then
            Return "(EXISTS (" & Query(CType(b, ExistsPredicate).Subquery.QueryExpression, s).Sql & "))"
        End If
        Throw New SqlErr("Unsupported condition: " & b.GetType().Name)
    End Function

    Private Shared Function CmpOp(t As BooleanComparisonType) As String
        Select Case t
            Case BooleanComparisonType.Equals : Return "="
            Case BooleanComparisonType.GreaterThan : Return ">"
            Case BooleanComparisonType.LessThan : Return "<"
            Case BooleanComparisonType.GreaterThanOrEqualTo, BooleanComparisonType.NotLessThan : Return ">="
            Case BooleanComparisonType.LessThanOrEqualTo, BooleanComparisonType.NotGreaterThan : Return "<="
            Case Else : Return "<>"
        End Select
    End Function

    Private Shared Function IsStrCmp(a As X, b As X) As Boolean
        Dim sa = a.T IsNot Nothing AndAlso a.T.IsStr, sb = b.T IsNot Nothing AndAlso b.T.IsStr
        Dim oa = a.T IsNot Nothing AndAlso Not a.T.IsStr, ob = b.T IsNot Nothing AndAlso Not b.T.IsStr
        Return (sa OrElse sb) AndAlso Not oa AndAlso Not ob
    End Function

    ''' <summary>b converted to a's type where SQL Server would convert it (dates, numbers from strings).</summary>
    Private Function CoerceTo(a As X, b As X) As X
        If a.T Is Nothing OrElse b.Sql = "NULL" Then Return b
        If a.T.IsDate AndAlso (b.T Is Nothing OrElse Not b.T.IsDate) Then Return New X("tsql_to(" & b.Sql & ", 'datetime', 1)", a.T)
        If a.T.IsNum AndAlso b.T IsNot Nothing AndAlso b.T.IsStr Then Return New X("tsql_to(" & b.Sql & ", " & Lit(a.T.ToString()) & ", 1)", a.T)
        Return b
    End Function

    Function Cmp(a As X, op As String, b As X) As String
        Dim a2 = CoerceTo(b, a), b2 = CoerceTo(a, b)
        If IsStrCmp(a, b) Then Return "((" & a2.Sql & ") " & op & " (" & b2.Sql & ") COLLATE TSQL)"
        Return "(" & a2.Sql & " " & op & " " & b2.Sql & ")"
    End Function

    ' ---------------- expressions ----------------

    Function Ex(e As ScalarExpression, s As Scope) As X
        Select Case True
            Case TypeOf e Is ColumnReferenceExpression : Return ColRef(CType(e, ColumnReferenceExpression), s)
            Case TypeOf e Is IntegerLiteral
                Dim v = CType(e, IntegerLiteral).Value
                ' SQL Server types an integer literal above the int range as decimal, not as
                ' bigint as here.
                Return New X(v, New TType(If(CDec(v) > Integer.MaxValue, "bigint", "int")))
            Case TypeOf e Is NumericLiteral
                Dim v = CType(e, NumericLiteral).Value
                Dim sc = If(v.Contains("."), v.Length - v.IndexOf("."c) - 1, 0)
                If v.StartsWith(".") Then v = "0" & v
                Return New X(v, New TType("decimal", 0, Math.Max(v.Replace(".", "").TrimStart("0"c).Length, sc + 1), sc))
            Case TypeOf e Is StringLiteral
                Dim l = CType(e, StringLiteral)
                Return New X(Lit(l.Value), New TType(If(l.IsNational, "nvarchar", "varchar"), Math.Max(1, l.Value.Length)))
            Case TypeOf e Is NullLiteral : Return New X("NULL", Nothing)
            Case TypeOf e Is VariableReference
                Dim n = CType(e, VariableReference).Name
                Return New X(Param(n), VarType(n))
            Case TypeOf e Is ParenthesisExpression
                Dim x = Ex(CType(e, ParenthesisExpression).Expression, s)
                Return New X("(" & x.Sql & ")", x.T, x.Name)
            Case TypeOf e Is UnaryExpression
                Dim u = CType(e, UnaryExpression)
                Dim x = Ex(u.Expression, s)
                Return New X(If(u.UnaryExpressionType = UnaryExpressionType.Negative, "-", "") & x.Sql, x.T)
            Case TypeOf e Is BinaryExpression
                Dim b = CType(e, BinaryExpression)
                Return Arith(Ex(b.FirstExpression, s), Ex(b.SecondExpression, s), b.BinaryExpressionType)
            Case TypeOf e Is FunctionCall : Return Fun(CType(e, FunctionCall), s)
            Case TypeOf e Is LeftFunctionCall
                Dim p = CType(e, LeftFunctionCall).Parameters
                ' The result is typed varchar(8000) whatever the input, while SQL Server keeps
                ' nvarchar for an nvarchar argument.
                Return New X("tsql_left(" & Ex(p(0), s).Sql & ", " & Ex(p(1), s).Sql & ")", StrT())
            Case TypeOf e Is RightFunctionCall
                Dim p = CType(e, RightFunctionCall).Parameters
                Return New X("tsql_right(" & Ex(p(0), s).Sql & ", " & Ex(p(1), s).Sql & ")", StrT())
            Case TypeOf e Is CastCall
                Dim c = CType(e, CastCall)
                Return Conv(TypeOfRef(c.DataType, 30), Ex(c.Parameter, s), Nothing, s)
            Case TypeOf e Is ConvertCall
                Dim c = CType(e, ConvertCall)
                Return Conv(TypeOfRef(c.DataType, 30), Ex(c.Parameter, s), c.Style, s)
            Case TypeOf e Is SearchedCaseExpression
                Dim c = CType(e, SearchedCaseExpression)
                Dim t As TType = Nothing
                Dim sb As New Text.StringBuilder("CASE")
                For Each w In c.WhenClauses
                    Dim th = Ex(w.ThenExpression, s)
                    t = TType.Merge(t, th.T)
                    sb.Append(" WHEN ").Append(Pred(w.WhenExpression, s)).Append(" THEN ").Append(th.Sql)
                Next
                If c.ElseExpression IsNot Nothing Then
                    Dim el = Ex(c.ElseExpression, s)
                    t = TType.Merge(t, el.T)
                    sb.Append(" ELSE ").Append(el.Sql)
                End If
                Return New X(sb.Append(" END").ToString(), t)
            Case TypeOf e Is SimpleCaseExpression
                Dim c = CType(e, SimpleCaseExpression)
                Dim inp = Ex(c.InputExpression, s)
                Dim t As TType = Nothing
                Dim sb As New Text.StringBuilder("CASE")
                For Each w In c.WhenClauses
                    Dim th = Ex(w.ThenExpression, s)
                    t = TType.Merge(t, th.T)
                    sb.Append(" WHEN ").Append(Cmp(inp, "=", Ex(w.WhenExpression, s))).Append(" THEN ").Append(th.Sql)
                Next
                If c.ElseExpression IsNot Nothing Then
                    Dim el = Ex(c.ElseExpression, s)
                    t = TType.Merge(t, el.T)
                    sb.Append(" ELSE ").Append(el.Sql)
                End If
                Return New X(sb.Append(" END").ToString(), t)
            Case TypeOf e Is NullIfExpression
                Dim c = CType(e, NullIfExpression)
                Dim a = Ex(c.FirstExpression, s), b = Ex(c.SecondExpression, s)
                Return New X("nullif(" & a.Sql & ", " & CoerceTo(a, b).Sql & ")", a.T)
            Case TypeOf e Is ScalarSubquery
                Dim r = Query(CType(e, ScalarSubquery).QueryExpression, s)
                Return New X("(" & r.Sql & ")", If(r.Cols.Count > 0, r.Cols(0).T, Nothing))
        End Select
        ' Real literals such as 1E5, money literals such as $5, binary literals and DEFAULT all
        ' reach this error, though SQL Server accepts them.
        Throw New SqlErr("Unsupported expression: " & e.GetType().Name)
    End Function

    Private Function ColRef(c As ColumnReferenceExpression, s As Scope) As X
        If c.ColumnType = ColumnType.Wildcard Then Return New X("*", Nothing)
        Dim ids = c.MultiPartIdentifier.Identifiers
        Dim col = ids.Last().Value
        Dim qual = If(ids.Count >= 2, ids(ids.Count - 2).Value, Nothing)
        For pass = 0 To 1
            Dim sc = s
            While sc IsNot Nothing
                For Each sr In sc.Srcs
                    If qual IsNot Nothing Then
                        ' On the second pass a qualifier may match the table name even when the
                        ' source has an alias. SQL Server rejects such a reference once an alias
                        ' is given.
                        Dim nm = If(pass = 0, sr.AliasName, sr.Table)
                        If Not nm.Equals(qual, StringComparison.OrdinalIgnoreCase) Then Continue For
                    End If
                    Dim cc = sr.Cols.FirstOrDefault(Function(x) x.Name.Equals(col, StringComparison.OrdinalIgnoreCase))
                    ' The first source in scope order that has the column wins. An unqualified
                    ' name present in two joined tables therefore binds silently here, where SQL
                    ' Server raises an ambiguous column name error.
                    If cc IsNot Nothing Then Return New X(If(sr.AliasName = "", "", Q(sr.AliasName) & ".") & Q(cc.Name), cc.T, col)
                    If qual IsNot Nothing AndAlso pass = 0 Then Throw New SqlErr($"Invalid column name '{col}'.", 207)
                Next
                sc = sc.Parent
            End While
            If qual Is Nothing Then Exit For
        Next
        If qual Is Nothing AndAlso s.OutCols IsNot Nothing AndAlso s.OutCols.Any(Function(x) x.Name.Equals(col, StringComparison.OrdinalIgnoreCase)) Then Return New X(Q(col), Nothing, col)
        If qual IsNot Nothing Then Throw New SqlErr($"The multi-part identifier ""{String.Join(".", ids.Select(Function(i) i.Value))}"" could not be bound.", 4104)
        Throw New SqlErr($"Invalid column name '{col}'.", 207)
    End Function

    Function Arith(a As X, b As X, op As BinaryExpressionType) As X
        Dim na = a.T IsNot Nothing AndAlso a.T.IsNum, nb = b.T IsNot Nothing AndAlso b.T.IsNum
        Dim sa = a.T IsNot Nothing AndAlso a.T.IsStr, sb = b.T IsNot Nothing AndAlso b.T.IsStr
        Select Case op
            Case BinaryExpressionType.Add
                If a.T IsNot Nothing AndAlso a.T.IsDate AndAlso nb Then Return New X("tsql_dateadd('day', " & b.Sql & ", " & a.Sql & ")", a.T)
                ' Concatenation is always typed varchar, even when both sides are nvarchar. SQL
                ' Server gives nvarchar there, capped at 4000 rather than 8000.
                If sa AndAlso sb Then Return New X("(" & a.Sql & " || " & b.Sql & ")", StrT(If(a.T.Len < 0 OrElse b.T.Len < 0, -1, Math.Min(8000, a.T.Len + b.T.Len))))
                ' SQLite adds integers as 64-bit values. An int sum past 2147483647 therefore
                ' gives the larger number here, where SQL Server raises an arithmetic overflow
                ' error.
                If na AndAlso nb Then Return New X("(" & a.Sql & " + " & b.Sql & ")", NumT(a.T, b.T, op))
                Return New X("tsql_add(" & a.Sql & ", " & b.Sql & ")", If(na OrElse nb, If(na, a.T, b.T), If(sa OrElse sb, StrT(), Nothing)))
            Case BinaryExpressionType.Subtract
                If a.T IsNot Nothing AndAlso a.T.IsDate AndAlso nb Then Return New X("tsql_dateadd('day', -(" & b.Sql & "), " & a.Sql & ")", a.T)
                Return New X("(" & a.Sql & " - " & b.Sql & ")", NumT(a.T, b.T, op))
            Case BinaryExpressionType.Multiply : Return New X("(" & a.Sql & " * " & b.Sql & ")", NumT(a.T, b.T, op))
            Case BinaryExpressionType.Divide
                Dim t = NumT(a.T, b.T, op)
                If t Is Nothing Then Return New X("tsql_div(" & a.Sql & ", " & b.Sql & ")", Nothing)
                ' SQLite returns NULL when dividing by zero, while SQL Server raises a divide by
                ' zero error.
                If t.IsInt Then Return New X("(" & a.Sql & " / " & b.Sql & ")", t)
                ' Non-integer division runs in SQLite floating point. Decimal and money quotients
                ' can therefore differ in their last digits from SQL Server's exact decimal
                ' result.
                Return New X("(CAST(" & a.Sql & " AS REAL) / " & b.Sql & ")", t)
            Case Else : Return New X("(" & a.Sql & " % " & b.Sql & ")", NumT(a.T, b.T, op))
        End Select
    End Function

    Private Shared Function NumT(a As TType, b As TType, op As BinaryExpressionType) As TType
        If a Is Nothing OrElse b Is Nothing Then Return If(a, b)
        If a.IsStr Then a = b
        If b.IsStr Then b = a
        If a.IsDate OrElse b.IsDate Then Return New TType("datetime")
        If Not a.IsNum OrElse Not b.IsNum Then Return Nothing
        If a.IsInt AndAlso b.IsInt Then Return New TType(If(a.Name = "bigint" OrElse b.Name = "bigint", "bigint", "int"))
        If a.Name = "float" OrElse b.Name = "float" OrElse a.Name = "real" OrElse b.Name = "real" Then Return New TType("float")
        If (a.Name = "money" OrElse a.IsInt) AndAlso (b.Name = "money" OrElse b.IsInt) Then Return New TType("money")
        Dim sa = If(a.IsInt, 0, a.DecScale), sb = If(b.IsInt, 0, b.DecScale)
        Select Case op
            ' Precision is fixed at 38, and the scale rules are simpler than SQL Server's, which
            ' derive both from the operands' precision and scale. Results can therefore show a
            ' different scale than SQL Server gives.
            Case BinaryExpressionType.Multiply : Return New TType("decimal", 0, 38, Math.Min(sa + sb, Math.Max(6, Math.Max(sa, sb))))
            Case BinaryExpressionType.Divide : Return New TType("decimal", 0, 38, Math.Max(6, sa))
            Case Else : Return New TType("decimal", 0, 38, Math.Max(sa, sb))
        End Select
    End Function

    Private Function Conv(t As TType, x As X, style As ScalarExpression, s As Scope) As X
        Dim st = If(style Is Nothing, "NULL", Ex(style, s).Sql)
        Return New X("tsql_convert(" & Lit(t.ToString()) & ", " & x.Sql & ", " & st & ", " & Lit(x.T?.ToString()) & ")", t)
    End Function

    Shared Function RawText(f As TSqlFragment) As String
        Return String.Concat(Enumerable.Range(f.FirstTokenIndex, f.LastTokenIndex - f.FirstTokenIndex + 1).Select(Function(i) f.ScriptTokenStream(i).Text))
    End Function

    Private Function Fun(f As FunctionCall, s As Scope) As X
        Dim name = f.FunctionName.Value.ToUpperInvariant()
        Dim p = f.Parameters
        Dim A = Function(i As Integer) Ex(p(i), s)
        Dim All = Function() String.Join(", ", p.Select(Function(x) Ex(x, s).Sql))
        Dim Part = Function() Lit(RawText(p(0)).Trim("'"c, "["c, "]"c, " "c))
        If f.CallTarget IsNot Nothing OrElse E.FuncType(name) IsNot Nothing Then
            Dim fname = If(TypeOf f.CallTarget Is MultiPartIdentifierCallTarget,
                           E.Key(CType(f.CallTarget, MultiPartIdentifierCallTarget).MultiPartIdentifier.Identifiers.Last().Value, f.FunctionName.Value), E.Key(Nothing, f.FunctionName.Value))
            Dim rt = E.FuncType(fname)
            If rt Is Nothing Then Throw New SqlErr($"Cannot find either column ""dbo"" or the user-defined function or aggregate ""{fname}"", or the name is ambiguous.", 4121)
            Return New X("tsql_udf(" & Lit(fname) & If(p.Count > 0, ", " & All(), "") & ")", rt)
        End If
        Select Case name
            Case "ISNULL"
                Dim a0 = A(0), a1 = A(1)
                Return New X("ifnull(" & a0.Sql & ", " & CoerceTo(a0, a1).Sql & ")", If(a0.T, a1.T))
            Case "GETDATE" : Return New X("tsql_getdate()", New TType("datetime"))
            Case "DATEADD" : Return New X("tsql_dateadd(" & Part() & ", " & A(1).Sql & ", " & A(2).Sql & ")", If(A(2).T IsNot Nothing AndAlso A(2).T.IsDate, A(2).T, New TType("datetime")))
            Case "DATEDIFF" : Return New X("tsql_datediff(" & Part() & ", " & A(1).Sql & ", " & A(2).Sql & ")", IntT())
            Case "DATEPART" : Return New X("tsql_datepart(" & Part() & ", " & A(1).Sql & ")", IntT())
            Case "DATENAME" : Return New X("tsql_datename(" & Part() & ", " & A(1).Sql & ")", New TType("nvarchar", 30))
            Case "DAY" : Return New X("tsql_datepart('" & name.ToLowerInvariant() & "', " & A(0).Sql & ")", IntT())
            Case "LEN" : Return New X("tsql_" & name.ToLowerInvariant() & "(" & All() & ")", IntT())
            Case "SUBSTRING", "LTRIM", "RTRIM", "FORMAT"
                Dim t = If(p.Count > 0, A(0).T, Nothing)
                Return New X("tsql_" & name.ToLowerInvariant() & "(" & All() & ")", If(t IsNot Nothing AndAlso t.IsStr, t, New TType("nvarchar", 4000)))
            Case "ROUND" : Return New X("tsql_round(" & All() & ")", A(0).T)
            Case "SCOPE_IDENTITY" : Return New X(Param("@@identity"), New TType("decimal", 0, 38, 0))
            Case "COUNT"
                ' The DISTINCT of COUNT(DISTINCT x) is not read, so duplicates are counted here,
                ' unlike SQL Server. The same holds for SUM, MIN and MAX below.
                Dim inner = If(p.Count = 0, "*", A(0).Sql)
                Return New X("count(" & inner & ")", IntT())
            Case "SUM", "MIN", "MAX"
                Dim a0 = A(0)
                Dim t = a0.T
                If name = "SUM" AndAlso t IsNot Nothing AndAlso t.Name = "decimal" Then t = New TType("decimal", 0, 38, t.Scale)
                If name = "SUM" AndAlso t IsNot Nothing AndAlso (t.Name = "smallint" OrElse t.Name = "tinyint" OrElse t.Name = "bit") Then t = IntT()
                Dim sql = name.ToLowerInvariant() & "(" & a0.Sql & ")"
                If t IsNot Nothing AndAlso t.IsStr AndAlso (name = "MIN" OrElse name = "MAX") Then sql = name.ToLowerInvariant() & "((" & a0.Sql & ") COLLATE TSQL)"
                Return New X(sql, t)
        End Select
        ' Any other name goes to SQLite lowercased and untyped. A function SQLite knows but SQL
        ' Server lacks therefore runs here, while SQL Server would reject it as an unrecognized
        ' built-in.
        Return New X(name.ToLowerInvariant() & "(" & All() & ")", Nothing)
    End Function
End Class
