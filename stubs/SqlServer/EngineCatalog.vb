' Stand-in for Microsoft SQL Server: INFORMATION_SCHEMA and sys.* catalog views, computed on the fly from the live
' SQLite schema (sqlite_master, pragma_table_xinfo) and the engine's own metadata tables.

Friend Module TSqlCatalog

    Private Const UserObjects As String = "m.type IN ('table','view') AND m.name NOT LIKE 'sqlite!_%' ESCAPE '!' AND m.name NOT LIKE '!_!_tsql!_%' ESCAPE '!'"
    Private Const TypeExpr As String = "coalesce(ct.type, p.type)"
    Private Const ColumnsFrom As String = " FROM sqlite_master m JOIN pragma_table_xinfo(m.name) p LEFT JOIN __tsql_coltypes ct ON ct.tbl = m.name COLLATE NOCASE AND ct.col = p.name COLLATE NOCASE WHERE " & UserObjects

    Private Function Cols(spec As String) As List(Of ColInfo)
        Dim r As New List(Of ColInfo)
        For Each part In spec.Split(";"c)
            Dim kv = part.Split(":"c)
            r.Add(New ColInfo(kv(0).Trim(), TType.Parse(kv(1).Trim())))
        Next
        Return r
    End Function

    ''' <summary>SQL and columns of a catalog view, or Nothing when the name is not one.</summary>
    Public Function CatalogSql(ctx As SessionContext, schema As String, name As String, db As String) As Tuple(Of String, List(Of ColInfo))
        Dim s = If(schema, "").ToLowerInvariant()
        Dim n = name.ToLowerInvariant()
        Dim dbLit = SqlTranslator.Lit(ctx.Database)
        If s = "information_schema" Then
            Select Case n
                Case "columns"
                    ' Every column is reported in schema dbo and DATETIME_PRECISION is always
                    ' NULL, unlike SQL Server, which gives each object's own schema and a
                    ' precision for date and time columns.
                    Return Tuple.Create("SELECT " & dbLit & " AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name AS TABLE_NAME, p.name AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.dflt_value AS COLUMN_DEFAULT, " &
                        "CASE WHEN p.[notnull] = 1 OR (p.pk > 0 AND p.type = 'INTEGER') THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, t_typename(" & TypeExpr & ") AS DATA_TYPE, t_typelen(" & TypeExpr & ") AS CHARACTER_MAXIMUM_LENGTH, " &
                        "t_typelen(" & TypeExpr & ") AS CHARACTER_OCTET_LENGTH, t_typeprec(" & TypeExpr & ") AS NUMERIC_PRECISION, t_typescale(" & TypeExpr & ") AS NUMERIC_SCALE, NULL AS DATETIME_PRECISION, " &
                        "NULL AS CHARACTER_SET_NAME, CASE WHEN t_typelen(" & TypeExpr & ") IS NULL THEN NULL ELSE 'SQL_Latin1_General_CP1_CI_AS' END AS COLLATION_NAME" & ColumnsFrom,
                        Cols("TABLE_CATALOG:nvarchar(128);TABLE_SCHEMA:nvarchar(128);TABLE_NAME:nvarchar(128);COLUMN_NAME:nvarchar(128);ORDINAL_POSITION:int;COLUMN_DEFAULT:nvarchar(4000);IS_NULLABLE:varchar(3);DATA_TYPE:nvarchar(128);CHARACTER_MAXIMUM_LENGTH:int;CHARACTER_OCTET_LENGTH:int;NUMERIC_PRECISION:tinyint;NUMERIC_SCALE:int;DATETIME_PRECISION:smallint;CHARACTER_SET_NAME:nvarchar(128);COLLATION_NAME:nvarchar(128)"))
                Case "tables"
                    Return Tuple.Create("SELECT " & dbLit & " AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name AS TABLE_NAME, CASE m.type WHEN 'view' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM sqlite_master m WHERE " & UserObjects,
                        Cols("TABLE_CATALOG:nvarchar(128);TABLE_SCHEMA:nvarchar(128);TABLE_NAME:nvarchar(128);TABLE_TYPE:varchar(10)"))
                Case "views"
                    Return Tuple.Create("SELECT " & dbLit & " AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name AS TABLE_NAME, (SELECT definition FROM __tsql_objects o WHERE o.name = m.name COLLATE NOCASE) AS VIEW_DEFINITION, 'NONE' AS CHECK_OPTION, 'NO' AS IS_UPDATABLE FROM sqlite_master m WHERE m.type = 'view' AND " & UserObjects,
                        Cols("TABLE_CATALOG:nvarchar(128);TABLE_SCHEMA:nvarchar(128);TABLE_NAME:nvarchar(128);VIEW_DEFINITION:nvarchar(4000);CHECK_OPTION:varchar(7);IS_UPDATABLE:varchar(2)"))
                Case "routines"
                    Return Tuple.Create("SELECT " & dbLit & " AS ROUTINE_CATALOG, 'dbo' AS ROUTINE_SCHEMA, o.name AS ROUTINE_NAME, CASE o.type WHEN 'P' THEN 'PROCEDURE' ELSE 'FUNCTION' END AS ROUTINE_TYPE, o.definition AS ROUTINE_DEFINITION, " & dbLit & " AS SPECIFIC_CATALOG, 'dbo' AS SPECIFIC_SCHEMA, o.name AS SPECIFIC_NAME FROM __tsql_objects o WHERE o.type IN ('P','FN')",
                        Cols("ROUTINE_CATALOG:nvarchar(128);ROUTINE_SCHEMA:nvarchar(128);ROUTINE_NAME:nvarchar(128);ROUTINE_TYPE:nvarchar(20);ROUTINE_DEFINITION:nvarchar(4000);SPECIFIC_CATALOG:nvarchar(128);SPECIFIC_SCHEMA:nvarchar(128);SPECIFIC_NAME:nvarchar(128)"))
                Case "schemata"
                    Return Tuple.Create("SELECT " & dbLit & " AS CATALOG_NAME, 'dbo' AS SCHEMA_NAME, 'dbo' AS SCHEMA_OWNER",
                        Cols("CATALOG_NAME:nvarchar(128);SCHEMA_NAME:nvarchar(128);SCHEMA_OWNER:nvarchar(128)"))
            End Select
            ' Only COLUMNS, TABLES, VIEWS, ROUTINES and SCHEMATA are answered here; any other
            ' INFORMATION_SCHEMA view, such as TABLE_CONSTRAINTS, gives Nothing, although SQL
            ' Server defines it.
            Return Nothing
        End If
        Dim isSys = (s = "sys") OrElse (s = "" AndAlso (n.StartsWith("sys") AndAlso (n = "sysobjects" OrElse n = "syscolumns" OrElse n = "sysdatabases")))
        If Not isSys Then Return Nothing
        Select Case n
            Case "tables"
                ' create_date and modify_date are one fixed constant for every object, not the
                ' time each was made or altered as SQL Server reports.
                Return Tuple.Create("SELECT m.name AS name, m.rowid AS object_id, NULL AS principal_id, 1 AS schema_id, 0 AS parent_object_id, 'U' AS type, 'USER_TABLE' AS type_desc, '2020-01-01 00:00:00.000' AS create_date, '2020-01-01 00:00:00.000' AS modify_date, 0 AS is_ms_shipped, 0 AS is_published, 0 AS is_schema_published, 0 AS temporal_type FROM sqlite_master m WHERE m.type = 'table' AND " & UserObjects,
                    Cols("name:nvarchar(128);object_id:int;principal_id:int;schema_id:int;parent_object_id:int;type:char(2);type_desc:nvarchar(60);create_date:datetime;modify_date:datetime;is_ms_shipped:bit;is_published:bit;is_schema_published:bit;temporal_type:tinyint"))
            Case "views"
                Return Tuple.Create("SELECT m.name AS name, m.rowid AS object_id, NULL AS principal_id, 1 AS schema_id, 0 AS parent_object_id, 'V' AS type, 'VIEW' AS type_desc, '2020-01-01 00:00:00.000' AS create_date, '2020-01-01 00:00:00.000' AS modify_date, 0 AS is_ms_shipped FROM sqlite_master m WHERE m.type = 'view' AND " & UserObjects,
                    Cols("name:nvarchar(128);object_id:int;principal_id:int;schema_id:int;parent_object_id:int;type:char(2);type_desc:nvarchar(60);create_date:datetime;modify_date:datetime;is_ms_shipped:bit"))
            Case "objects", "all_objects", "sysobjects"
                ' This stub lists only user tables, views, procedures and scalar functions, while
                ' SQL Server's sys.objects also holds constraints, system tables and other object
                ' kinds.
                Dim sql = "SELECT m.name AS name, m.rowid AS object_id, NULL AS principal_id, 1 AS schema_id, 0 AS parent_object_id, CASE m.type WHEN 'view' THEN 'V' ELSE 'U' END AS type, CASE m.type WHEN 'view' THEN 'VIEW' ELSE 'USER_TABLE' END AS type_desc, '2020-01-01 00:00:00.000' AS create_date, '2020-01-01 00:00:00.000' AS modify_date, 0 AS is_ms_shipped FROM sqlite_master m WHERE " & UserObjects &
                          " UNION ALL SELECT o.name, 1000000 + o.rowid, NULL, 1, 0, o.type, CASE o.type WHEN 'P' THEN 'SQL_STORED_PROCEDURE' ELSE 'SQL_SCALAR_FUNCTION' END, '2020-01-01 00:00:00.000', '2020-01-01 00:00:00.000', 0 FROM __tsql_objects o WHERE o.type IN ('P','FN')"
                If n = "sysobjects" Then
                    Return Tuple.Create("SELECT name, object_id AS id, type AS xtype, type, 1 AS uid, create_date AS crdate FROM (" & sql & ")",
                        Cols("name:nvarchar(128);id:int;xtype:char(2);type:char(2);uid:smallint;crdate:datetime"))
                End If
                Return Tuple.Create(sql, Cols("name:nvarchar(128);object_id:int;principal_id:int;schema_id:int;parent_object_id:int;type:char(2);type_desc:nvarchar(60);create_date:datetime;modify_date:datetime;is_ms_shipped:bit"))
            Case "procedures"
                Return Tuple.Create("SELECT o.name AS name, 1000000 + o.rowid AS object_id, 1 AS schema_id, 'P' AS type, 'SQL_STORED_PROCEDURE' AS type_desc FROM __tsql_objects o WHERE o.type = 'P'",
                    Cols("name:nvarchar(128);object_id:int;schema_id:int;type:char(2);type_desc:nvarchar(60)"))
            Case "columns", "all_columns", "syscolumns"
                Dim sql = "SELECT m.rowid AS object_id, p.name AS name, p.cid + 1 AS column_id, t_typeid(" & TypeExpr & ") AS system_type_id, t_typeid(" & TypeExpr & ") AS user_type_id, t_typebytes(" & TypeExpr & ") AS max_length, " &
                          "coalesce(t_typeprec(" & TypeExpr & "), 0) AS precision, coalesce(t_typescale(" & TypeExpr & "), 0) AS scale, CASE WHEN p.[notnull] = 1 OR (p.pk > 0 AND p.type = 'INTEGER') THEN 0 ELSE 1 END AS is_nullable, " &
                          "coalesce(ct.is_identity, 0) AS is_identity, CASE WHEN p.hidden IN (2, 3) THEN 1 ELSE 0 END AS is_computed, 0 AS is_rowguidcol, NULL AS collation_name" & ColumnsFrom
                If n = "syscolumns" Then
                    Return Tuple.Create("SELECT name, object_id AS id, column_id AS colid, system_type_id AS xtype, max_length AS length, is_nullable AS isnullable FROM (" & sql & ")",
                        Cols("name:nvarchar(128);id:int;colid:smallint;xtype:tinyint;length:smallint;isnullable:int"))
                End If
                Return Tuple.Create(sql, Cols("object_id:int;name:nvarchar(128);column_id:int;system_type_id:tinyint;user_type_id:int;max_length:smallint;precision:tinyint;scale:tinyint;is_nullable:bit;is_identity:bit;is_computed:bit;is_rowguidcol:bit;collation_name:nvarchar(128)"))
            Case "schemas"
                Return Tuple.Create("SELECT 'dbo' AS name, 1 AS schema_id, 1 AS principal_id UNION ALL SELECT 'sys', 4, 4 UNION ALL SELECT 'INFORMATION_SCHEMA', 3, 3",
                    Cols("name:nvarchar(128);schema_id:int;principal_id:int"))
            Case "databases", "sysdatabases"
                If n = "sysdatabases" Then
                    Return Tuple.Create("SELECT name, database_id AS dbid, create_date AS crdate, '' AS filename FROM (" & DatabasesSql(ctx) & ")",
                        Cols("name:nvarchar(128);dbid:smallint;crdate:datetime;filename:nvarchar(260)"))
                End If
                Return Tuple.Create(DatabasesSql(ctx), Cols("name:nvarchar(128);database_id:int;source_database_id:int;owner_sid:varbinary(85);create_date:datetime;compatibility_level:tinyint;collation_name:nvarchar(128);user_access:tinyint;user_access_desc:nvarchar(60);is_read_only:bit;state:tinyint;state_desc:nvarchar(60);recovery_model:tinyint;recovery_model_desc:nvarchar(60)"))
            Case "types"
                ' Only eleven types are listed, so types that SQL Server has, such as smallint,
                ' money or uniqueidentifier, are missing here.
                Return Tuple.Create("SELECT 'int' AS name, 56 AS system_type_id, 56 AS user_type_id UNION ALL SELECT 'bigint', 127, 127 UNION ALL SELECT 'nvarchar', 231, 231 UNION ALL SELECT 'varchar', 167, 167 UNION ALL SELECT 'decimal', 106, 106 UNION ALL SELECT 'datetime', 61, 61 UNION ALL SELECT 'date', 40, 40 UNION ALL SELECT 'bit', 104, 104 UNION ALL SELECT 'float', 62, 62 UNION ALL SELECT 'image', 34, 34 UNION ALL SELECT 'varbinary', 165, 165",
                    Cols("name:nvarchar(128);system_type_id:tinyint;user_type_id:int"))
            Case "indexes"
                ' Every index gets index_id 1 and type NONCLUSTERED, with is_unique and
                ' is_primary_key 0, whereas SQL Server numbers each table's indexes and flags
                ' unique and primary key indexes.
                Return Tuple.Create("SELECT m.name AS name, (SELECT rowid FROM sqlite_master t WHERE t.name = m.tbl_name) AS object_id, 1 AS index_id, 2 AS type, 'NONCLUSTERED' AS type_desc, 0 AS is_unique, 0 AS is_primary_key FROM sqlite_master m WHERE m.type = 'index' AND m.sql IS NOT NULL",
                    Cols("name:nvarchar(128);object_id:int;index_id:int;type:tinyint;type_desc:nvarchar(60);is_unique:bit;is_primary_key:bit"))
            Case "foreign_keys", "check_constraints", "default_constraints", "key_constraints", "triggers", "synonyms", "sql_modules", "extended_properties", "identity_columns", "computed_columns"
                ' These views always give no rows and just four columns, while SQL Server returns
                ' the actual constraints, triggers and modules, each view with its own columns.
                Return Tuple.Create("SELECT NULL AS name, NULL AS object_id, NULL AS parent_object_id, NULL AS definition WHERE 0",
                    Cols("name:nvarchar(128);object_id:int;parent_object_id:int;definition:nvarchar(4000)"))
        End Select
        Return Nothing
    End Function

    ''' <summary>sys.databases as a SELECT over the database files in the data folder.</summary>
    Public Function DatabasesSql(ctx As SessionContext) As String
        Dim parts As New List(Of String)
        Dim i = 1
        For Each name In ctx.Engine.ListDatabases()
            ' database_id is the 1-based position in ListDatabases' order, not SQL Server's fixed
            ' ids, such as 1 for master.
            parts.Add("SELECT " & SqlTranslator.Lit(name) & " AS name, " & i & " AS database_id, NULL AS source_database_id, NULL AS owner_sid, '2020-01-01 00:00:00.000' AS create_date, 150 AS compatibility_level, 'SQL_Latin1_General_CP1_CI_AS' AS collation_name, 0 AS user_access, 'MULTI_USER' AS user_access_desc, 0 AS is_read_only, 0 AS state, 'ONLINE' AS state_desc, 3 AS recovery_model, 'SIMPLE' AS recovery_model_desc")
            i += 1
        Next
        Return String.Join(" UNION ALL ", parts)
    End Function

    Public Function ObjectIdSql(argSql As String) As String
        Return "(SELECT id FROM (SELECT m.rowid AS id, m.name AS name FROM sqlite_master m WHERE " & UserObjects & " UNION ALL SELECT 2000000 + t.rowid, t.name FROM sqlite_temp_master t WHERE t.type = 'table' UNION ALL SELECT 1000000 + o.rowid, o.name FROM __tsql_objects o WHERE o.type IN ('P','FN')) WHERE name = t_objname(" & argSql & ") COLLATE NOCASE LIMIT 1)"
    End Function

    Public Function ObjectNameSql(argSql As String) As String
        Return "(SELECT name FROM (SELECT m.rowid AS id, m.name AS name FROM sqlite_master m WHERE " & UserObjects & " UNION ALL SELECT 1000000 + o.rowid, o.name FROM __tsql_objects o) WHERE id = " & argSql & " LIMIT 1)"
    End Function

    Public Function ServerPropertySql(name As String) As String
        Select Case name.ToLowerInvariant()
            ' Each property is a fixed value, not one read from a running instance.
            Case "productversion" : Return "'15.0.2000.5'"
            Case "productlevel" : Return "'RTM'"
            Case "edition" : Return "'Express Edition (64-bit)'"
            Case "engineedition" : Return "4"
            Case "machinename", "servername", "computernamephysicalnetbios" : Return SqlTranslator.Lit(Environment.MachineName)
            Case "instancename" : Return "NULL"
            Case "collation" : Return "'SQL_Latin1_General_CP1_CI_AS'"
            Case "isclustered", "isfulltextinstalled", "isintegratedsecurityonly", "issingleuser", "ishadrenabled", "isxtpsupported", "ispolybaseinstalled" : Return "0"
            Case "status" : Return "'ONLINE'"
            Case "updateability" : Return "'READ_WRITE'"
            Case "recovery" : Return "'SIMPLE'"
            Case "productmajorversion" : Return "'15'"
            Case "productminorversion" : Return "'0'"
            Case "productbuild" : Return "'2000'"
            Case "resourceversion" : Return "'15.00.2000'"
        End Select
        Return "NULL"
    End Function
End Module
