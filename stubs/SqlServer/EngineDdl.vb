' Stand-in for Microsoft SQL Server: DDL of the T-SQL engine (tables, views, procedures, functions, indexes) and
' BACKUP / RESTORE DATABASE. T-SQL column types are kept in the SQLite declared types (see TType.ToSqliteDecl), and
' in the table __tsql_coltypes where SQLite cannot keep them (identity columns, computed columns, view columns).

Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Friend Class ColDef
    Public Name As String
    Public Type As TType
    Public NotNull As Boolean
    Public DefaultSql As String
    Public IsIdentity As Boolean
    Public ComputedSql As String
    Public PrimaryKey As Boolean
    Public Unique As Boolean
End Class

Friend Class TableDef
    Public Name As String
    Public Cols As New List(Of ColDef)
    Public PkCols As New List(Of String)
    Public UniqueSets As New List(Of List(Of String))
End Class

Friend Module TSqlDdl

    Private Function Q(n As String) As String
        Return SqlTranslator.Q(n)
    End Function

    Private Sub Exec(ctx As SessionContext, sql As String, Optional tr As SqlTranslator = Nothing)
        Using cmd = ctx.Conn.CreateCommand()
            cmd.CommandText = sql
            If TSqlEngine.Debug Then Console.Error.WriteLine("SQLITE: " & sql)
            If tr IsNot Nothing Then
                For Each kv In tr.UsedParams
                    cmd.Parameters.AddWithValue(kv.Key, If(kv.Value, DBNull.Value))
                Next
            End If
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function ObjectExists(ctx As SessionContext, name As String) As Boolean
        If ctx.GetTable(name) IsNot Nothing Then Return True
        Using cmd = ctx.Conn.CreateCommand()
            cmd.CommandText = "SELECT count(*) FROM __tsql_objects WHERE name = @n COLLATE NOCASE"
            cmd.Parameters.AddWithValue("@n", name)
            Return Convert.ToInt64(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    ' ---------------------------------------------------------------- table definitions

    ''' <summary>SQL literal of a constant default, coerced to the column type; Nothing when the default is not a constant.</summary>
    Private Function ConstantDefault(e As ScalarExpression, t As TType) As String
        While TypeOf e Is ParenthesisExpression
            e = CType(e, ParenthesisExpression).Expression
        End While
        Dim v As Object
        If TypeOf e Is NullLiteral Then Return "NULL"
        If TypeOf e Is StringLiteral Then
            v = CType(e, StringLiteral).Value
        ElseIf TypeOf e Is IntegerLiteral OrElse TypeOf e Is NumericLiteral OrElse TypeOf e Is RealLiteral OrElse TypeOf e Is MoneyLiteral Then
            v = ToNumber(CType(e, Literal).Value.TrimStart("$"c))
        ElseIf TypeOf e Is UnaryExpression AndAlso CType(e, UnaryExpression).UnaryExpressionType = UnaryExpressionType.Negative AndAlso TypeOf CType(e, UnaryExpression).Expression Is Literal Then
            Dim n = ToNumber(CType(CType(e, UnaryExpression).Expression, Literal).Value)
            v = If(TypeOf n Is Long, CObj(-CLng(n)), CObj(-CDbl(n)))
        Else
            Return Nothing
        End If
        Dim c = Coerce(v, t)
        If c Is Nothing Then Return "NULL"
        If TypeOf c Is Long Then Return CLng(c).ToString(Inv)
        If TypeOf c Is Double Then Return CDbl(c).ToString("R", Inv)
        Return SqlTranslator.Lit(ToText(c))
    End Function

    Private Function ColDefFrom(ctx As SessionContext, fr As Frame, cd As ColumnDefinition, scopeCols As List(Of ColInfo)) As ColDef
        Dim c As New ColDef With {.Name = cd.ColumnIdentifier.Value, .Type = SqlTranslator.DataType(cd.DataType)}
        If cd.ComputedColumnExpression IsNot Nothing Then
            Dim tr As New SqlTranslator(ctx, fr)
            tr.AddScopeTable("", "", scopeCols)
            Dim t As TType = Nothing
            c.ComputedSql = tr.ExprSql(cd.ComputedColumnExpression, t)
            If tr.UsedParams.Count > 0 Then Throw New TSqlException("Computed column expressions cannot use variables.", 1759)
            c.Type = If(t, TType.NVarChar)
        End If
        If c.Type Is Nothing Then c.Type = TType.NVarChar
        ' The IDENTITY seed and increment are never read, so the column numbers rows as SQLite's
        ' AUTOINCREMENT does. SQL Server instead starts at the seed and steps by the increment, so
        ' IDENTITY(100, 5) gives 100, 105, and so on.
        If cd.IdentityOptions IsNot Nothing Then c.IsIdentity = True : c.NotNull = True
        If cd.DefaultConstraint IsNot Nothing Then c.DefaultSql = DefaultSql(ctx, fr, cd.DefaultConstraint.Expression, c.Type)
        ' Only nullability, UNIQUE / PRIMARY KEY and DEFAULT column constraints are taken. CHECK
        ' and FOREIGN KEY constraints are passed over without error, while SQL Server enforces
        ' them.
        For Each k In cd.Constraints
            If TypeOf k Is NullableConstraintDefinition Then
                c.NotNull = Not CType(k, NullableConstraintDefinition).Nullable
            ElseIf TypeOf k Is UniqueConstraintDefinition Then
                Dim u = CType(k, UniqueConstraintDefinition)
                If u.IsPrimaryKey Then c.PrimaryKey = True : c.NotNull = True Else c.Unique = True
            ElseIf TypeOf k Is DefaultConstraintDefinition Then
                c.DefaultSql = DefaultSql(ctx, fr, CType(k, DefaultConstraintDefinition).Expression, c.Type)
            End If
        Next
        Return c
    End Function

    Private Function DefaultSql(ctx As SessionContext, fr As Frame, e As ScalarExpression, t As TType) As String
        Dim k = ConstantDefault(e, t)
        If k IsNot Nothing Then Return k
        Dim tr As New SqlTranslator(ctx, fr)
        Dim et As TType = Nothing
        Dim s = tr.ExprSql(e, et)
        Return "(" & SqlTranslator.CoerceSql(s, t, et) & ")"
    End Function

    Private Function BuildTableSql(def As TableDef, sqlName As String, temp As Boolean) As String
        Dim lines As New List(Of String)
        Dim idCol = def.Cols.FirstOrDefault(Function(c) c.IsIdentity)
        For Each c In def.Cols
            If c.IsIdentity Then
                lines.Add(Q(c.Name) & " INTEGER PRIMARY KEY AUTOINCREMENT")
                Continue For
            End If
            Dim sb As New StringBuilder(Q(c.Name) & " " & c.Type.ToSqliteDecl())
            If c.Type.IsString Then sb.Append(" COLLATE NOCASE")
            If c.ComputedSql IsNot Nothing Then
                sb.Append(" GENERATED ALWAYS AS (" & c.ComputedSql & ") VIRTUAL")
            Else
                If c.NotNull Then sb.Append(" NOT NULL")
                If c.DefaultSql IsNot Nothing Then sb.Append(" DEFAULT " & If(c.DefaultSql.StartsWith("("), c.DefaultSql, "(" & c.DefaultSql & ")"))
            End If
            lines.Add(sb.ToString())
        Next
        Dim pk = New List(Of String)(def.PkCols)
        For Each c In def.Cols
            If c.PrimaryKey AndAlso Not pk.Contains(c.Name, StringComparer.OrdinalIgnoreCase) Then pk.Add(c.Name)
        Next
        If pk.Count > 0 Then
            If idCol IsNot Nothing AndAlso pk.Count = 1 AndAlso String.Equals(pk(0), idCol.Name, StringComparison.OrdinalIgnoreCase) Then
                ' the identity column is already the key
            ElseIf idCol IsNot Nothing Then
                lines.Add("UNIQUE (" & String.Join(", ", pk.Select(Function(n) Q(n))) & ")")
            Else
                lines.Add("PRIMARY KEY (" & String.Join(", ", pk.Select(Function(n) Q(n))) & ")")
            End If
        End If
        For Each c In def.Cols
            If c.Unique Then lines.Add("UNIQUE (" & Q(c.Name) & ")")
        Next
        For Each u In def.UniqueSets
            lines.Add("UNIQUE (" & String.Join(", ", u.Select(Function(n) Q(n))) & ")")
        Next
        Return "CREATE " & If(temp, "TEMP ", "") & "TABLE " & Q(sqlName) & " (" & vbLf & "  " & String.Join("," & vbLf & "  ", lines) & vbLf & ")"
    End Function

    Private Sub WriteMeta(ctx As SessionContext, def As TableDef)
        Exec(ctx, "DELETE FROM __tsql_coltypes WHERE tbl = " & SqlTranslator.Lit(def.Name) & " COLLATE NOCASE")
        For Each c In def.Cols
            If c.IsIdentity OrElse c.ComputedSql IsNot Nothing Then
                Exec(ctx, "INSERT OR REPLACE INTO __tsql_coltypes (tbl, col, type, is_identity, expr) VALUES (" & SqlTranslator.Lit(def.Name) & ", " & SqlTranslator.Lit(c.Name) & ", " & SqlTranslator.Lit(c.Type.ToSql()) & ", " & If(c.IsIdentity, "1", "0") & ", " & SqlTranslator.Lit(c.ComputedSql) & ")")
            End If
        Next
    End Sub

    Private Function DefFromTSql(ctx As SessionContext, fr As Frame, name As String, td As TableDefinition) As TableDef
        Dim def As New TableDef With {.Name = name}
        Dim scopeCols As New List(Of ColInfo)
        For Each cd In td.ColumnDefinitions
            If cd.ComputedColumnExpression Is Nothing Then scopeCols.Add(New ColInfo(cd.ColumnIdentifier.Value, If(SqlTranslator.DataType(cd.DataType), TType.NVarChar)))
        Next
        For Each cd In td.ColumnDefinitions
            Dim c = ColDefFrom(ctx, fr, cd, scopeCols)
            If def.Cols.Any(Function(x) String.Equals(x.Name, c.Name, StringComparison.OrdinalIgnoreCase)) Then
                Throw New TSqlException("Column names in each table must be unique. Column name '" & c.Name & "' in table '" & name & "' is specified more than once.", 2705)
            End If
            def.Cols.Add(c)
        Next
        For Each k In td.TableConstraints
            Dim u = TryCast(k, UniqueConstraintDefinition)
            ' Table-level CHECK and FOREIGN KEY constraints are skipped here as well, unlike SQL
            ' Server, which enforces them.
            If u Is Nothing Then Continue For
            Dim names = u.Columns.Select(Function(c) c.Column.MultiPartIdentifier.Identifiers.Last().Value).ToList()
            If u.IsPrimaryKey Then
                def.PkCols.AddRange(names)
                For Each n In names
                    Dim c = def.Cols.FirstOrDefault(Function(x) String.Equals(x.Name, n, StringComparison.OrdinalIgnoreCase))
                    If c IsNot Nothing Then c.NotNull = True
                Next
            Else
                def.UniqueSets.Add(names)
            End If
        Next
        Return def
    End Function

    Public Sub CreateTable(ctx As SessionContext, fr As Frame, name As String, td As TableDefinition, temp As Boolean)
        If ctx.GetTable(name) IsNot Nothing AndAlso (temp = ctx.GetTable(name).IsTemp) Then
            Throw New TSqlException("There is already an object named '" & name & "' in the database.", 2714)
        End If
        Dim def = DefFromTSql(ctx, fr, name, td)
        Exec(ctx, BuildTableSql(def, name, temp))
        If Not temp Then WriteMeta(ctx, def)
        ctx.InvalidateSchema()
    End Sub

    Public Sub CreateTableFromColumns(ctx As SessionContext, name As String, cols As List(Of ColInfo))
        If ctx.GetTable(name) IsNot Nothing Then Throw New TSqlException("There is already an object named '" & name & "' in the database.", 2714)
        Dim def As New TableDef With {.Name = name}
        Dim i = 0
        For Each c In cols
            ' A column with no name is given "Column" plus its position. In SQL Server, SELECT
            ' INTO rejects such a column with error 1038.
            def.Cols.Add(New ColDef With {.Name = If(c.Name = "", "Column" & i, c.Name), .Type = If(c.Type, TType.NVarChar)})
            i += 1
        Next
        Dim temp = name.StartsWith("#")
        Exec(ctx, BuildTableSql(def, name, temp))
        ctx.InvalidateSchema()
    End Sub

    ''' <summary>The definition of an existing table, read back from SQLite and the metadata table.</summary>
    Private Function ReadDef(ctx As SessionContext, ti As TableInfo) As TableDef
        Dim def As New TableDef With {.Name = ti.Name}
        Dim meta As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using cmd = ctx.Conn.CreateCommand()
            cmd.CommandText = "SELECT col, expr FROM __tsql_coltypes WHERE tbl = @n COLLATE NOCASE AND expr IS NOT NULL"
            cmd.Parameters.AddWithValue("@n", ti.Name)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    meta(r.GetString(0)) = r.GetString(1)
                End While
            End Using
        End Using
        Dim pks As New SortedDictionary(Of Long, String)
        Using cmd = ctx.Conn.CreateCommand()
            cmd.CommandText = "PRAGMA main.table_xinfo(" & Q(ti.Name) & ")"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim cname = r.GetString(1)
                    Dim ci = ti.Find(cname)
                    Dim c As New ColDef With {.Name = cname, .Type = If(ci.Type, TType.NVarChar), .NotNull = r.GetInt64(3) <> 0, .IsIdentity = ci.IsIdentity}
                    If Not r.IsDBNull(4) Then c.DefaultSql = r.GetString(4)
                    If ci.IsComputed AndAlso meta.ContainsKey(cname) Then c.ComputedSql = meta(cname)
                    If r.GetInt64(5) > 0 AndAlso Not c.IsIdentity Then pks(r.GetInt64(5)) = cname
                    def.Cols.Add(c)
                End While
            End Using
        End Using
        def.PkCols.AddRange(pks.Values)
        Dim idx As New List(Of String)
        Using cmd = ctx.Conn.CreateCommand()
            cmd.CommandText = "SELECT name FROM pragma_index_list(" & SqlTranslator.Lit(ti.Name) & ") WHERE origin = 'u'"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    idx.Add(r.GetString(0))
                End While
            End Using
        End Using
        For Each i In idx
            Dim names As New List(Of String)
            Using cmd = ctx.Conn.CreateCommand()
                cmd.CommandText = "SELECT name FROM pragma_index_info(" & SqlTranslator.Lit(i) & ") ORDER BY seqno"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        names.Add(r.GetString(0))
                    End While
                End Using
            End Using
            If names.Count > 0 Then def.UniqueSets.Add(names)
        Next
        Return def
    End Function

    ''' <summary>Rebuilds a table with a changed definition, copying the rows of the columns both versions have.</summary>
    Private Sub Rebuild(ctx As SessionContext, ti As TableInfo, change As Action(Of TableDef))
        Dim def = ReadDef(ctx, ti)
        Dim oldNames = def.Cols.Where(Function(c) c.ComputedSql Is Nothing).Select(Function(c) c.Name).ToList()
        change(def)
        ' a unique set naming a dropped column goes with it
        def.UniqueSets.RemoveAll(Function(u) u.Any(Function(n) Not def.Cols.Any(Function(c) String.Equals(c.Name, n, StringComparison.OrdinalIgnoreCase))))
        def.PkCols.RemoveAll(Function(n) Not def.Cols.Any(Function(c) String.Equals(c.Name, n, StringComparison.OrdinalIgnoreCase)))
        Dim common = def.Cols.Where(Function(c) c.ComputedSql Is Nothing AndAlso oldNames.Contains(c.Name, StringComparer.OrdinalIgnoreCase)).Select(Function(c) Q(c.Name)).ToList()
        Dim indexSql As New List(Of String)
        Using cmd = ctx.Conn.CreateCommand()
            cmd.CommandText = "SELECT sql FROM sqlite_master WHERE type = 'index' AND tbl_name = @n COLLATE NOCASE AND sql IS NOT NULL"
            cmd.Parameters.AddWithValue("@n", ti.Name)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    indexSql.Add(r.GetString(0))
                End While
            End Using
        End Using
        Dim tmp = ti.Name & "__rebuild"
        Exec(ctx, "SAVEPOINT rebuild")
        Try
            Exec(ctx, "PRAGMA legacy_alter_table = ON")
            Exec(ctx, "DROP TABLE IF EXISTS " & Q(tmp))
            Exec(ctx, BuildTableSql(def, tmp, False))
            If common.Count > 0 Then
                Exec(ctx, "INSERT INTO " & Q(tmp) & " (" & String.Join(", ", common) & ") SELECT " & String.Join(", ", common) & " FROM " & Q(ti.Name) & " ORDER BY rowid")
            End If
            Exec(ctx, "DROP TABLE " & Q(ti.Name))
            Exec(ctx, "ALTER TABLE " & Q(tmp) & " RENAME TO " & Q(ti.Name))
            Exec(ctx, "PRAGMA legacy_alter_table = OFF")
            WriteMeta(ctx, def)
            For Each s In indexSql
                Try
                    Exec(ctx, s)
                Catch ex As SqliteException
                End Try
            Next
            Exec(ctx, "RELEASE rebuild")
        Catch
            Exec(ctx, "ROLLBACK TO rebuild")
            Exec(ctx, "RELEASE rebuild")
            Exec(ctx, "PRAGMA legacy_alter_table = OFF")
            ctx.InvalidateSchema()
            Throw
        End Try
        ctx.InvalidateSchema()
    End Sub

    Private Function TableFor(ctx As SessionContext, so As SchemaObjectName) As TableInfo
        Dim name = so.BaseIdentifier.Value
        Dim ti = ctx.GetTable(name)
        If ti Is Nothing OrElse ti.IsView Then Throw New TSqlException("Cannot find the object """ & name & """ because it does not exist or you do not have permissions.", 4902)
        Return ti
    End Function

    Public Sub AlterAdd(ctx As SessionContext, fr As Frame, st As AlterTableAddTableElementStatement)
        Dim ti = TableFor(ctx, st.SchemaObjectName)
        Dim td = st.Definition
        Dim scopeCols As New List(Of ColInfo)(ti.Columns)
        For Each cd In td.ColumnDefinitions
            If cd.ComputedColumnExpression Is Nothing Then scopeCols.Add(New ColInfo(cd.ColumnIdentifier.Value, If(SqlTranslator.DataType(cd.DataType), TType.NVarChar)))
        Next
        Dim newCols As New List(Of ColDef)
        For Each cd In td.ColumnDefinitions
            Dim c = ColDefFrom(ctx, fr, cd, scopeCols)
            If ti.Find(c.Name) IsNot Nothing OrElse newCols.Any(Function(x) String.Equals(x.Name, c.Name, StringComparison.OrdinalIgnoreCase)) Then
                Throw New TSqlException("Column names in each table must be unique. Column name '" & c.Name & "' in table '" & ti.Name & "' is specified more than once.", 2705)
            End If
            newCols.Add(c)
        Next
        Dim pk As New List(Of String), uniques As New List(Of List(Of String))
        Dim defaults As New List(Of Tuple(Of String, String))
        For Each k In td.TableConstraints
            If TypeOf k Is UniqueConstraintDefinition Then
                Dim u = CType(k, UniqueConstraintDefinition)
                Dim names = u.Columns.Select(Function(c) c.Column.MultiPartIdentifier.Identifiers.Last().Value).ToList()
                If u.IsPrimaryKey Then pk.AddRange(names) Else uniques.Add(names)
            ElseIf TypeOf k Is DefaultConstraintDefinition Then
                Dim d = CType(k, DefaultConstraintDefinition)
                If d.Column IsNot Nothing Then
                    Dim ci = ti.Find(d.Column.Value)
                    If ci Is Nothing Then Throw New TSqlException("Invalid column name '" & d.Column.Value & "'.", 207)
                    defaults.Add(Tuple.Create(ci.Name, DefaultSql(ctx, fr, d.Expression, If(ci.Type, TType.NVarChar))))
                End If
            End If
        Next
        If newCols.Any(Function(c) c.IsIdentity) AndAlso (ti.Columns.Any(Function(c) c.IsIdentity) OrElse newCols.Where(Function(c) c.IsIdentity).Count() > 1) Then
            Throw New TSqlException("Multiple identity columns specified for table '" & ti.Name & "'. Only one identity column per table is allowed.", 2744)
        End If
        Dim simple = pk.Count = 0 AndAlso uniques.Count = 0 AndAlso defaults.Count = 0 AndAlso
                     newCols.All(Function(c) Not c.IsIdentity AndAlso Not c.PrimaryKey AndAlso Not c.Unique AndAlso (c.DefaultSql Is Nothing OrElse Not c.DefaultSql.StartsWith("(")) AndAlso Not (c.NotNull AndAlso c.DefaultSql Is Nothing AndAlso c.ComputedSql Is Nothing))
        If simple Then
            Exec(ctx, "SAVEPOINT addcols")
            Try
                For Each c In newCols
                    Dim sb As New StringBuilder("ALTER TABLE " & Q(ti.Name) & " ADD COLUMN " & Q(c.Name) & " " & c.Type.ToSqliteDecl())
                    If c.Type.IsString Then sb.Append(" COLLATE NOCASE")
                    If c.ComputedSql IsNot Nothing Then
                        sb.Append(" GENERATED ALWAYS AS (" & c.ComputedSql & ") VIRTUAL")
                    Else
                        If c.NotNull Then sb.Append(" NOT NULL")
                        If c.DefaultSql IsNot Nothing Then sb.Append(" DEFAULT " & c.DefaultSql)
                    End If
                    Exec(ctx, sb.ToString())
                    If c.DefaultSql IsNot Nothing AndAlso Not c.NotNull AndAlso c.ComputedSql Is Nothing AndAlso Not HasWithValues(td, c.Name) Then
                        Exec(ctx, "UPDATE " & Q(ti.Name) & " SET " & Q(c.Name) & " = NULL")
                    End If
                    If c.ComputedSql IsNot Nothing Then
                        Exec(ctx, "INSERT OR REPLACE INTO __tsql_coltypes (tbl, col, type, is_identity, expr) VALUES (" & SqlTranslator.Lit(ti.Name) & ", " & SqlTranslator.Lit(c.Name) & ", " & SqlTranslator.Lit(c.Type.ToSql()) & ", 0, " & SqlTranslator.Lit(c.ComputedSql) & ")")
                    End If
                Next
                Exec(ctx, "RELEASE addcols")
            Catch
                Exec(ctx, "ROLLBACK TO addcols")
                Exec(ctx, "RELEASE addcols")
                ctx.InvalidateSchema()
                Throw
            End Try
            ctx.InvalidateSchema()
            Return
        End If
        Rebuild(ctx, ti, Sub(def)
                             For Each c In newCols
                                 def.Cols.Add(c)
                             Next
                             If pk.Count > 0 Then def.PkCols.Clear() : def.PkCols.AddRange(pk)
                             def.UniqueSets.AddRange(uniques)
                             For Each d In defaults
                                 def.Cols.First(Function(x) String.Equals(x.Name, d.Item1, StringComparison.OrdinalIgnoreCase)).DefaultSql = d.Item2
                             Next
                         End Sub)
        For Each c In newCols
            If c.DefaultSql IsNot Nothing AndAlso Not c.NotNull AndAlso c.ComputedSql Is Nothing AndAlso Not HasWithValues(td, c.Name) Then
                Exec(ctx, "UPDATE " & Q(ti.Name) & " SET " & Q(c.Name) & " = NULL")
            End If
        Next
    End Sub

    Private Function HasWithValues(td As TableDefinition, col As String) As Boolean
        For Each cd In td.ColumnDefinitions
            If String.Equals(cd.ColumnIdentifier.Value, col, StringComparison.OrdinalIgnoreCase) AndAlso cd.DefaultConstraint IsNot Nothing AndAlso cd.DefaultConstraint.WithValues Then Return True
        Next
        Return False
    End Function

    Public Sub AlterDrop(ctx As SessionContext, fr As Frame, st As AlterTableDropTableElementStatement)
        Dim ti = TableFor(ctx, st.SchemaObjectName)
        Dim drops As New List(Of String)
        For Each el In st.AlterTableDropTableElements
            If el.TableElementType = TableElementType.Column Then
                Dim ci = ti.Find(el.Name.Value)
                If ci Is Nothing Then
                    If el.IsIfExists Then Continue For
                    Throw New TSqlException("ALTER TABLE DROP COLUMN failed because column '" & el.Name.Value & "' does not exist in table '" & ti.Name & "'.", 4924)
                End If
                drops.Add(ci.Name)
            End If
            ' constraints (defaults, keys, checks) are not kept apart from the columns here
        Next
        If drops.Count = 0 Then Return
        Rebuild(ctx, ti, Sub(def) def.Cols.RemoveAll(Function(c) drops.Contains(c.Name, StringComparer.OrdinalIgnoreCase)))
    End Sub

    Public Sub AlterColumn(ctx As SessionContext, fr As Frame, st As AlterTableAlterColumnStatement)
        Dim ti = TableFor(ctx, st.SchemaObjectName)
        Dim ci = ti.Find(st.ColumnIdentifier.Value)
        If ci Is Nothing Then Throw New TSqlException("Cannot find the column '" & st.ColumnIdentifier.Value & "' in table '" & ti.Name & "'.", 4924)
        If st.DataType Is Nothing Then Return
        Dim t = SqlTranslator.DataType(st.DataType)
        Dim notNull = st.AlterTableAlterColumnOption = AlterTableAlterColumnOption.NoOptionDefined AndAlso False
        Dim opt = st.AlterTableAlterColumnOption
        Rebuild(ctx, ti, Sub(def)
                             Dim c = def.Cols.First(Function(x) String.Equals(x.Name, ci.Name, StringComparison.OrdinalIgnoreCase))
                             c.Type = t
                             If opt = AlterTableAlterColumnOption.NoOptionDefined Then c.NotNull = False
                         End Sub)
        ' values kept their old storage: store them again in the new type
        If t.IsNumeric OrElse t.IsDate Then
            Exec(ctx, "UPDATE " & Q(ti.Name) & " SET " & Q(ci.Name) & " = t_cv(" & Q(ci.Name) & ", " & SqlTranslator.Lit(t.ToSql()) & ")")
        End If
    End Sub

    Public Sub Rename(ctx As SessionContext, objName As String, newName As String, kind As String)
        Dim parts = objName.Split("."c).Select(Function(p) p.Trim().Trim("["c, "]"c)).ToList()
        If kind.Equals("COLUMN", StringComparison.OrdinalIgnoreCase) OrElse parts.Count >= 2 AndAlso ctx.GetTable(parts(parts.Count - 2)) IsNot Nothing AndAlso ctx.GetTable(parts.Last()) Is Nothing Then
            Dim ti = ctx.GetTable(parts(parts.Count - 2))
            If ti Is Nothing OrElse ti.Find(parts.Last()) Is Nothing Then Throw New TSqlException("Either the parameter @objname is ambiguous or the claimed @objtype (" & kind & ") is wrong.", 15248)
            Exec(ctx, "ALTER TABLE " & Q(ti.Name) & " RENAME COLUMN " & Q(parts.Last()) & " TO " & Q(newName))
            Exec(ctx, "UPDATE __tsql_coltypes SET col = " & SqlTranslator.Lit(newName) & " WHERE tbl = " & SqlTranslator.Lit(ti.Name) & " COLLATE NOCASE AND col = " & SqlTranslator.Lit(parts.Last()) & " COLLATE NOCASE")
        Else
            Dim ti = ctx.GetTable(parts.Last())
            If ti Is Nothing Then Throw New TSqlException("Either the parameter @objname is ambiguous or the claimed @objtype () is wrong.", 15248)
            Exec(ctx, "PRAGMA legacy_alter_table = ON")
            Exec(ctx, "ALTER TABLE " & Q(ti.Name) & " RENAME TO " & Q(newName))
            Exec(ctx, "PRAGMA legacy_alter_table = OFF")
            Exec(ctx, "UPDATE __tsql_coltypes SET tbl = " & SqlTranslator.Lit(newName) & " WHERE tbl = " & SqlTranslator.Lit(ti.Name) & " COLLATE NOCASE")
        End If
        ctx.InvalidateSchema()
    End Sub

    Public Sub DropObjects(ctx As SessionContext, st As DropObjectsStatement, kind As String)
        For Each o In st.Objects
            Dim name = o.BaseIdentifier.Value
            Dim ti = ctx.GetTable(name)
            If ti Is Nothing OrElse ti.IsView <> (kind = "view") Then
                If st.IsIfExists Then Continue For
                Throw New TSqlException("Cannot drop the " & kind & " '" & SqlTranslator.FullName(o) & "', because it does not exist or you do not have permission.", 3701, 11)
            End If
            Exec(ctx, "DROP " & If(kind = "view", "VIEW ", "TABLE ") & If(ti.IsTemp, "temp.", "") & Q(ti.Name))
            If Not ti.IsTemp Then
                Exec(ctx, "DELETE FROM __tsql_coltypes WHERE tbl = " & SqlTranslator.Lit(ti.Name) & " COLLATE NOCASE")
                Exec(ctx, "DELETE FROM __tsql_objects WHERE name = " & SqlTranslator.Lit(ti.Name) & " COLLATE NOCASE AND type = 'V'")
            End If
            ctx.InvalidateSchema()
        Next
    End Sub

    Public Sub DropRoutines(ctx As SessionContext, st As DropObjectsStatement, kind As String)
        For Each o In st.Objects
            Dim name = o.BaseIdentifier.Value
            If ctx.GetRoutine(name, kind) Is Nothing Then
                If st.IsIfExists Then Continue For
                Throw New TSqlException("Cannot drop the " & If(kind = "P", "procedure", "function") & " '" & SqlTranslator.FullName(o) & "', because it does not exist or you do not have permission.", 3701, 11)
            End If
            Exec(ctx, "DELETE FROM __tsql_objects WHERE name = " & SqlTranslator.Lit(name) & " COLLATE NOCASE")
            ctx.InvalidateSchema()
        Next
    End Sub

    ' ---------------------------------------------------------------- views, routines, indexes

    Public Sub CreateView(ctx As SessionContext, fr As Frame, st As ViewStatementBody)
        Dim name = st.SchemaObjectName.BaseIdentifier.Value
        Dim existing = ctx.GetTable(name)
        Dim replace = TypeOf st Is AlterViewStatement OrElse TypeOf st Is CreateOrAlterViewStatement
        If existing IsNot Nothing Then
            If Not replace OrElse Not existing.IsView Then Throw New TSqlException("There is already an object named '" & name & "' in the database.", 2714)
        ElseIf TypeOf st Is AlterViewStatement Then
            Throw New TSqlException("Invalid object name '" & name & "'.", 208)
        End If
        Dim tr As New SqlTranslator(ctx, fr)
        Dim cols As List(Of ColInfo) = Nothing
        Dim sql = tr.SelectStatementSql(st.SelectStatement, cols)
        If tr.UsedParams.Count > 0 Then Throw New TSqlException("Create View or Function failed because it uses variables.", 4514)
        Dim colList = ""
        If st.Columns IsNot Nothing AndAlso st.Columns.Count > 0 Then
            colList = " (" & String.Join(", ", st.Columns.Select(Function(c) Q(c.Value))) & ")"
            If cols IsNot Nothing Then
                For i = 0 To Math.Min(cols.Count, st.Columns.Count) - 1
                    cols(i).Name = st.Columns(i).Value
                Next
            End If
        End If
        Dim realName = If(existing IsNot Nothing, existing.Name, name)
        If existing IsNot Nothing Then Exec(ctx, "DROP VIEW " & Q(realName))
        Exec(ctx, "CREATE VIEW " & Q(realName) & colList & " AS " & sql)
        Exec(ctx, "DELETE FROM __tsql_coltypes WHERE tbl = " & SqlTranslator.Lit(realName) & " COLLATE NOCASE")
        If cols IsNot Nothing Then
            Dim seen As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each c In cols
                If c.Type Is Nothing OrElse c.Name = "" OrElse Not seen.Add(c.Name) Then Continue For
                Exec(ctx, "INSERT OR REPLACE INTO __tsql_coltypes (tbl, col, type, is_identity) VALUES (" & SqlTranslator.Lit(realName) & ", " & SqlTranslator.Lit(c.Name) & ", " & SqlTranslator.Lit(c.Type.ToSql()) & ", 0)")
            Next
        End If
        Exec(ctx, "INSERT OR REPLACE INTO __tsql_objects (name, type, definition) VALUES (" & SqlTranslator.Lit(realName) & ", 'V', " & SqlTranslator.Lit(Fragment(fr, st)) & ")")
        ctx.InvalidateSchema()
    End Sub

    Private Function Fragment(fr As Frame, f As TSqlFragment) As String
        If fr.Script IsNot Nothing AndAlso f.StartOffset >= 0 AndAlso f.StartOffset + f.FragmentLength <= fr.Script.Length Then
            Return fr.Script.Substring(f.StartOffset, f.FragmentLength)
        End If
        Dim sb As New StringBuilder()
        For i = f.FirstTokenIndex To f.LastTokenIndex
            sb.Append(f.ScriptTokenStream(i).Text)
        Next
        Return sb.ToString()
    End Function

    Public Sub CreateRoutine(ctx As SessionContext, fr As Frame, st As ProcedureStatementBodyBase, name As String, kind As String)
        ' Table-valued functions, both inline and multi-statement, are refused with this error,
        ' whereas SQL Server accepts them.
        If TypeOf st Is FunctionStatementBody AndAlso TypeOf CType(st, FunctionStatementBody).ReturnType IsNot ScalarFunctionReturnType Then
            Throw New TSqlException("Only scalar user-defined functions are supported by this server.", 40000)
        End If
        Dim isAlter = TypeOf st Is AlterProcedureStatement OrElse TypeOf st Is AlterFunctionStatement
        Dim isCreateOrAlter = TypeOf st Is CreateOrAlterProcedureStatement OrElse TypeOf st Is CreateOrAlterFunctionStatement
        Dim exists = ObjectExists(ctx, name)
        If exists AndAlso Not isAlter AndAlso Not isCreateOrAlter Then Throw New TSqlException("There is already an object named '" & name & "' in the database.", 2714)
        If Not exists AndAlso isAlter Then Throw New TSqlException("Invalid object name '" & name & "'.", 208)
        Dim text = Fragment(fr, st)
        ' stored as CREATE so that it parses back the same way
        Dim m = Regex.Match(text, "^\s*(ALTER|CREATE\s+OR\s+ALTER)\b", RegexOptions.IgnoreCase)
        If m.Success Then text = "CREATE" & text.Substring(m.Length)
        Exec(ctx, "INSERT OR REPLACE INTO __tsql_objects (name, type, definition) VALUES (" & SqlTranslator.Lit(name) & ", " & SqlTranslator.Lit(kind) & ", " & SqlTranslator.Lit(text) & ")")
        ctx.InvalidateSchema()
    End Sub

    Public Sub CreateIndex(ctx As SessionContext, st As CreateIndexStatement)
        Dim ti = ctx.GetTable(st.OnName.BaseIdentifier.Value)
        If ti Is Nothing Then Throw New TSqlException("Cannot find the object """ & st.OnName.BaseIdentifier.Value & """ because it does not exist or you do not have permissions.", 1088)
        Dim cols = st.Columns.Select(Function(c) Q(c.Column.MultiPartIdentifier.Identifiers.Last().Value) & If(c.SortOrder = SortOrder.Descending, " DESC", "")).ToList()
        ' Only the key columns, their sort order and UNIQUE are used. INCLUDE columns, a WHERE
        ' filter and CLUSTERED are not read, so a filtered unique index here enforces uniqueness
        ' over every row. SQL Server enforces it only over rows that match the filter.
        Exec(ctx, "CREATE " & If(st.Unique, "UNIQUE ", "") & "INDEX " & If(ti.IsTemp, "temp.", "") & Q(ti.Name & "__" & st.Name.Value) & " ON " & Q(ti.Name) & " (" & String.Join(", ", cols) & ")")
    End Sub

    Public Sub DropIndex(ctx As SessionContext, st As DropIndexStatement)
        For Each c In st.DropIndexClauses
            Dim dc = TryCast(c, DropIndexClause)
            If dc IsNot Nothing Then
                ' IF EXISTS is always added, so dropping an index that does not exist succeeds
                ' silently. SQL Server raises error 3701 unless the statement itself says IF
                ' EXISTS.
                Exec(ctx, "DROP INDEX IF EXISTS " & Q(dc.Object.BaseIdentifier.Value & "__" & dc.Index.Value))
            Else
                Dim bc = TryCast(c, BackwardsCompatibleDropIndexClause)
                If bc IsNot Nothing Then Exec(ctx, "DROP INDEX IF EXISTS " & Q(bc.Index.BaseIdentifier.Value & "__" & bc.Index.ChildIdentifier.Value))
            End If
        Next
    End Sub

    ''' <summary>Reads "@a int, @b nvarchar(10) OUTPUT" (sp_executesql parameter definitions).</summary>
    Public Function ParseParamDefs(text As String) As List(Of Tuple(Of String, TType))
        Dim r As New List(Of Tuple(Of String, TType))
        If String.IsNullOrWhiteSpace(text) Then Return r
        Dim depth = 0, start = 0
        Dim parts As New List(Of String)
        For i = 0 To text.Length - 1
            Select Case text(i)
                Case "("c : depth += 1
                Case ")"c : depth -= 1
                Case ","c
                    If depth = 0 Then parts.Add(text.Substring(start, i - start)) : start = i + 1
            End Select
        Next
        parts.Add(text.Substring(start))
        For Each p In parts
            Dim s = p.Trim()
            If s = "" Then Continue For
            Dim sp = s.IndexOfAny(New Char() {" "c, ControlChars.Tab})
            If sp < 0 Then Continue For
            Dim name = s.Substring(0, sp)
            Dim typ = Regex.Replace(s.Substring(sp).Trim(), "\s+(OUTPUT|OUT|READONLY)\s*$", "", RegexOptions.IgnoreCase)
            typ = Regex.Replace(typ, "\s*=.*$", "")
            r.Add(Tuple.Create(name, If(TType.Parse(typ), TType.NVarChar)))
        Next
        Return r
    End Function

    ' ---------------------------------------------------------------- backup and restore

    ''' <summary>A Windows path from the program as a path here: backslashes become slashes, a drive letter is dropped.</summary>
    Public Function MapPath(p As String) As String
        Dim s = p.Replace("\", "/")
        If s.Length >= 2 AndAlso Char.IsLetter(s(0)) AndAlso s(1) = ":"c Then s = s.Substring(2)
        Return s
    End Function

    Private Function ValueText(ctx As SessionContext, fr As Frame, v As IdentifierOrValueExpression) As String
        If v Is Nothing Then Return Nothing
        If v.Identifier IsNot Nothing Then Return v.Identifier.Value
        Dim t As TType = Nothing
        Return ToText(ctx.Engine.EvalScalar(ctx, v.ValueExpression, fr, t))
    End Function

    Private Function DevicePath(ctx As SessionContext, fr As Frame, devices As IList(Of DeviceInfo)) As String
        If devices Is Nothing OrElse devices.Count = 0 Then Throw New TSqlException("A backup device must be given.", 3201)
        ' Only the first device is used. SQL Server stripes a backup across every device listed.
        Dim d = devices(0)
        Dim t As TType = Nothing
        Dim p As String
        If d.PhysicalDevice IsNot Nothing Then
            p = ToText(ctx.Engine.EvalScalar(ctx, d.PhysicalDevice, fr, t))
        Else
            p = ValueText(ctx, fr, d.LogicalDevice)
        End If
        Return MapPath(p)
    End Function

    Public Sub Backup(ctx As SessionContext, fr As Frame, st As BackupDatabaseStatement)
        Dim db = ValueText(ctx, fr, st.DatabaseName)
        If Not ctx.Engine.DatabaseExists(db) Then Throw New TSqlException("Database '" & db & "' does not exist. Make sure that the name is entered correctly.", 911)
        Dim target = DevicePath(ctx, fr, st.Devices)
        Try
            Dim dir = Path.GetDirectoryName(Path.GetFullPath(target))
            If Not String.IsNullOrEmpty(dir) Then Directory.CreateDirectory(dir)
            ' An existing backup file is always replaced. SQL Server's default (NOINIT) appends a
            ' new backup set to existing media instead.
            If File.Exists(target) Then File.Delete(target)
        Catch ex As Exception
            Throw New TSqlException("Cannot open backup device '" & target & "'. Operating system error (" & ex.Message & ").", 3201)
        End Try
        Using conn = ctx.Engine.OpenConnection(db)
            Using cmd = conn.CreateCommand()
                ' The backup is a plain SQLite copy of the database made by VACUUM INTO, not SQL
                ' Server's backup format. WITH options such as COMPRESSION or COPY_ONLY are not
                ' read.
                cmd.CommandText = "VACUUM INTO @p"
                cmd.Parameters.AddWithValue("@p", Path.GetFullPath(target))
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Restore(ctx As SessionContext, fr As Frame, st As RestoreStatement, outcome As BatchOutcome)
        Dim source = DevicePath(ctx, fr, st.Devices)
        If st.Kind = RestoreStatementKind.FileListOnly OrElse st.Kind = RestoreStatementKind.HeaderOnly OrElse st.Kind = RestoreStatementKind.VerifyOnly OrElse st.Kind = RestoreStatementKind.LabelOnly Then
            If Not File.Exists(source) Then Throw New TSqlException("Cannot open backup device '" & source & "'. Operating system error 2(The system cannot find the file specified.).", 3201)
            If st.Kind = RestoreStatementKind.FileListOnly Then
                Dim baseName = Path.GetFileNameWithoutExtension(source)
                ' FILELISTONLY gives these five columns, and HEADERONLY gives four, whereas SQL
                ' Server returns many more for each. VERIFYONLY and LABELONLY only check that the
                ' file exists and return nothing.
                Dim res As New StatementResult With {.Columns = New List(Of ResultColumn) From {
                    New ResultColumn With {.Name = "LogicalName", .SqlType = "nvarchar"}, New ResultColumn With {.Name = "PhysicalName", .SqlType = "nvarchar"},
                    New ResultColumn With {.Name = "Type", .SqlType = "nvarchar"}, New ResultColumn With {.Name = "FileGroupName", .SqlType = "nvarchar"},
                    New ResultColumn With {.Name = "Size", .SqlType = "decimal", .Precision = 20, .Scale = 0}}}
                res.Rows.Add(New Object() {baseName, baseName & ".mdf", "D", "PRIMARY", CDec(New FileInfo(source).Length)})
                res.Rows.Add(New Object() {baseName & "_log", baseName & "_log.ldf", "L", DBNull.Value, 0D})
                outcome.Results.Add(res)
            ElseIf st.Kind = RestoreStatementKind.HeaderOnly Then
                Dim res As New StatementResult With {.Columns = New List(Of ResultColumn) From {
                    New ResultColumn With {.Name = "BackupName", .SqlType = "nvarchar"}, New ResultColumn With {.Name = "DatabaseName", .SqlType = "nvarchar"},
                    New ResultColumn With {.Name = "BackupType", .SqlType = "int"}, New ResultColumn With {.Name = "Position", .SqlType = "int"}}}
                res.Rows.Add(New Object() {Path.GetFileName(source), Path.GetFileNameWithoutExtension(source), 1, 1})
                outcome.Results.Add(res)
            End If
            Return
        End If
        Dim db = ValueText(ctx, fr, st.DatabaseName)
        ' RESTORE WITH options such as MOVE and REPLACE are not read. An existing database of that
        ' name is closed and its files deleted before the copy.
        If String.Equals(db, "master", StringComparison.OrdinalIgnoreCase) Then Throw New TSqlException("The master database cannot be restored here.", 3108)
        If Not File.Exists(source) Then Throw New TSqlException("Cannot open backup device '" & source & "'. Operating system error 2(The system cannot find the file specified.).", 3201)
        Dim header(15) As Byte
        Using fs = File.OpenRead(source)
            fs.Read(header, 0, 16)
        End Using
        Dim isSqlite = Encoding.ASCII.GetString(header, 0, 15) = "SQLite format 3"
        ctx.Engine.CloseDatabaseEverywhere(db)
        Dim target = ctx.Engine.DbPath(db)
        For Each f In {target, target & "-journal", target & "-wal", target & "-shm"}
            If File.Exists(f) Then File.Delete(f)
        Next
        If isSqlite Then
            File.Copy(source, target, True)
            Return
        End If
        ' a T-SQL script: make the database and run it
        Dim text = File.ReadAllText(source)
        Dim errors = ctx.Engine.RunScript(db, text)
        For Each e In errors
            Console.Error.WriteLine("RESTORE " & db & " from script: " & e)
        Next
    End Sub
End Module
