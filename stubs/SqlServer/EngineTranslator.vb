' Stand-in for Microsoft SQL Server: turns ScriptDom fragments (T-SQL) into SQLite SQL, keeping SQL Server's meaning,
' and works out the T-SQL type of every expression on the way.

Imports System.Text
Imports Microsoft.SqlServer.TransactSql.ScriptDom

''' <summary>One column of a table, view, derived table or result.</summary>
Public Class ColInfo
    Public Name As String
    Public Type As TType
    Public IsIdentity As Boolean
    Public IsComputed As Boolean
    Public NotNull As Boolean

    Public Sub New(name As String, type As TType)
        Me.Name = name
        Me.Type = type
    End Sub
End Class

Friend Class ScopeTable
    Public AliasName As String
    Public Columns As List(Of ColInfo)     ' Nothing when not known
    Public TableName As String
End Class

Friend Class Scope
    Public Parent As Scope
    Public Tables As New List(Of ScopeTable)
    Public Ctes As New Dictionary(Of String, List(Of ColInfo))(StringComparer.OrdinalIgnoreCase)
    Public SelectAliases As Dictionary(Of String, TType)
End Class

Friend Class SqlTranslator
    Private ReadOnly ctx As SessionContext
    Private ReadOnly frame As Frame
    Public ReadOnly UsedParams As New Dictionary(Of String, Object)(StringComparer.Ordinal)
    Private scope As New Scope()
    Private aliasCounter As Integer = 0

    Public Sub New(ctx As SessionContext, frame As Frame)
        Me.ctx = ctx
        Me.frame = frame
    End Sub

    ' ---------------------------------------------------------------- helpers

    Public Shared Function Q(name As String) As String
        Return "[" & name.Replace("]", "") & "]"
    End Function

    Public Shared Function Lit(s As String) As String
        If s Is Nothing Then Return "NULL"
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Private Function NewAlias() As String
        aliasCounter += 1
        Return "__a" & aliasCounter
    End Function

    Private Sub PushScope()
        Dim s As New Scope() With {.Parent = scope}
        scope = s
    End Sub

    Private Sub PopScope()
        scope = scope.Parent
    End Sub

    ''' <summary>Binds a value as a SQLite parameter and returns its name.</summary>
    Public Function Param(prefix As String, value As Object) As String
        Dim n = "@" & prefix & "_" & UsedParams.Count
        UsedParams(n) = ToSqliteValue(value)
        Return n
    End Function

    Private Function FindCte(name As String) As List(Of ColInfo)
        Dim s = scope
        While s IsNot Nothing
            If s.Ctes.ContainsKey(name) Then Return If(s.Ctes(name), New List(Of ColInfo)())
            s = s.Parent
        End While
        Return Nothing
    End Function

    Private Function HasCte(name As String) As Boolean
        Dim s = scope
        While s IsNot Nothing
            If s.Ctes.ContainsKey(name) Then Return True
            s = s.Parent
        End While
        Return False
    End Function

    Public Sub AddScopeTable(aliasName As String, tableName As String, cols As List(Of ColInfo))
        scope.Tables.Add(New ScopeTable With {.AliasName = aliasName, .TableName = tableName, .Columns = cols})
    End Sub

    Private Function ResolveColumn(parts As IList(Of Identifier), ByRef found As Boolean) As TType
        found = False
        Dim col = parts(parts.Count - 1).Value
        Dim qual As String = If(parts.Count >= 2, parts(parts.Count - 2).Value, Nothing)
        Dim s = scope
        Dim allKnown = True
        While s IsNot Nothing
            For Each t In s.Tables
                If qual IsNot Nothing AndAlso Not String.Equals(t.AliasName, qual, StringComparison.OrdinalIgnoreCase) Then Continue For
                If t.Columns Is Nothing Then
                    allKnown = False
                    If qual IsNot Nothing Then found = True : Return Nothing
                    Continue For
                End If
                For Each c In t.Columns
                    If String.Equals(c.Name, col, StringComparison.OrdinalIgnoreCase) Then found = True : Return c.Type
                Next
                If qual IsNot Nothing Then
                    Throw New TSqlException("Invalid column name '" & col & "'.", 207)
                End If
            Next
            If qual Is Nothing AndAlso s.SelectAliases IsNot Nothing AndAlso s.SelectAliases.ContainsKey(col) Then
                found = True : Return s.SelectAliases(col)
            End If
            s = s.Parent
        End While
        If Not allKnown Then found = True : Return Nothing
        If qual IsNot Nothing Then
            Throw New TSqlException("The multi-part identifier """ & String.Join(".", parts.Select(Function(p) p.Value)) & """ could not be bound.", 4104)
        End If
        Throw New TSqlException("Invalid column name '" & col & "'.", 207)
    End Function

    ' ---------------------------------------------------------------- types

    Public Shared Function DataType(d As DataTypeReference) As TType
        If d Is Nothing Then Return Nothing
        Dim name = d.Name.BaseIdentifier.Value.ToLowerInvariant()
        Dim t As New TType(name)
        Dim ps = TryCast(d, ParameterizedDataTypeReference)
        Dim args As New List(Of String)
        If ps IsNot Nothing Then
            For Each p In ps.Parameters
                args.Add(p.Value)
            Next
        End If
        Dim s = name
        If args.Count > 0 Then s &= "(" & String.Join(",", args) & ")"
        Dim r = TType.Parse(s)
        If r IsNot Nothing AndAlso (r.Name = "varchar" OrElse r.Name = "nvarchar" OrElse r.Name = "char" OrElse r.Name = "nchar" OrElse r.Name = "varbinary" OrElse r.Name = "binary") AndAlso args.Count = 0 Then
            r.Length = 1
            If r.Name = "varchar" OrElse r.Name = "nvarchar" OrElse r.Name = "varbinary" Then r.Length = 1
        End If
        Return r
    End Function

    Private Shared Function IsStringLike(t As TType) As Boolean
        Return t IsNot Nothing AndAlso t.IsString
    End Function

    Private Shared Function IsNum(t As TType) As Boolean
        Return t IsNot Nothing AndAlso t.IsNumeric
    End Function

    Private Shared Function IsDt(t As TType) As Boolean
        Return t IsNot Nothing AndAlso t.IsDate
    End Function

    ''' <summary>Wraps an expression so that it is stored as type t (implicit conversion).</summary>
    Public Shared Function CoerceSql(sql As String, t As TType, Optional srcType As TType = Nothing) As String
        If t Is Nothing OrElse sql = "NULL" Then Return sql
        If t.IsString OrElse t.IsBinary Then
            If srcType IsNot Nothing AndAlso Not srcType.IsString AndAlso Not srcType.IsBinary Then Return "t_cv(" & sql & "," & Lit(t.ToSql()) & ")"
            Return sql
        End If
        If t.IsNumeric OrElse t.IsDate Then
            If srcType IsNot Nothing AndAlso srcType.IsInteger AndAlso t.IsInteger AndAlso t.Name <> "bit" Then Return sql
            Return "t_cv(" & sql & "," & Lit(t.ToSql()) & ")"
        End If
        Return sql
    End Function

    ' ---------------------------------------------------------------- queries

    ''' <summary>A SELECT statement (with its CTEs).</summary>
    Public Function SelectStatementSql(stmt As SelectStatement, ByRef cols As List(Of ColInfo), Optional assigns As List(Of SelectSetVariable) = Nothing, Optional targetTypes As List(Of TType) = Nothing) As String
        Dim prefix = CtesSql(stmt.WithCtesAndXmlNamespaces)
        Return prefix & QuerySql(stmt.QueryExpression, cols, targetTypes, assigns)
    End Function

    Public Function CtesSql(w As WithCtesAndXmlNamespaces) As String
        If w Is Nothing OrElse w.CommonTableExpressions.Count = 0 Then Return ""
        Dim parts As New List(Of String)
        For Each cte In w.CommonTableExpressions
            Dim name = cte.ExpressionName.Value
            scope.Ctes(name) = Nothing
            Dim cols As List(Of ColInfo) = Nothing
            PushScope()
            Dim body = QuerySql(cte.QueryExpression, cols)
            PopScope()
            Dim colList = ""
            If cte.Columns.Count > 0 Then
                Dim names = cte.Columns.Select(Function(c) c.Value).ToList()
                colList = "(" & String.Join(",", names.Select(Function(n) Q(n))) & ")"
                Dim nc As New List(Of ColInfo)
                For i = 0 To names.Count - 1
                    nc.Add(New ColInfo(names(i), If(cols IsNot Nothing AndAlso i < cols.Count, cols(i).Type, Nothing)))
                Next
                cols = nc
            End If
            scope.Ctes(name) = cols
            parts.Add(Q(name) & colList & " AS (" & body & ")")
        Next
        Return "WITH RECURSIVE " & String.Join(", ", parts) & " "
    End Function

    Public Function QuerySql(q As QueryExpression, ByRef cols As List(Of ColInfo), Optional targetTypes As List(Of TType) = Nothing, Optional assigns As List(Of SelectSetVariable) = Nothing) As String
        If TypeOf q Is QuerySpecification Then
            Return SpecSql(CType(q, QuerySpecification), cols, targetTypes, assigns)
        End If
        If TypeOf q Is QueryParenthesisExpression Then
            Dim inner = CType(q, QueryParenthesisExpression)
            Dim s = QuerySql(inner.QueryExpression, cols, targetTypes, assigns)
            If q.OrderByClause IsNot Nothing OrElse q.OffsetClause IsNot Nothing Then
                s = "SELECT * FROM (" & s & ")" & OrderSql(q.OrderByClause, q.OffsetClause, Nothing)
            End If
            Return s
        End If
        If TypeOf q Is BinaryQueryExpression Then
            Dim b = CType(q, BinaryQueryExpression)
            Dim c1 As List(Of ColInfo) = Nothing, c2 As List(Of ColInfo) = Nothing
            Dim s1 = BranchSql(b.FirstQueryExpression, c1, targetTypes)
            Dim s2 = BranchSql(b.SecondQueryExpression, c2, targetTypes)
            Dim op As String
            Select Case b.BinaryQueryExpressionType
                Case BinaryQueryExpressionType.Union : op = If(b.All, " UNION ALL ", " UNION ")
                Case BinaryQueryExpressionType.Except : op = " EXCEPT "
                Case Else : op = " INTERSECT "
            End Select
            If c1 IsNot Nothing AndAlso c2 IsNot Nothing Then
                If c1.Count <> c2.Count Then Throw New TSqlException("All queries combined using a UNION, INTERSECT or EXCEPT operator must have an equal number of expressions in their target lists.", 205)
                cols = New List(Of ColInfo)
                For i = 0 To c1.Count - 1
                    cols.Add(New ColInfo(c1(i).Name, If(c1(i).Type Is Nothing OrElse c2(i).Type Is Nothing, Nothing, TType.Higher(c1(i).Type, c2(i).Type))))
                    If c1(i).Type Is Nothing AndAlso c2(i).Type IsNot Nothing Then cols(i).Type = c2(i).Type
                    If c2(i).Type Is Nothing AndAlso c1(i).Type IsNot Nothing Then cols(i).Type = c1(i).Type
                Next
            Else
                cols = c1
            End If
            Dim sql = s1 & op & s2
            If q.OrderByClause IsNot Nothing OrElse q.OffsetClause IsNot Nothing Then
                ' ORDER BY of a compound select may only name result columns
                Dim sc As New Scope() With {.Parent = scope}
                If cols IsNot Nothing Then sc.Tables.Add(New ScopeTable With {.AliasName = "", .Columns = cols})
                scope = sc
                sql &= OrderSql(q.OrderByClause, q.OffsetClause, Nothing, True)
                PopScope()
            End If
            Return sql
        End If
        Throw New TSqlException("Unsupported query expression " & q.GetType().Name, 102)
    End Function

    Private Function BranchSql(q As QueryExpression, ByRef cols As List(Of ColInfo), targetTypes As List(Of TType)) As String
        Dim s = QuerySql(q, cols, targetTypes)
        Dim needsWrap = q.OrderByClause IsNot Nothing OrElse q.OffsetClause IsNot Nothing OrElse TypeOf q Is QueryParenthesisExpression
        If TypeOf q Is QuerySpecification AndAlso CType(q, QuerySpecification).TopRowFilter IsNot Nothing Then needsWrap = True
        If needsWrap Then Return "SELECT * FROM (" & s & ")"
        Return s
    End Function

    Private Function SpecSql(qs As QuerySpecification, ByRef cols As List(Of ColInfo), targetTypes As List(Of TType), assigns As List(Of SelectSetVariable)) As String
        PushScope()
        Try
            Dim fromSql = ""
            If qs.FromClause IsNot Nothing Then
                Dim parts As New List(Of String)
                For Each tr In qs.FromClause.TableReferences
                    parts.Add(TableSql(tr))
                Next
                fromSql = " FROM " & String.Join(", ", parts)
            End If
            Dim items As New List(Of String)
            cols = New List(Of ColInfo)
            Dim unknownStar = False
            Dim idx = 0
            For Each el In qs.SelectElements
                If TypeOf el Is SelectStarExpression Then
                    Dim st = CType(el, SelectStarExpression)
                    Dim qual As String = Nothing
                    If st.Qualifier IsNot Nothing Then qual = st.Qualifier.Identifiers(st.Qualifier.Identifiers.Count - 1).Value
                    Dim matched = 0
                    For Each t In scope.Tables
                        If qual IsNot Nothing AndAlso Not String.Equals(t.AliasName, qual, StringComparison.OrdinalIgnoreCase) Then Continue For
                        matched += 1
                        If t.Columns Is Nothing Then
                            unknownStar = True
                            items.Add(If(t.AliasName = "", "*", Q(t.AliasName) & ".*"))
                            Continue For
                        End If
                        For Each c In t.Columns
                            Dim e = If(t.AliasName = "", "", Q(t.AliasName) & ".") & Q(c.Name)
                            If targetTypes IsNot Nothing AndAlso idx < targetTypes.Count Then e = CoerceSql(e, targetTypes(idx), c.Type)
                            items.Add(e & " AS " & Q(c.Name))
                            cols.Add(New ColInfo(c.Name, c.Type))
                            idx += 1
                        Next
                    Next
                    If matched = 0 Then
                        If qual IsNot Nothing Then Throw New TSqlException("The object name '" & qual & "' is not valid.", 4104)
                        Throw New TSqlException("Must specify table to select from.", 263, 15)
                    End If
                ElseIf TypeOf el Is SelectScalarExpression Then
                    Dim ss = CType(el, SelectScalarExpression)
                    Dim t As TType = Nothing
                    Dim e = ExprSql(ss.Expression, t)
                    Dim name As String = ""
                    If ss.ColumnName IsNot Nothing Then
                        name = If(ss.ColumnName.Identifier IsNot Nothing, ss.ColumnName.Identifier.Value, ss.ColumnName.Value)
                    ElseIf TypeOf ss.Expression Is ColumnReferenceExpression Then
                        Dim cr = CType(ss.Expression, ColumnReferenceExpression)
                        If cr.MultiPartIdentifier IsNot Nothing Then name = cr.MultiPartIdentifier.Identifiers(cr.MultiPartIdentifier.Identifiers.Count - 1).Value
                    End If
                    If targetTypes IsNot Nothing AndAlso idx < targetTypes.Count Then e = CoerceSql(e, targetTypes(idx), t)
                    items.Add(e & If(name <> "", " AS " & Q(name), " AS " & Q("__c" & idx)))
                    cols.Add(New ColInfo(name, t))
                    idx += 1
                ElseIf TypeOf el Is SelectSetVariable Then
                    Dim sv = CType(el, SelectSetVariable)
                    If assigns Is Nothing Then Throw New TSqlException("A SELECT statement that assigns a value to a variable must not be combined with data-retrieval operations.", 141, 15)
                    Dim t As TType = Nothing
                    Dim e = ExprSql(sv.Expression, t)
                    If sv.AssignmentKind <> AssignmentKind.Equals Then
                        Dim vt As TType = Nothing
                        Dim cur = VariableSql(sv.Variable.Name, vt)
                        e = CombineAssign(sv.AssignmentKind, cur, vt, e, t)
                    End If
                    items.Add(e & " AS " & Q("__v" & idx))
                    cols.Add(New ColInfo("__v" & idx, t))
                    assigns.Add(sv)
                    idx += 1
                End If
            Next
            If unknownStar Then cols = Nothing
            ' select aliases are visible to ORDER BY
            If cols IsNot Nothing Then
                scope.SelectAliases = New Dictionary(Of String, TType)(StringComparer.OrdinalIgnoreCase)
                For Each c In cols
                    If c.Name <> "" AndAlso Not scope.SelectAliases.ContainsKey(c.Name) Then scope.SelectAliases(c.Name) = c.Type
                Next
            End If
            Dim sb As New StringBuilder("SELECT ")
            If qs.UniqueRowFilter = UniqueRowFilter.Distinct Then sb.Append("DISTINCT ")
            sb.Append(String.Join(", ", items))
            sb.Append(fromSql)
            If qs.WhereClause IsNot Nothing AndAlso qs.WhereClause.SearchCondition IsNot Nothing Then sb.Append(" WHERE ").Append(PredSql(qs.WhereClause.SearchCondition))
            If qs.GroupByClause IsNot Nothing Then
                Dim g As New List(Of String)
                For Each gs In qs.GroupByClause.GroupingSpecifications
                    If TypeOf gs Is ExpressionGroupingSpecification Then
                        Dim t As TType = Nothing
                        g.Add(ExprSql(CType(gs, ExpressionGroupingSpecification).Expression, t))
                    Else
                        ' Only plain expressions are accepted in GROUP BY; ROLLUP, CUBE and
                        ' GROUPING SETS raise an error in this stub, while SQL Server supports
                        ' them.
                        Throw New TSqlException("GROUP BY " & gs.GetType().Name & " is not supported.", 102)
                    End If
                Next
                sb.Append(" GROUP BY ").Append(String.Join(", ", g))
            End If
            If qs.HavingClause IsNot Nothing Then sb.Append(" HAVING ").Append(PredSql(qs.HavingClause.SearchCondition))
            sb.Append(OrderSql(qs.OrderByClause, qs.OffsetClause, qs.TopRowFilter))
            Return sb.ToString()
        Finally
            PopScope()
        End Try
    End Function

    Private Function OrderSql(ob As OrderByClause, off As OffsetClause, top As TopRowFilter, Optional compound As Boolean = False) As String
        Dim sb As New StringBuilder()
        If ob IsNot Nothing Then
            Dim items As New List(Of String)
            For Each el In ob.OrderByElements
                Dim t As TType = Nothing
                Dim e As String
                If compound AndAlso TypeOf el.Expression Is ColumnReferenceExpression Then
                    Dim cr = CType(el.Expression, ColumnReferenceExpression)
                    e = Q(cr.MultiPartIdentifier.Identifiers(cr.MultiPartIdentifier.Identifiers.Count - 1).Value)
                Else
                    e = ExprSql(el.Expression, t)
                End If
                If TypeOf el.Expression Is IntegerLiteral Then e = CType(el.Expression, IntegerLiteral).Value
                items.Add(e & If(el.SortOrder = SortOrder.Descending, " DESC", ""))
            Next
            sb.Append(" ORDER BY ").Append(String.Join(", ", items))
        End If
        If top IsNot Nothing Then
            Dim t As TType = Nothing
            Dim e = ExprSql(top.Expression, t)
            If top.Percent Then
                ' TOP with PERCENT raises an error here, whereas SQL Server returns that share of
                ' the result rows.
                Throw New TSqlException("TOP ... PERCENT is not supported.", 102)
            End If
            sb.Append(" LIMIT (" & e & ")")
        ElseIf off IsNot Nothing Then
            Dim t As TType = Nothing
            sb.Append(" LIMIT ")
            If off.FetchExpression IsNot Nothing Then sb.Append("(" & ExprSql(off.FetchExpression, t) & ")") Else sb.Append("-1")
            sb.Append(" OFFSET (" & ExprSql(off.OffsetExpression, t) & ")")
        End If
        Return sb.ToString()
    End Function

    ' ---------------------------------------------------------------- FROM

    Public Function TableSql(tr As TableReference) As String
        If TypeOf tr Is NamedTableReference Then
            Dim nt = CType(tr, NamedTableReference)
            Dim so = nt.SchemaObject
            Dim baseName = so.BaseIdentifier.Value
            Dim schema = If(so.SchemaIdentifier IsNot Nothing, so.SchemaIdentifier.Value, Nothing)
            Dim aliasName = If(nt.Alias IsNot Nothing, nt.Alias.Value, Nothing)
            Dim cat = TSqlCatalog.CatalogSql(ctx, schema, baseName, If(so.DatabaseIdentifier IsNot Nothing, so.DatabaseIdentifier.Value, Nothing))
            If cat IsNot Nothing Then
                If aliasName Is Nothing Then aliasName = baseName
                AddScopeTable(aliasName, baseName, cat.Item2)
                Return "(" & cat.Item1 & ") AS " & Q(aliasName)
            End If
            If schema Is Nothing AndAlso so.DatabaseIdentifier Is Nothing AndAlso HasCte(baseName) Then
                AddScopeTable(If(aliasName, baseName), baseName, FindCte(baseName))
                If FindCte(baseName).Count = 0 Then scope.Tables(scope.Tables.Count - 1).Columns = Nothing
                Return Q(baseName) & If(aliasName IsNot Nothing, " AS " & Q(aliasName), "")
            End If
            Dim ti = ctx.GetTable(baseName)
            If ti Is Nothing Then Throw New TSqlException("Invalid object name '" & FullName(so) & "'.", 208)
            AddScopeTable(If(aliasName, baseName), ti.Name, ti.Columns)
            Return Q(ti.Name) & If(aliasName IsNot Nothing, " AS " & Q(aliasName), If(Not String.Equals(ti.Name, baseName, StringComparison.Ordinal), " AS " & Q(baseName), ""))
        End If
        If TypeOf tr Is QueryDerivedTable Then
            Dim qd = CType(tr, QueryDerivedTable)
            Dim cols As List(Of ColInfo) = Nothing
            PushScope()
            Dim inner As String
            Try
                inner = QuerySql(qd.QueryExpression, cols)
            Finally
                PopScope()
            End Try
            Dim aliasName = If(qd.Alias IsNot Nothing, qd.Alias.Value, NewAlias())
            If qd.Columns.Count > 0 Then
                If cols Is Nothing Then Throw New TSqlException("Column aliases on a derived table need known columns.", 8155)
                Dim sel As New List(Of String)
                Dim nc As New List(Of ColInfo)
                For i = 0 To Math.Min(cols.Count, qd.Columns.Count) - 1
                    sel.Add(Q(If(cols(i).Name = "", "__c" & i, cols(i).Name)) & " AS " & Q(qd.Columns(i).Value))
                    nc.Add(New ColInfo(qd.Columns(i).Value, cols(i).Type))
                Next
                inner = "SELECT " & String.Join(", ", sel) & " FROM (" & inner & ")"
                cols = nc
            End If
            AddScopeTable(aliasName, aliasName, cols)
            Return "(" & inner & ") AS " & Q(aliasName)
        End If
        If TypeOf tr Is QualifiedJoin Then
            Dim j = CType(tr, QualifiedJoin)
            Dim a = TableSql(j.FirstTableReference)
            Dim b = TableSql(j.SecondTableReference)
            Dim kind As String
            Select Case j.QualifiedJoinType
                Case QualifiedJoinType.Inner : kind = " INNER JOIN "
                Case QualifiedJoinType.LeftOuter : kind = " LEFT JOIN "
                Case QualifiedJoinType.RightOuter : kind = " RIGHT JOIN "
                Case Else : kind = " FULL JOIN "
            End Select
            Return a & kind & b & " ON " & PredSql(j.SearchCondition)
        End If
        If TypeOf tr Is UnqualifiedJoin Then
            Dim j = CType(tr, UnqualifiedJoin)
            ' CROSS APPLY and OUTER APPLY raise an error in this stub, whereas SQL Server
            ' evaluates the right side once for each left row.
            If j.UnqualifiedJoinType <> UnqualifiedJoinType.CrossJoin Then Throw New TSqlException("CROSS/OUTER APPLY is not supported.", 102)
            Dim a = TableSql(j.FirstTableReference)
            Dim b = TableSql(j.SecondTableReference)
            Return a & " CROSS JOIN " & b
        End If
        If TypeOf tr Is JoinParenthesisTableReference Then
            Return "(" & TableSql(CType(tr, JoinParenthesisTableReference).Join) & ")"
        End If
        If TypeOf tr Is VariableTableReference Then
            Dim vt = CType(tr, VariableTableReference)
            Dim name = vt.Variable.Name
            Dim ti = ctx.GetTable(name)
            If ti Is Nothing Then Throw New TSqlException("Must declare the table variable """ & name & """.", 1087, 15)
            Dim aliasName = If(vt.Alias IsNot Nothing, vt.Alias.Value, name)
            AddScopeTable(aliasName, ti.Name, ti.Columns)
            Return Q(ti.Name) & " AS " & Q(aliasName)
        End If
        If TypeOf tr Is InlineDerivedTable Then
            Dim it = CType(tr, InlineDerivedTable)
            Dim rows As New List(Of String)
            Dim types As New List(Of TType)
            For Each rv In it.RowValues
                Dim vals As New List(Of String)
                Dim i = 0
                For Each v In rv.ColumnValues
                    Dim t As TType = Nothing
                    vals.Add(ExprSql(v, t))
                    If types.Count <= i Then types.Add(t) Else types(i) = TType.Higher(types(i), t)
                    i += 1
                Next
                rows.Add("(" & String.Join(", ", vals) & ")")
            Next
            Dim aliasName = If(it.Alias IsNot Nothing, it.Alias.Value, NewAlias())
            Dim sel As New List(Of String)
            Dim cols As New List(Of ColInfo)
            For i = 0 To it.Columns.Count - 1
                sel.Add("column" & (i + 1) & " AS " & Q(it.Columns(i).Value))
                cols.Add(New ColInfo(it.Columns(i).Value, If(i < types.Count, types(i), Nothing)))
            Next
            AddScopeTable(aliasName, aliasName, cols)
            Return "(SELECT " & String.Join(", ", sel) & " FROM (VALUES " & String.Join(", ", rows) & ")) AS " & Q(aliasName)
        End If
        Throw New TSqlException("Unsupported table source " & tr.GetType().Name, 102)
    End Function

    Public Shared Function FullName(so As SchemaObjectName) As String
        Return String.Join(".", so.Identifiers.Select(Function(i) i.Value))
    End Function

    ' ---------------------------------------------------------------- predicates

    Public Function PredSql(b As BooleanExpression) As String
        If TypeOf b Is BooleanComparisonExpression Then
            Dim c = CType(b, BooleanComparisonExpression)
            Dim op As String
            Select Case c.ComparisonType
                Case BooleanComparisonType.Equals : op = "="
                Case BooleanComparisonType.GreaterThan : op = ">"
                Case BooleanComparisonType.LessThan : op = "<"
                Case BooleanComparisonType.GreaterThanOrEqualTo : op = ">="
                Case BooleanComparisonType.LessThanOrEqualTo : op = "<="
                Case BooleanComparisonType.NotEqualToBrackets, BooleanComparisonType.NotEqualToExclamation : op = "<>"
                Case BooleanComparisonType.NotLessThan : op = ">="
                Case BooleanComparisonType.NotGreaterThan : op = "<="
                Case BooleanComparisonType.IsDistinctFrom : op = "IS NOT"
                Case BooleanComparisonType.IsNotDistinctFrom : op = "IS"
                Case Else : Throw New TSqlException("Unsupported comparison.", 102)
            End Select
            Return CompareSql(c.FirstExpression, c.SecondExpression, op)
        End If
        If TypeOf b Is BooleanBinaryExpression Then
            Dim bb = CType(b, BooleanBinaryExpression)
            Return "(" & PredSql(bb.FirstExpression) & If(bb.BinaryExpressionType = BooleanBinaryExpressionType.And, " AND ", " OR ") & PredSql(bb.SecondExpression) & ")"
        End If
        If TypeOf b Is BooleanNotExpression Then Return "(NOT " & PredSql(CType(b, BooleanNotExpression).Expression) & ")"
        If TypeOf b Is BooleanParenthesisExpression Then Return "(" & PredSql(CType(b, BooleanParenthesisExpression).Expression) & ")"
        If TypeOf b Is BooleanIsNullExpression Then
            Dim n = CType(b, BooleanIsNullExpression)
            Dim t As TType = Nothing
            Return "(" & ExprSql(n.Expression, t) & If(n.IsNot, " IS NOT NULL)", " IS NULL)")
        End If
        If TypeOf b Is InPredicate Then
            Dim ip = CType(b, InPredicate)
            Dim t As TType = Nothing
            Dim e = ExprSql(ip.Expression, t)
            Dim lst As String
            If ip.Subquery IsNot Nothing Then
                Dim cols As List(Of ColInfo) = Nothing
                PushScope()
                Try
                    lst = QuerySql(ip.Subquery.QueryExpression, cols)
                Finally
                    PopScope()
                End Try
                If cols IsNot Nothing AndAlso cols.Count = 1 Then
                    Dim st = cols(0).Type
                    If IsNum(t) AndAlso IsStringLike(st) Then
                        lst = "SELECT t_num(" & Q(If(cols(0).Name = "", "__c0", cols(0).Name)) & ") FROM (" & lst & ")"
                    ElseIf IsStringLike(t) AndAlso IsNum(st) Then
                        e = "t_num(" & e & ")"
                    End If
                End If
            Else
                Dim vals As New List(Of String)
                For Each v In ip.Values
                    Dim vt As TType = Nothing
                    Dim vs = ExprSql(v, vt)
                    vals.Add(ConvertOperand(vs, vt, t))
                Next
                lst = String.Join(", ", vals)
            End If
            Return "(" & e & " COLLATE NOCASE" & If(ip.NotDefined, " NOT IN (", " IN (") & lst & "))"
        End If
        If TypeOf b Is LikePredicate Then
            Dim lp = CType(b, LikePredicate)
            Dim t1 As TType = Nothing, t2 As TType = Nothing
            Dim a = ExprSql(lp.FirstExpression, t1)
            Dim p = ExprSql(lp.SecondExpression, t2)
            If IsDt(t1) Then a = "t_convert('varchar(30)'," & a & ",0," & Lit(t1.ToSql()) & ")"
            Dim slit = TryCast(lp.SecondExpression, StringLiteral)
            Dim simple = slit IsNot Nothing AndAlso Not slit.Value.Contains("[")
            If simple Then
                Dim esc = ""
                If lp.EscapeExpression IsNot Nothing Then
                    Dim te As TType = Nothing
                    esc = " ESCAPE " & ExprSql(lp.EscapeExpression, te)
                End If
                Return "(" & a & If(lp.NotDefined, " NOT LIKE ", " LIKE ") & p & esc & ")"
            End If
            Dim escArg = ""
            If lp.EscapeExpression IsNot Nothing Then
                Dim te As TType = Nothing
                escArg = ", " & ExprSql(lp.EscapeExpression, te)
            End If
            Return "(" & If(lp.NotDefined, "NOT ", "") & "t_like(" & a & ", " & p & escArg & "))"
        End If
        If TypeOf b Is BooleanTernaryExpression Then
            Dim bt = CType(b, BooleanTernaryExpression)
            Dim t As TType = Nothing, t2 As TType = Nothing, t3 As TType = Nothing
            Dim e = ExprSql(bt.FirstExpression, t)
            Dim lo = ExprSql(bt.SecondExpression, t2)
            Dim hi = ExprSql(bt.ThirdExpression, t3)
            If IsStringLike(t) AndAlso (IsNum(t2) OrElse IsNum(t3)) Then e = "t_num(" & e & ")" : t = TType.Float
            lo = ConvertOperand(lo, t2, t)
            hi = ConvertOperand(hi, t3, t)
            Return "(" & e & " COLLATE NOCASE" & If(bt.TernaryExpressionType = BooleanTernaryExpressionType.NotBetween, " NOT BETWEEN ", " BETWEEN ") & lo & " AND " & hi & ")"
        End If
        If TypeOf b Is ExistsPredicate Then
            Dim ep = CType(b, ExistsPredicate)
            Dim cols As List(Of ColInfo) = Nothing
            PushScope()
            Try
                Return "(EXISTS (" & QuerySql(ep.Subquery.QueryExpression, cols) & "))"
            Finally
                PopScope()
            End Try
        End If
        If TypeOf b Is SubqueryComparisonPredicate Then
            Dim sp = CType(b, SubqueryComparisonPredicate)
            Dim t As TType = Nothing
            Dim e = ExprSql(sp.Expression, t)
            Dim cols As List(Of ColInfo) = Nothing
            PushScope()
            Dim subquerySql As String
            Try
                subquerySql = QuerySql(sp.Subquery.QueryExpression, cols)
            Finally
                PopScope()
            End Try
            Dim isAll = sp.SubqueryComparisonPredicateType = SubqueryComparisonPredicateType.All
            If sp.ComparisonType = BooleanComparisonType.Equals AndAlso Not isAll Then Return "(" & e & " COLLATE NOCASE IN (" & subquerySql & "))"
            If (sp.ComparisonType = BooleanComparisonType.NotEqualToBrackets OrElse sp.ComparisonType = BooleanComparisonType.NotEqualToExclamation) AndAlso isAll Then Return "(" & e & " COLLATE NOCASE NOT IN (" & subquerySql & "))"
            Dim agg = ""
            Select Case sp.ComparisonType
                Case BooleanComparisonType.GreaterThan, BooleanComparisonType.GreaterThanOrEqualTo : agg = If(isAll, "max", "min")
                Case BooleanComparisonType.LessThan, BooleanComparisonType.LessThanOrEqualTo : agg = If(isAll, "min", "max")
                Case Else : Throw New TSqlException("Unsupported ANY/ALL comparison.", 102)
            End Select
            Dim op = If(sp.ComparisonType = BooleanComparisonType.GreaterThan, ">", If(sp.ComparisonType = BooleanComparisonType.GreaterThanOrEqualTo, ">=", If(sp.ComparisonType = BooleanComparisonType.LessThan, "<", "<=")))
            ' ALL is reduced to a comparison with max or min of the subquery. If the subquery
            ' returns no rows, the aggregate is NULL and nothing matches, while in SQL Server a
            ' comparison with ALL over an empty set is true. NULL rows are skipped by the
            ' aggregate here, while in SQL Server they make an ALL comparison unknown.
            Return "(" & e & " " & op & " (SELECT " & agg & "(x) FROM (" & subquerySql & ") AS __s(x)))"
        End If
        Throw New TSqlException("Unsupported condition " & b.GetType().Name, 102)
    End Function

    ''' <summary>Converts a string operand to the other side's type, as SQL Server's type precedence does.</summary>
    Private Function ConvertOperand(sql As String, t As TType, other As TType) As String
        If other Is Nothing OrElse sql = "NULL" Then Return sql
        If IsDt(other) AndAlso (t Is Nothing OrElse IsStringLike(t)) Then Return "t_cv(" & sql & ",'datetime')"
        If IsNum(other) AndAlso IsStringLike(t) Then Return "t_num(" & sql & ")"
        Return sql
    End Function

    Private Function CompareSql(x As ScalarExpression, y As ScalarExpression, op As String) As String
        Dim t1 As TType = Nothing, t2 As TType = Nothing
        Dim a = ExprSql(x, t1)
        Dim b = ExprSql(y, t2)
        If IsDt(t1) AndAlso Not IsDt(t2) Then
            b = ConvertOperand(b, t2, t1)
        ElseIf IsDt(t2) AndAlso Not IsDt(t1) Then
            a = ConvertOperand(a, t1, t2)
        ElseIf IsNum(t1) AndAlso IsStringLike(t2) Then
            b = "t_num(" & b & ")"
        ElseIf IsNum(t2) AndAlso IsStringLike(t1) Then
            a = "t_num(" & a & ")"
        End If
        Return "(" & a & " " & op & " " & b & " COLLATE NOCASE)"
    End Function

    ' ---------------------------------------------------------------- expressions

    Public Function VariableSql(name As String, ByRef t As TType) As String
        Dim v = frame.GetVar(name)
        If v Is Nothing Then Throw New TSqlException("Must declare the scalar variable """ & name & """.", 137, 15)
        t = v.Type
        Dim pn = "@v_" & UsedParams.Count
        UsedParams(pn) = If(v.Value Is Nothing, DBNull.Value, v.Value)
        Return pn
    End Function

    Private Function CombineAssign(kind As AssignmentKind, cur As String, curT As TType, e As String, t As TType) As String
        Select Case kind
            Case AssignmentKind.AddEquals, AssignmentKind.ConcatEquals : Return AddSql(cur, curT, e, t, Nothing)
            Case AssignmentKind.SubtractEquals : Return "(" & cur & " - " & e & ")"
            Case AssignmentKind.MultiplyEquals : Return "(" & cur & " * " & e & ")"
            Case AssignmentKind.DivideEquals : Return "(" & cur & " / " & e & ")"
            Case AssignmentKind.ModEquals : Return "(" & cur & " % " & e & ")"
        End Select
        Return e
    End Function

    Private Function AddSql(a As String, t1 As TType, b As String, t2 As TType, ByRef t As TType) As String
        If t1 IsNot Nothing AndAlso t2 IsNot Nothing Then
            If t1.IsString AndAlso t2.IsString Then
                t = New TType(If(t1.Name = "nvarchar" OrElse t2.Name = "nvarchar" OrElse t1.Name = "nchar" OrElse t2.Name = "nchar", "nvarchar", "varchar"), If(t1.Length < 0 OrElse t2.Length < 0, -1, t1.Length + t2.Length))
                Return "(" & a & " || " & b & ")"
            End If
            If t1.IsDate AndAlso t2.IsNumeric Then t = t1 : Return "t_dateadd('day'," & b & "," & a & ")"
            If t2.IsDate AndAlso t1.IsNumeric Then t = t2 : Return "t_dateadd('day'," & a & "," & b & ")"
            If t1.IsNumeric AndAlso t2.IsNumeric Then t = ArithType(t1, t2, "+") : Return "(" & a & " + " & b & ")"
            If t1.IsNumeric AndAlso t2.IsString Then t = t1 : Return "(" & a & " + t_num(" & b & "))"
            If t2.IsNumeric AndAlso t1.IsString Then t = t2 : Return "(t_num(" & a & ") + " & b & ")"
        End If
        If a = "NULL" Then t = t2 : Return "NULL"
        If b = "NULL" Then t = t1 : Return "NULL"
        t = If(t1 IsNot Nothing AndAlso Not t1.IsString, t1, If(t2 IsNot Nothing AndAlso Not t2.IsString, t2, Nothing))
        If t Is Nothing AndAlso (IsStringLike(t1) OrElse IsStringLike(t2)) Then
            ' one side text, the other unknown: decided on the values
            t = Nothing
        End If
        Return "t_add(" & a & ", " & b & ")"
    End Function

    Private Shared Function ArithType(t1 As TType, t2 As TType, op As String) As TType
        Dim h = TType.Higher(t1, t2)
        If h Is Nothing Then Return Nothing
        If h.Name = "decimal" OrElse h.Name = "numeric" Then
            Dim p1 = If(t1.IsInteger, 19, t1.Precision), s1 = If(t1.IsInteger, 0, If(t1.Name = "decimal" OrElse t1.Name = "numeric", t1.Scale, 4))
            Dim p2 = If(t2.IsInteger, 19, t2.Precision), s2 = If(t2.IsInteger, 0, If(t2.Name = "decimal" OrElse t2.Name = "numeric", t2.Scale, 4))
            Select Case op
                Case "*" : Return New TType("decimal", 0, 38, Math.Min(s1 + s2, 12))
                Case "/" : Return New TType("decimal", 0, 38, Math.Max(6, Math.Min(s1 + p2 + 1, 12)))
                Case Else : Return New TType("decimal", 0, 38, Math.Max(s1, s2))
            End Select
        End If
        If h.Name = "bit" Then Return TType.Int
        Return h
    End Function

    Public Function ExprSql(e As ScalarExpression, ByRef t As TType) As String
        t = Nothing
        If e Is Nothing Then Return "NULL"
        If TypeOf e Is ColumnReferenceExpression Then
            Dim cr = CType(e, ColumnReferenceExpression)
            If cr.ColumnType = ColumnType.Wildcard Then Return "*"
            If cr.MultiPartIdentifier Is Nothing Then
                If cr.ColumnType = ColumnType.PseudoColumnIdentity OrElse cr.ColumnType = ColumnType.IdentityCol Then Return "rowid"
                Throw New TSqlException("Unsupported column reference.", 102)
            End If
            Dim parts = cr.MultiPartIdentifier.Identifiers
            Dim found As Boolean
            t = ResolveColumn(parts, found)
            If parts.Count >= 2 Then Return Q(parts(parts.Count - 2).Value) & "." & Q(parts(parts.Count - 1).Value)
            Return Q(parts(0).Value)
        End If
        If TypeOf e Is IntegerLiteral Then
            Dim v = CType(e, IntegerLiteral).Value
            Dim l As Long
            If Long.TryParse(v, l) Then
                t = If(l >= Integer.MinValue AndAlso l <= Integer.MaxValue, TType.Int, TType.BigInt)
                Return l.ToString(Inv)
            End If
            t = New TType("decimal", 0, 38, 0)
            Return v
        End If
        If TypeOf e Is NumericLiteral Then
            Dim v = CType(e, NumericLiteral).Value
            Dim sc = If(v.Contains("."), v.Length - v.IndexOf("."c) - 1, 0)
            t = New TType("decimal", 0, Math.Max(v.Replace(".", "").Replace("-", "").Length, sc + 1), sc)
            If v.StartsWith(".") Then v = "0" & v
            If v.EndsWith(".") Then v &= "0"
            If Not v.Contains(".") AndAlso Not v.ToLowerInvariant().Contains("e") Then v &= ".0"
            Return v
        End If
        If TypeOf e Is RealLiteral Then
            t = TType.Float
            Return Double.Parse(CType(e, RealLiteral).Value, Inv).ToString("R", Inv)
        End If
        If TypeOf e Is MoneyLiteral Then
            t = New TType("money")
            Return CType(e, MoneyLiteral).Value.TrimStart("$"c)
        End If
        If TypeOf e Is StringLiteral Then
            Dim sl = CType(e, StringLiteral)
            t = New TType(If(sl.IsNational, "nvarchar", "varchar"), Math.Max(1, sl.Value.Length))
            Return Lit(sl.Value)
        End If
        If TypeOf e Is NullLiteral Then Return "NULL"
        If TypeOf e Is IdentifierLiteral Then
            t = New TType("nvarchar", 128)
            Return Lit(CType(e, IdentifierLiteral).Value)
        End If
        If TypeOf e Is BinaryLiteral Then
            t = TType.VarBinary
            Dim hex = CType(e, BinaryLiteral).Value
            If hex.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then hex = hex.Substring(2)
            If hex.Length Mod 2 = 1 Then hex = "0" & hex
            Return "X'" & hex & "'"
        End If
        ' DEFAULT becomes NULL here, whereas SQL Server substitutes the column's declared default.
        If TypeOf e Is DefaultLiteral Then Return "NULL"
        If TypeOf e Is VariableReference Then Return VariableSql(CType(e, VariableReference).Name, t)
        If TypeOf e Is GlobalVariableExpression Then Return GlobalSql(CType(e, GlobalVariableExpression).Name, t)
        If TypeOf e Is ParenthesisExpression Then Return "(" & ExprSql(CType(e, ParenthesisExpression).Expression, t) & ")"
        If TypeOf e Is UnaryExpression Then
            Dim u = CType(e, UnaryExpression)
            Dim inner = ExprSql(u.Expression, t)
            If IsStringLike(t) Then inner = "t_num(" & inner & ")" : t = TType.Float
            Select Case u.UnaryExpressionType
                Case UnaryExpressionType.Negative : Return "(-" & inner & ")"
                Case UnaryExpressionType.BitwiseNot : Return "(~" & inner & ")"
            End Select
            Return inner
        End If
        If TypeOf e Is BinaryExpression Then Return BinarySql(CType(e, BinaryExpression), t)
        If TypeOf e Is FunctionCall Then Return FunctionSql(CType(e, FunctionCall), t)
        If TypeOf e Is LeftFunctionCall Then
            Dim a = CType(e, LeftFunctionCall).Parameters
            Dim t1 As TType = Nothing, t2 As TType = Nothing
            Dim s = "t_left(" & ExprSql(a(0), t1) & ", " & ExprSql(a(1), t2) & ")"
            t = If(IsStringLike(t1), t1, TType.VarChar)
            Return s
        End If
        If TypeOf e Is RightFunctionCall Then
            Dim a = CType(e, RightFunctionCall).Parameters
            Dim t1 As TType = Nothing, t2 As TType = Nothing
            Dim s = "t_right(" & ExprSql(a(0), t1) & ", " & ExprSql(a(1), t2) & ")"
            t = If(IsStringLike(t1), t1, TType.VarChar)
            Return s
        End If
        If TypeOf e Is ConvertCall Then
            Dim c = CType(e, ConvertCall)
            Return ConvertSql(c.DataType, c.Parameter, c.Style, False, t)
        End If
        If TypeOf e Is TryConvertCall Then
            Dim c = CType(e, TryConvertCall)
            Return ConvertSql(c.DataType, c.Parameter, c.Style, True, t)
        End If
        If TypeOf e Is CastCall Then
            Dim c = CType(e, CastCall)
            Return ConvertSql(c.DataType, c.Parameter, Nothing, False, t)
        End If
        If TypeOf e Is TryCastCall Then
            Dim c = CType(e, TryCastCall)
            Return ConvertSql(c.DataType, c.Parameter, Nothing, True, t)
        End If
        If TypeOf e Is ParameterlessCall Then
            Dim pc = CType(e, ParameterlessCall)
            Select Case pc.ParameterlessCallType
                Case ParameterlessCallType.CurrentTimestamp
                    t = TType.DateTime : Return "t_getdate()"
                Case ParameterlessCallType.CurrentDate
                    t = TType.Date : Return "t_convert('date', t_getdate(), 0, 'datetime')"
            End Select
            ' Niladic keywords other than CURRENT_TIMESTAMP and CURRENT_DATE give the fixed text
            ' dbo here, whatever the session's user. In SQL Server, CURRENT_USER, SESSION_USER and
            ' SYSTEM_USER return the actual user or login name.
            t = New TType("nvarchar", 128)
            Return Lit("dbo")
        End If
        If TypeOf e Is SearchedCaseExpression Then
            Dim sc = CType(e, SearchedCaseExpression)
            Dim sb As New StringBuilder("(CASE")
            For Each w In sc.WhenClauses
                Dim tt As TType = Nothing
                Dim th = ExprSql(w.ThenExpression, tt)
                sb.Append(" WHEN ").Append(PredSql(w.WhenExpression)).Append(" THEN ").Append(th)
                t = CaseType(t, tt)
            Next
            If sc.ElseExpression IsNot Nothing Then
                Dim tt As TType = Nothing
                sb.Append(" ELSE ").Append(ExprSql(sc.ElseExpression, tt))
                t = CaseType(t, tt)
            End If
            sb.Append(" END)")
            Return sb.ToString()
        End If
        If TypeOf e Is SimpleCaseExpression Then
            Dim sc = CType(e, SimpleCaseExpression)
            Dim sb As New StringBuilder("(CASE")
            For Each w In sc.WhenClauses
                Dim tt As TType = Nothing
                Dim th = ExprSql(w.ThenExpression, tt)
                sb.Append(" WHEN ").Append(CompareSql(sc.InputExpression, w.WhenExpression, "=")).Append(" THEN ").Append(th)
                t = CaseType(t, tt)
            Next
            If sc.ElseExpression IsNot Nothing Then
                Dim tt As TType = Nothing
                sb.Append(" ELSE ").Append(ExprSql(sc.ElseExpression, tt))
                t = CaseType(t, tt)
            End If
            sb.Append(" END)")
            Return sb.ToString()
        End If
        If TypeOf e Is CoalesceExpression Then
            Dim ce = CType(e, CoalesceExpression)
            Dim items As New List(Of String)
            For Each x In ce.Expressions
                Dim tt As TType = Nothing
                items.Add(ExprSql(x, tt))
                t = CaseType(t, tt)
            Next
            If items.Count = 1 Then Return items(0)
            Return "coalesce(" & String.Join(", ", items) & ")"
        End If
        If TypeOf e Is NullIfExpression Then
            Dim ne = CType(e, NullIfExpression)
            Dim a = ExprSql(ne.FirstExpression, t)
            Return "(CASE WHEN " & CompareSql(ne.FirstExpression, ne.SecondExpression, "=") & " THEN NULL ELSE " & a & " END)"
        End If
        If TypeOf e Is IIfCall Then
            Dim ic = CType(e, IIfCall)
            Dim t1 As TType = Nothing, t2 As TType = Nothing
            Dim a = ExprSql(ic.ThenExpression, t1)
            Dim b = ExprSql(ic.ElseExpression, t2)
            t = CaseType(t1, t2)
            Return "(CASE WHEN " & PredSql(ic.Predicate) & " THEN " & a & " ELSE " & b & " END)"
        End If
        If TypeOf e Is ScalarSubquery Then
            Dim sq = CType(e, ScalarSubquery)
            Dim cols As List(Of ColInfo) = Nothing
            PushScope()
            Try
                Dim s = QuerySql(sq.QueryExpression, cols)
                If cols IsNot Nothing AndAlso cols.Count > 0 Then t = cols(0).Type
                Return "(" & s & ")"
            Finally
                PopScope()
            End Try
        End If
        Throw New TSqlException("Unsupported expression " & e.GetType().Name, 102)
    End Function

    Private Shared Function CaseType(a As TType, b As TType) As TType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        Return TType.Higher(a, b)
    End Function

    Private Function BinarySql(b As BinaryExpression, ByRef t As TType) As String
        Dim t1 As TType = Nothing, t2 As TType = Nothing
        Dim x = ExprSql(b.FirstExpression, t1)
        Dim y = ExprSql(b.SecondExpression, t2)
        Select Case b.BinaryExpressionType
            Case BinaryExpressionType.Add
                Return AddSql(x, t1, y, t2, t)
            Case BinaryExpressionType.Concat
                t = TType.NVarChar
                Return "(" & x & " || " & y & ")"
        End Select
        If IsStringLike(t1) Then x = "t_num(" & x & ")" : t1 = Nothing
        If IsStringLike(t2) Then y = "t_num(" & y & ")" : t2 = Nothing
        Select Case b.BinaryExpressionType
            Case BinaryExpressionType.Subtract
                If IsDt(t1) AndAlso IsNum(t2) Then t = t1 : Return "t_dateadd('day', -(" & y & "), " & x & ")"
                If IsDt(t1) AndAlso IsDt(t2) Then t = TType.DateTime : Return "t_dateadd('day', t_datediff('day'," & y & "," & x & "), '1900-01-01')"
                t = ArithType(If(t1, t2), If(t2, t1), "-")
                Return "(" & x & " - " & y & ")"
            Case BinaryExpressionType.Multiply
                t = ArithType(If(t1, t2), If(t2, t1), "*")
                Return "(" & x & " * " & y & ")"
            Case BinaryExpressionType.Divide
                t = ArithType(If(t1, t2), If(t2, t1), "/")
                If t IsNot Nothing AndAlso t.IsInteger Then Return "(" & x & " / " & y & ")"
                If t Is Nothing Then Return "(" & x & " / " & y & ")"
                Return "((" & x & ") * 1.0 / " & y & ")"
            Case BinaryExpressionType.Modulo
                t = ArithType(If(t1, t2), If(t2, t1), "%")
                Return "(" & x & " % " & y & ")"
            Case BinaryExpressionType.BitwiseAnd
                t = If(t1, TType.Int) : Return "(" & x & " & " & y & ")"
            Case BinaryExpressionType.BitwiseOr
                t = If(t1, TType.Int) : Return "(" & x & " | " & y & ")"
            Case BinaryExpressionType.BitwiseXor
                t = If(t1, TType.Int) : Return "((" & x & " | " & y & ") - (" & x & " & " & y & "))"
        End Select
        Throw New TSqlException("Unsupported operator.", 102)
    End Function

    Private Function ConvertSql(dt As DataTypeReference, p As ScalarExpression, style As ScalarExpression, isTry As Boolean, ByRef t As TType) As String
        t = DataType(dt)
        If t.IsString AndAlso (dt Is Nothing OrElse TypeOf dt IsNot ParameterizedDataTypeReference OrElse CType(dt, ParameterizedDataTypeReference).Parameters.Count = 0) Then t.Length = 30
        Dim st As TType = Nothing
        Dim v = ExprSql(p, st)
        Dim s = "NULL"
        If style IsNot Nothing Then
            Dim tt As TType = Nothing
            s = ExprSql(style, tt)
        End If
        ' convert to the same kind needs no call
        If style Is Nothing AndAlso st IsNot Nothing AndAlso st.IsInteger AndAlso t.IsInteger AndAlso t.Name <> "bit" Then Return v
        Return If(isTry, "t_tryconvert(", "t_convert(") & Lit(t.ToSql()) & ", " & v & ", " & s & ", " & If(st Is Nothing, "NULL", Lit(st.ToSql())) & ")"
    End Function

    Private Function GlobalSql(name As String, ByRef t As TType) As String
        Select Case name.ToUpperInvariant()
            Case "@@IDENTITY"
                ' @@IDENTITY and SCOPE_IDENTITY both read last_insert_rowid(), so they always
                ' agree here. SQL Server keeps them apart when a trigger inserts into another
                ' table.
                t = New TType("numeric", 0, 38, 0) : Return "last_insert_rowid()"
            Case "@@ROWCOUNT"
                t = TType.Int : Return Param("g", frame.RowCount)
            Case "@@ERROR"
                t = TType.Int : Return Param("g", frame.LastErrorNumber)
            Case "@@TRANCOUNT"
                t = TType.Int : Return Param("g", ctx.TranCount)
            Case "@@VERSION"
                ' @@VERSION is a fixed text here, not the build information of a running server.
                t = New TType("nvarchar", 300) : Return Lit("Microsoft SQL Server 2019 (RTM) - 15.0.2000.5 (X64) (SelnoNix stand-in on SQLite)")
            Case "@@SERVERNAME"
                t = New TType("nvarchar", 128) : Return Lit(Environment.MachineName)
            Case "@@SERVICENAME"
                t = New TType("nvarchar", 128) : Return Lit("MSSQLSERVER")
            Case "@@SPID"
                t = TType.Int : Return ctx.Spid.ToString(Inv)
            Case "@@FETCH_STATUS"
                ' @@FETCH_STATUS is always -1 here, whereas SQL Server reports the outcome of the
                ' last FETCH, which is 0 after a successful one.
                t = TType.Int : Return "-1"
            Case "@@LANGUAGE"
                ' @@LANGUAGE is fixed at us_english regardless of SET LANGUAGE, which changes it
                ' in SQL Server.
                t = New TType("nvarchar", 128) : Return "'us_english'"
            Case "@@DATEFIRST"
                ' @@DATEFIRST stays 7 in this stub regardless of SET DATEFIRST, which changes it
                ' in SQL Server.
                t = TType.Int : Return "7"
            Case "@@MAX_PRECISION"
                t = TType.Int : Return "38"
            Case "@@MICROSOFTVERSION"
                t = TType.Int : Return "251658240"
            Case "@@OPTIONS", "@@LOCK_TIMEOUT", "@@NESTLEVEL", "@@PROCID"
                ' All four are fixed at 0. In SQL Server, @@LOCK_TIMEOUT is -1 until a timeout is
                ' set, @@NESTLEVEL counts the current module nesting, and @@PROCID gives the
                ' running module's object id.
                t = TType.Int : Return "0"
        End Select
        Throw New TSqlException("Unknown global variable " & name & ".", 137, 15)
    End Function

    Private Function DatePartArg(e As ScalarExpression) As String
        If TypeOf e Is ColumnReferenceExpression Then
            Dim cr = CType(e, ColumnReferenceExpression)
            Return Lit(NormPart(cr.MultiPartIdentifier.Identifiers(0).Value))
        End If
        If TypeOf e Is StringLiteral OrElse TypeOf e Is IdentifierLiteral Then Return Lit(NormPart(CType(e, Literal).Value))
        Dim t As TType = Nothing
        Return ExprSql(e, t)
    End Function

    Private Function FunctionSql(f As FunctionCall, ByRef t As TType) As String
        Dim name = f.FunctionName.Value.ToUpperInvariant()
        Dim ps = f.Parameters
        Dim target As String = Nothing
        If f.CallTarget IsNot Nothing Then
            Dim mp = TryCast(f.CallTarget, MultiPartIdentifierCallTarget)
            If mp IsNot Nothing Then target = String.Join(".", mp.MultiPartIdentifier.Identifiers.Select(Function(i) i.Value))
        End If
        ' user defined scalar functions (dbo.name(...))
        If target IsNot Nothing OrElse ctx.HasUserFunction(f.FunctionName.Value) Then
            Dim fn = ctx.GetUserFunction(f.FunctionName.Value)
            If fn Is Nothing Then Throw New TSqlException("Cannot find either column """ & If(target, "dbo") & """ or the user-defined function or aggregate """ & If(target IsNot Nothing, target & ".", "") & f.FunctionName.Value & """, or the name is ambiguous.", 4121)
            Dim args As New List(Of String)
            For Each p In ps
                Dim tt As TType = Nothing
                args.Add(ExprSql(p, tt))
            Next
            t = fn.ReturnType
            Return ctx.EnsureUdf(fn) & "(" & String.Join(", ", args) & ")"
        End If

        Dim a As New List(Of String)
        Dim ts As New List(Of TType)
        Dim skipFirst = (name = "DATEADD" OrElse name = "DATEDIFF" OrElse name = "DATEPART" OrElse name = "DATENAME" OrElse name = "DATEDIFF_BIG" OrElse name = "DATETRUNC")
        For i = 0 To ps.Count - 1
            If i = 0 AndAlso skipFirst Then
                a.Add(DatePartArg(ps(0)))
                ts.Add(Nothing)
                Continue For
            End If
            Dim tt As TType = Nothing
            a.Add(ExprSql(ps(i), tt))
            ts.Add(tt)
        Next
        Dim distinct = If(f.UniqueRowFilter = UniqueRowFilter.Distinct, "DISTINCT ", "")
        Dim arg0T = If(ts.Count > 0, ts(0), Nothing)
        Dim over = ""
        If f.OverClause IsNot Nothing Then over = OverSql(f.OverClause)
        Select Case name
            ' aggregates and window functions
            Case "COUNT"
                t = TType.Int
                Return "count(" & distinct & If(a.Count = 0, "*", a(0)) & ")" & over
            Case "COUNT_BIG"
                t = TType.BigInt
                Return "count(" & distinct & If(a.Count = 0, "*", a(0)) & ")" & over
            Case "SUM"
                If arg0T Is Nothing Then
                    t = Nothing
                ElseIf arg0T.Name = "decimal" OrElse arg0T.Name = "numeric" Then
                    t = New TType("decimal", 0, 38, arg0T.Scale)
                ElseIf arg0T.Name = "int" OrElse arg0T.Name = "smallint" OrElse arg0T.Name = "tinyint" OrElse arg0T.Name = "bit" Then
                    t = TType.Int
                ElseIf arg0T.IsString Then
                    t = TType.Float
                Else
                    t = arg0T
                End If
                Dim inner = If(IsStringLike(arg0T), "t_num(" & a(0) & ")", a(0))
                If t IsNot Nothing AndAlso t.IsInteger Then Return "sum(" & distinct & inner & ")" & over
                Return "sum(" & distinct & inner & ")" & over
            Case "AVG"
                If arg0T IsNot Nothing AndAlso arg0T.IsInteger Then
                    t = arg0T
                    Return "CAST(avg(" & distinct & a(0) & ")" & over & " AS INTEGER)"
                End If
                If arg0T IsNot Nothing AndAlso (arg0T.Name = "decimal" OrElse arg0T.Name = "numeric") Then t = New TType("decimal", 0, 38, Math.Max(6, arg0T.Scale)) Else t = If(arg0T Is Nothing, Nothing, TType.Float)
                Return "avg(" & distinct & If(IsStringLike(arg0T), "t_num(" & a(0) & ")", a(0)) & ")" & over
            Case "MIN", "MAX"
                t = arg0T
                Return name.ToLowerInvariant() & "(" & distinct & a(0) & ")" & over
            Case "STDEV", "STDEVP", "VAR", "VARP"
                ' STDEV, STDEVP, VAR and VARP raise an error in this stub, although SQL Server
                ' provides them as aggregates.
                Throw New TSqlException("'" & name & "' is not supported.", 195)
            Case "STRING_AGG"
                t = TType.NVarChar
                Return "group_concat(" & a(0) & ", " & a(1) & ")" & over
            Case "ROW_NUMBER", "RANK", "DENSE_RANK", "NTILE"
                t = TType.BigInt
                Return name.ToLowerInvariant() & "(" & String.Join(", ", a) & ")" & over
            Case "LAG", "LEAD", "FIRST_VALUE", "LAST_VALUE"
                t = arg0T
                Return name.ToLowerInvariant() & "(" & String.Join(", ", a) & ")" & over
            Case "GROUPING"
                t = TType.Int : Return "0"

            ' null handling
            Case "ISNULL"
                t = If(arg0T, ts(1))
                Dim second = a(1)
                If arg0T IsNot Nothing Then second = CoerceSql(a(1), arg0T, ts(1))
                Return "ifnull(" & a(0) & ", " & second & ")"

            ' strings
            Case "LEN"
                t = TType.Int : Return "t_len(" & a(0) & ")"
            Case "DATALENGTH"
                t = TType.Int : Return "t_datalength(" & a(0) & ")"
            Case "UPPER", "LOWER", "LTRIM", "RTRIM", "TRIM", "REVERSE"
                t = If(IsStringLike(arg0T), arg0T, TType.VarChar)
                If name = "TRIM" AndAlso a.Count > 1 Then Return "trim(" & a(0) & ", " & a(1) & ")"
                Return "t_" & name.ToLowerInvariant() & "(" & a(0) & ")"
            Case "SUBSTRING"
                t = If(IsStringLike(arg0T), arg0T, TType.VarChar)
                Return "t_substring(" & String.Join(", ", a) & ")"
            Case "LEFT", "RIGHT"
                t = If(IsStringLike(arg0T), arg0T, TType.VarChar)
                Return "t_" & name.ToLowerInvariant() & "(" & String.Join(", ", a) & ")"
            Case "REPLACE"
                t = If(IsStringLike(arg0T), New TType(arg0T.Name, If(arg0T.Length > 0, Math.Max(arg0T.Length, 4000), arg0T.Length)), TType.NVarChar)
                Return "t_replace(" & String.Join(", ", a) & ")"
            Case "CHARINDEX", "PATINDEX"
                t = TType.Int : Return "t_" & name.ToLowerInvariant() & "(" & String.Join(", ", a) & ")"
            Case "REPLICATE", "STUFF"
                t = If(IsStringLike(arg0T), New TType(arg0T.Name, -1), TType.VarChar)
                Return "t_" & name.ToLowerInvariant() & "(" & String.Join(", ", a) & ")"
            Case "SPACE"
                t = TType.VarChar : Return "t_space(" & a(0) & ")"
            Case "CONCAT"
                t = TType.NVarChar : Return "t_concat(" & String.Join(", ", a) & ")"
            Case "CONCAT_WS"
                t = TType.NVarChar
                Return "t_replace(t_concat(" & String.Join(", " & a(0) & ", ", a.Skip(1)) & "), '', '')"
            Case "STR"
                ' The result type stays varchar(10) even when a length argument is given, while
                ' SQL Server sizes STR's result from that length.
                t = New TType("varchar", 10) : Return "t_str(" & String.Join(", ", a) & ")"
            Case "FORMAT"
                t = New TType("nvarchar", 4000)
                Return "t_format(" & a(0) & ", " & a(1) & ", " & If(a.Count > 2, a(2), "NULL") & ", " & If(arg0T Is Nothing, "NULL", Lit(arg0T.ToSql())) & ")"
            Case "CHAR", "NCHAR"
                ' Both functions are typed char(1) here, whereas SQL Server types NCHAR's result
                ' as nchar(1).
                t = New TType("char", 1) : Return "char(" & a(0) & ")"
            Case "ASCII", "UNICODE"
                t = TType.Int : Return "unicode(" & a(0) & ")"
            Case "QUOTENAME"
                ' The name is wrapped in brackets without doubling embedded ] characters, and any
                ' second quote-character argument is ignored. SQL Server's QUOTENAME doubles ] and
                ' honours the chosen quote character.
                t = New TType("nvarchar", 258) : Return "('[' || " & a(0) & " || ']')"
            Case "NEWID"
                t = New TType("uniqueidentifier") : Return "t_newid()"

            ' numbers
            Case "ISNUMERIC", "ISDATE"
                t = TType.Int : Return "t_" & name.ToLowerInvariant() & "(" & a(0) & ")"
            Case "ROUND"
                t = If(IsStringLike(arg0T), TType.Float, arg0T)
                Return "t_round(" & String.Join(", ", a) & ")"
            Case "ABS", "CEILING", "FLOOR", "SIGN"
                t = If(IsStringLike(arg0T), TType.Float, arg0T)
                If (name = "CEILING" OrElse name = "FLOOR") AndAlso t IsNot Nothing AndAlso (t.Name = "decimal" OrElse t.Name = "numeric") Then t = New TType("decimal", 0, t.Precision, 0)
                If name = "SIGN" Then Return "t_sign(" & a(0) & ")"
                Return "t_" & name.ToLowerInvariant() & "(" & a(0) & ")"
            Case "POWER"
                t = If(arg0T Is Nothing OrElse IsStringLike(arg0T), TType.Float, arg0T)
                Return "t_power(" & a(0) & ", " & a(1) & ")"
            Case "SQRT"
                t = TType.Float : Return "t_sqrt(" & a(0) & ")"
            Case "PI"
                t = TType.Float : Return "3.14159265358979"
            Case "RAND"
                ' Any seed argument is ignored, so RAND(seed) does not repeat its value as it does
                ' in SQL Server.
                t = TType.Float : Return "((random() & 1000000) / 1000000.0)"

            ' dates
            Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP", "SYSDATETIMEOFFSET"
                ' SYSDATETIME and SYSDATETIMEOFFSET are typed datetime here, whereas SQL Server
                ' returns datetime2(7) and datetimeoffset(7).
                t = TType.DateTime : Return "t_getdate()"
            Case "GETUTCDATE", "SYSUTCDATETIME"
                ' SYSUTCDATETIME is typed datetime here, whereas SQL Server returns datetime2(7).
                t = TType.DateTime : Return "t_getutcdate()"
            Case "DATEADD"
                Dim dt = If(ts.Count > 2, ts(2), Nothing)
                t = If(IsDt(dt), dt, TType.DateTime)
                Dim r = "t_dateadd(" & String.Join(", ", a) & ")"
                If t.Name = "date" Then Return "t_cv(" & r & ", 'date')"
                Return r
            Case "DATEDIFF", "DATEDIFF_BIG"
                t = If(name = "DATEDIFF", TType.Int, TType.BigInt)
                Return "t_datediff(" & String.Join(", ", a) & ")"
            Case "DATEPART"
                t = TType.Int : Return "t_datepart(" & String.Join(", ", a) & ")"
            Case "DATENAME"
                t = New TType("nvarchar", 30) : Return "t_datename(" & String.Join(", ", a) & ")"
            Case "YEAR", "MONTH", "DAY"
                t = TType.Int : Return "t_datepart('" & name.ToLowerInvariant() & "', " & a(0) & ")"
            Case "EOMONTH"
                t = TType.Date : Return "t_eomonth(" & String.Join(", ", a) & ")"
            Case "DATEFROMPARTS"
                t = TType.Date : Return "t_datefromparts(" & String.Join(", ", a) & ")"

            ' identity and catalog
            Case "SCOPE_IDENTITY"
                t = New TType("numeric", 0, 38, 0) : Return "last_insert_rowid()"
            Case "IDENT_CURRENT"
                t = New TType("numeric", 0, 38, 0)
                Return "(SELECT seq FROM sqlite_sequence WHERE name = t_objname(" & a(0) & ") COLLATE NOCASE)"
            Case "OBJECT_ID"
                t = TType.Int
                Return TSqlCatalog.ObjectIdSql(a(0))
            Case "OBJECT_NAME"
                t = New TType("nvarchar", 128)
                Return TSqlCatalog.ObjectNameSql(a(0))
            Case "COL_LENGTH"
                t = New TType("smallint")
                Return "(SELECT t_typebytes(coalesce(ct.type, p.type)) FROM sqlite_master m JOIN pragma_table_xinfo(m.name) p LEFT JOIN __tsql_coltypes ct ON ct.tbl = m.name COLLATE NOCASE AND ct.col = p.name COLLATE NOCASE WHERE m.name = t_objname(" & a(0) & ") COLLATE NOCASE AND p.name = " & a(1) & " COLLATE NOCASE)"
            Case "DB_NAME"
                t = New TType("nvarchar", 128)
                If a.Count > 0 Then Return "(SELECT name FROM (" & TSqlCatalog.DatabasesSql(ctx) & ") WHERE database_id = " & a(0) & ")"
                Return Lit(ctx.Database)
            Case "DB_ID"
                t = TType.Int
                If a.Count > 0 Then Return "(SELECT database_id FROM (" & TSqlCatalog.DatabasesSql(ctx) & ") WHERE name = " & a(0) & " COLLATE NOCASE)"
                Return "(SELECT database_id FROM (" & TSqlCatalog.DatabasesSql(ctx) & ") WHERE name = " & Lit(ctx.Database) & " COLLATE NOCASE)"
            Case "SCHEMA_NAME"
                ' SCHEMA_NAME and SCHEMA_ID ignore their argument and always give dbo and 1. SQL
                ' Server looks up the given schema and returns NULL for an unknown one.
                t = New TType("nvarchar", 128) : Return "'dbo'"
            Case "SCHEMA_ID"
                t = TType.Int : Return "1"
            Case "USER_NAME", "SUSER_NAME", "SUSER_SNAME", "ORIGINAL_LOGIN", "CURRENT_USER", "SESSION_USER", "SYSTEM_USER"
                t = New TType("nvarchar", 128) : Return Lit(If(ctx.User, "sa"))
            Case "HOST_NAME"
                t = New TType("nvarchar", 128) : Return Lit(Environment.MachineName)
            Case "APP_NAME"
                ' APP_NAME gives an empty string here, whereas SQL Server returns the application
                ' name the client set for the session.
                t = New TType("nvarchar", 128) : Return "''"
            Case "IS_SRVROLEMEMBER", "IS_MEMBER", "HAS_DBACCESS", "HAS_PERMS_BY_NAME"
                ' These permission and membership checks always give 1 in this stub, while SQL
                ' Server evaluates them for the current login or user.
                t = TType.Int : Return "1"
            Case "SERVERPROPERTY", "DATABASEPROPERTYEX", "CONNECTIONPROPERTY"
                t = New TType("nvarchar", 128)
                ' Only a string literal as the last argument selects the property. Any other
                ' expression is looked up as an empty name, while SQL Server evaluates the
                ' expression.
                Dim pn = If(TypeOf ps(ps.Count - 1) Is StringLiteral, CType(ps(ps.Count - 1), StringLiteral).Value, "")
                Return TSqlCatalog.ServerPropertySql(pn)
            Case "ERROR_MESSAGE"
                t = New TType("nvarchar", 4000) : Return Param("g", frame.CatchMessage)
            Case "ERROR_NUMBER"
                t = TType.Int : Return Param("g", frame.CatchNumber)
            Case "ERROR_SEVERITY"
                ' ERROR_SEVERITY is fixed at 16, and ERROR_STATE and ERROR_LINE below at 1,
                ' whenever a caught message exists. SQL Server reports the actual severity, state
                ' and line of the error.
                t = TType.Int : Return Param("g", If(frame.CatchMessage Is Nothing, CObj(Nothing), 16))
            Case "ERROR_STATE"
                t = TType.Int : Return Param("g", If(frame.CatchMessage Is Nothing, CObj(Nothing), 1))
            Case "ERROR_LINE"
                t = TType.Int : Return Param("g", If(frame.CatchMessage Is Nothing, CObj(Nothing), 1))
            Case "ERROR_PROCEDURE"
                ' ERROR_PROCEDURE is always NULL here, while SQL Server names the module in which
                ' the error occurred.
                t = New TType("nvarchar", 128) : Return "NULL"
            Case "XACT_STATE"
                ' XACT_STATE only yields 1 or 0 here and never -1, the value SQL Server gives for
                ' an uncommittable transaction.
                t = New TType("smallint") : Return If(ctx.TranCount > 0, "1", "0")
        End Select
        Throw New TSqlException("'" & f.FunctionName.Value & "' is not a recognized built-in function name.", 195, 15)
    End Function

    Private Function OverSql(o As OverClause) As String
        Dim parts As New List(Of String)
        If o.Partitions IsNot Nothing AndAlso o.Partitions.Count > 0 Then
            Dim ps As New List(Of String)
            For Each p In o.Partitions
                Dim t As TType = Nothing
                ps.Add(ExprSql(p, t))
            Next
            parts.Add("PARTITION BY " & String.Join(", ", ps))
        End If
        If o.OrderByClause IsNot Nothing Then parts.Add(OrderSql(o.OrderByClause, Nothing, Nothing).Trim())
        If o.WindowFrameClause IsNot Nothing Then
            Dim w = o.WindowFrameClause
            Dim kind = If(w.WindowFrameType = WindowFrameType.Rows, "ROWS", "RANGE")
            If w.Bottom IsNot Nothing Then
                parts.Add(kind & " BETWEEN " & DelimSql(w.Top) & " AND " & DelimSql(w.Bottom))
            Else
                parts.Add(kind & " " & DelimSql(w.Top))
            End If
        End If
        Return " OVER (" & String.Join(" ", parts) & ")"
    End Function

    Private Function DelimSql(d As WindowDelimiter) As String
        Dim t As TType = Nothing
        Select Case d.WindowDelimiterType
            Case WindowDelimiterType.UnboundedPreceding : Return "UNBOUNDED PRECEDING"
            Case WindowDelimiterType.UnboundedFollowing : Return "UNBOUNDED FOLLOWING"
            Case WindowDelimiterType.CurrentRow : Return "CURRENT ROW"
            Case WindowDelimiterType.ValuePreceding : Return ExprSql(d.OffsetValue, t) & " PRECEDING"
            Case Else : Return ExprSql(d.OffsetValue, t) & " FOLLOWING"
        End Select
    End Function
End Class
