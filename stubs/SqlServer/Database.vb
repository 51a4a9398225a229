' Part of the SQL Server stand-in: the SQLite database behind it, its login table, the statements
' that SQLite can't run as they come (IF/BEGIN/END, CREATE LOGIN, constraints, EXEC) and the
' program's stored procedures.
Namespace SqlServerStandIn

    Public Module Database
        Private db As SqliteConnection
        Friend ReadOnly Gate As New Object
        Private tranOwner As TdsSession
        ''' <summary>SQLSERVER_TRACE=1 prints each batch the stand-in gets.</summary>
        Private ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("SQLSERVER_TRACE") = "1"
        Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

        Public ReadOnly Property InTransaction As Boolean
            Get
                Return tranOwner IsNot Nothing
            End Get
        End Property

        Public Sub Open(ByVal file As String, ByVal schema As String)
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(file)))
            SqliteFunction.RegisterFunction(GetType(SoundexFunction))
            db = New SqliteConnection("Data Source=" & file)
            db.Open()
            Run("CREATE TABLE IF NOT EXISTS __logins (name TEXT PRIMARY KEY COLLATE NOCASE, password TEXT, isadmin INT)")
            Run("CREATE TABLE IF NOT EXISTS __procedures (name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT)")
            Run("CREATE TABLE IF NOT EXISTS __constraints (name TEXT PRIMARY KEY COLLATE NOCASE, tbl TEXT, type TEXT)")
            Const Hidden As String = " m.type IN ('table','view') AND m.name NOT LIKE 'sqlite%' AND substr(m.name,1,2) <> '__'"
            ' Every object gets the same fixed catalog and schema values, whatever database or
            ' schema SQL Server would report for it.
            Run("CREATE TEMP VIEW INFORMATION_SCHEMA_TABLES AS SELECT 'pallicare' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, CASE m.type WHEN 'table' THEN 'BASE TABLE' ELSE 'VIEW' END AS TABLE_TYPE FROM main.sqlite_master m WHERE" & Hidden)
            Run("CREATE TEMP VIEW INFORMATION_SCHEMA_VIEWS AS SELECT 'pallicare' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, m.sql AS VIEW_DEFINITION FROM main.sqlite_master m WHERE m.type = 'view'")
            Run("CREATE TEMP VIEW INFORMATION_SCHEMA_COLUMNS AS SELECT 'pallicare' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, p.name COLLATE NOCASE AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.dflt_value AS COLUMN_DEFAULT, CASE p.""notnull"" WHEN 1 THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, lower(CASE WHEN instr(p.type,'(') > 0 THEN trim(substr(p.type, 1, instr(p.type,'(') - 1)) ELSE p.type END) AS DATA_TYPE, CASE WHEN lower(p.type) NOT LIKE '%char%' THEN NULL WHEN lower(p.type) LIKE '%max%' THEN -1 WHEN instr(p.type,'(') > 0 THEN CAST(trim(substr(p.type, instr(p.type,'(') + 1), ' )') AS INTEGER) END AS CHARACTER_MAXIMUM_LENGTH FROM main.sqlite_master m JOIN pragma_table_info(m.name) p WHERE" & Hidden)
            Run("CREATE TEMP VIEW INFORMATION_SCHEMA_TABLE_CONSTRAINTS AS SELECT 'pallicare' AS CONSTRAINT_CATALOG, 'dbo' AS CONSTRAINT_SCHEMA, name AS CONSTRAINT_NAME, tbl COLLATE NOCASE AS TABLE_NAME, type AS CONSTRAINT_TYPE FROM main.__constraints")
            Run("CREATE TEMP VIEW SYS_SYSOBJECTS AS SELECT m.rowid AS id, m.name COLLATE NOCASE AS name, CASE m.type WHEN 'table' THEN 'U' ELSE 'V' END AS xtype, CASE m.type WHEN 'table' THEN 'U' ELSE 'V' END AS type FROM main.sqlite_master m WHERE" & Hidden &
                " UNION ALL SELECT rowid + 100000, name, CASE type WHEN 'PRIMARY KEY' THEN 'PK' WHEN 'FOREIGN KEY' THEN 'F' WHEN 'DEFAULT' THEN 'D' ELSE 'C' END, CASE type WHEN 'PRIMARY KEY' THEN 'K' WHEN 'FOREIGN KEY' THEN 'F' WHEN 'DEFAULT' THEN 'D' ELSE 'C' END FROM main.__constraints")
            Run("CREATE TEMP VIEW SYS_SYSUSERS AS SELECT rowid + 4 AS uid, name AS name FROM main.__logins UNION ALL SELECT 1, 'dbo'")
            Run("CREATE TEMP VIEW SYS_SYSLOGINS AS SELECT name AS name, name AS loginname FROM main.__logins")
            Run("CREATE TEMP VIEW SYS_SERVER_PRINCIPALS AS SELECT name AS name, 'S' AS type FROM main.__logins")
            Run("CREATE TEMP VIEW SYS_DATABASE_PRINCIPALS AS SELECT name AS name, 'S' AS type FROM main.__logins")
            Dim tables As Long
            Using cmd As New SqliteCommand("SELECT count(*) FROM main.sqlite_master WHERE type = 'table' AND substr(name,1,2) <> '__' AND name NOT LIKE 'sqlite%'", db)
                tables = CLng(cmd.ExecuteScalar)
            End Using
            If tables = 0 Then
                If IO.File.Exists(schema) Then
                    Console.WriteLine("Creating " & file & " from " & schema)
                    For Each part In Text.RegularExpressions.Regex.Split(IO.File.ReadAllText(schema), "^\s*GO\s*;?\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
                        If part.Trim <> "" Then Execute(Nothing, part, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), Nothing)
                    Next
                    ' Date literals of the script are stored in the one form that parameters and GETDATE() use.
                    Dim dateColumns As New List(Of String)
                    Using cmd As New SqliteCommand("SELECT c.TABLE_NAME, c.COLUMN_NAME FROM INFORMATION_SCHEMA_COLUMNS c JOIN INFORMATION_SCHEMA_TABLES t ON t.TABLE_NAME = c.TABLE_NAME WHERE t.TABLE_TYPE = 'BASE TABLE' AND c.DATA_TYPE IN ('datetime', 'smalldatetime', 'date', 'datetime2')", db)
                        Using r = cmd.ExecuteReader
                            While r.Read
                                Dim col As String = """" & r.GetString(1) & """"
                                dateColumns.Add("UPDATE """ & r.GetString(0) & """ SET " & col & " = strftime('%Y-%m-%d %H:%M:%f', " & col & ") WHERE " & col & " IS NOT NULL")
                            End While
                        End Using
                    End Using
                    dateColumns.ForEach(AddressOf Run)
                Else
                    Console.WriteLine("No schema script at " & schema & ": the database starts empty.")
                End If
            End If
            LoadTextColumns()
            Using cmd As New SqliteCommand("SELECT sql FROM main.sqlite_master WHERE type = 'view'", db)
                Using r = cmd.ExecuteReader
                    While r.Read
                        SqlRewriter.NoteCasts(r.GetString(0))
                    End While
                End Using
            End Using
        End Sub

        Private Sub Run(ByVal sql As String)
            Using cmd As New SqliteCommand(sql, db)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Sub LoadTextColumns()
            Using cmd As New SqliteCommand("SELECT COLUMN_NAME FROM INFORMATION_SCHEMA_COLUMNS WHERE DATA_TYPE LIKE '%char%' OR DATA_TYPE LIKE '%text%'", db)
                Using r = cmd.ExecuteReader
                    While r.Read
                        SqlRewriter.TextColumns.Add(r.GetString(0))
                    End While
                End Using
            End Using
            LoadColumnTypes()
        End Sub

        Private Sub LoadColumnTypes()
            SqlRewriter.ColumnTypes.Clear()
            Using cmd As New SqliteCommand("SELECT m.name, p.name, p.type FROM main.sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type = 'table' AND substr(m.name,1,2) <> '__'", db)
                Using r = cmd.ExecuteReader
                    While r.Read
                        SqlRewriter.NoteColumn(r.GetString(0), r.GetString(1), r.GetString(2))
                    End While
                End Using
            End Using
        End Sub

        Public Function ToDate(ByVal v As Object) As DateTime
            If TypeOf v Is DateTime Then Return DirectCast(v, DateTime)
            If TypeOf v Is Double OrElse TypeOf v Is Long Then Return DateTime.FromOADate(Convert.ToDouble(v) - 2415018.5)
            Dim s As String = CStr(v).Trim
            Dim formats() As String = {DateFormat, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyyMMdd", "dd.MM.yyyy", "dd.MM.yyyy HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF"}
            Dim d As DateTime
            If DateTime.TryParseExact(s, formats, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
            Return DateTime.Parse(s, Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function ToText(ByVal v As Object) As String
            If TypeOf v Is DateTime Then Return DirectCast(v, DateTime).ToString(DateFormat, Globalization.CultureInfo.InvariantCulture)
            If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(v, Byte()))
            Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>A parameter value as SQLite stores it: dates as sortable text, bits as 0/1.</summary>
        Private Function ToSqlite(ByVal v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return ToText(v)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Guid OrElse TypeOf v Is TimeSpan Then Return v.ToString
            If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
            If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v)
            Return v
        End Function

        ' ---------- logins ----------
        Public Function CheckLogin(ByVal user As String, ByVal pwd As String, ByVal newPwd As String) As Boolean
            SyncLock Gate
                Using cmd As New SqliteCommand("SELECT password FROM __logins WHERE name = @n", db)
                    cmd.Parameters.AddWithValue("@n", user)
                    Dim stored As Object = cmd.ExecuteScalar
                    If stored Is Nothing OrElse CStr(stored) <> pwd Then Return False
                End Using
                If newPwd <> "" Then SetLogin(user, newPwd, -1)
                Return True
            End SyncLock
        End Function

        ''' <summary>Creates or changes a login; isAdmin -1 keeps the flag it has.</summary>
        Public Sub SetLogin(ByVal user As String, ByVal pwd As String, ByVal isAdmin As Integer)
            Using cmd As New SqliteCommand("INSERT OR IGNORE INTO __logins (name, password, isadmin) VALUES (@n, @p, 0); UPDATE __logins SET password = @p, isadmin = CASE WHEN @a < 0 THEN isadmin ELSE @a END WHERE name = @n", db)
                cmd.Parameters.AddWithValue("@n", user)
                cmd.Parameters.AddWithValue("@p", pwd)
                cmd.Parameters.AddWithValue("@a", isAdmin)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ' ---------- transactions (one SQLite connection; the first session to begin owns it) ----------
        Public Sub BeginTran(ByVal s As TdsSession)
            SyncLock Gate
                If tranOwner Is Nothing Then
                    ' Every session shares one SQLite connection, so this is one transaction for
                    ' all of them, unlike SQL Server, where each session has its own. While one
                    ' session owns it, another session's BEGIN starts nothing, and that session's
                    ' statements run inside the owner's transaction. A second BEGIN from the owner
                    ' is not counted either.
                    Run("BEGIN")
                    tranOwner = s
                End If
            End SyncLock
        End Sub

        Public Sub CommitTran(ByVal s As TdsSession)
            SyncLock Gate
                ' The owner's first COMMIT commits everything at once. SQL Server instead lowers
                ' @@TRANCOUNT and commits only when it reaches zero. A COMMIT or ROLLBACK from a
                ' session that doesn't own the transaction does nothing here.
                If tranOwner Is s Then Run("COMMIT") : tranOwner = Nothing
            End SyncLock
        End Sub

        Public Sub RollbackTran(ByVal s As TdsSession)
            SyncLock Gate
                If tranOwner Is s Then Run("ROLLBACK") : tranOwner = Nothing
            End SyncLock
        End Sub

        Public Sub EndSession(ByVal s As TdsSession)
            RollbackTran(s)
        End Sub

        ' ---------- batches ----------
        ''' <summary>Runs a batch; results Is Nothing when a script runs at start (errors only print).</summary>
        Public Sub Execute(ByVal s As TdsSession, ByVal sql As String, ByVal args As Dictionary(Of String, Object), ByVal results As ResultWriter)
            SyncLock Gate
                If Trace Then Console.WriteLine("> " & sql.Trim & If(args.Count > 0, "  [" & String.Join(", ", args.Select(Function(a) a.Key & "=" & ToText(a.Value))) & "]", ""))
                Dim stmts = SqlRewriter.Split(SqlRewriter.Tokenize(sql))
                Dim i As Integer = 0
                ' The first failing statement ends the whole batch and its error goes to the
                ' client. SQL Server instead goes on with the next statement after many
                ' statement-level errors, such as a constraint violation.
                Try
                    While i < stmts.Count
                        i = Unit(s, stmts, i, True, args, results)
                    End While
                Catch ex As Exception
                    ' SQLite errors all reach the client as error number 50000 with SQLite's own
                    ' message, not SQL Server's error numbers and texts.
                    If TypeOf ex Is SqliteException Then ex = New SqlError(50000, Text.RegularExpressions.Regex.Replace(ex.Message, "^SQLite error\s*", "").Replace(vbLf, " "))
                    If results Is Nothing Then
                        Console.WriteLine("Schema script: " & ex.Message & " in " & sql.Trim.Split(CChar(vbLf))(0))
                    Else
                        results.Fail(ex)
                    End If
                End Try
            End SyncLock
        End Sub

        ''' <summary>Runs (or only steps over) one statement, IF or BEGIN...END block; returns the next index.</summary>
        Private Function Unit(ByVal s As TdsSession, ByVal stmts As List(Of List(Of Token)), ByVal i As Integer, ByVal run As Boolean, ByVal args As Dictionary(Of String, Object), ByVal results As ResultWriter) As Integer
            Dim st As List(Of Token) = stmts(i)
            If st(0).Is_("IF") Then
                Dim cond As Boolean = run AndAlso Condition(st.Skip(1).ToList, args)
                Dim j As Integer = Unit(s, stmts, i + 1, run AndAlso cond, args, results)
                If j < stmts.Count AndAlso stmts(j)(0).Is_("ELSE") Then
                    If stmts(j).Count > 1 Then stmts(j).RemoveAt(0) : Return Unit(s, stmts, j, run AndAlso Not cond, args, results)
                    j = Unit(s, stmts, j + 1, run AndAlso Not cond, args, results)
                End If
                Return j
            End If
            If st(0).Is_("BEGIN") AndAlso st.Count = 1 Then
                Dim j As Integer = i + 1
                While j < stmts.Count AndAlso Not (stmts(j)(0).Is_("END") AndAlso stmts(j).Count = 1)
                    j = Unit(s, stmts, j, run, args, results)
                End While
                Return j + 1
            End If
            If run Then Statement(s, st, args, results, i = 0)
            Return i + 1
        End Function

        Private Function Condition(ByVal t As List(Of Token), ByVal args As Dictionary(Of String, Object)) As Boolean
            Using cmd As New SqliteCommand("SELECT CASE WHEN " & SqlRewriter.Rewrite(t, args) & " THEN 1 ELSE 0 END", db)
                AddArgs(cmd, args)
                Return CLng(cmd.ExecuteScalar) = 1
            End Using
        End Function

        Private Sub AddArgs(ByVal cmd As SqliteCommand, ByVal args As Dictionary(Of String, Object))
            For Each kv In args
                If cmd.CommandText.IndexOf(kv.Key, StringComparison.OrdinalIgnoreCase) >= 0 Then
                    cmd.Parameters.AddWithValue(If(kv.Key.StartsWith("@"), kv.Key, "@" & kv.Key), ToSqlite(kv.Value))
                End If
            Next
        End Sub

        Private Function Words(ByVal t As List(Of Token), ByVal n As Integer) As String
            Return String.Join(" ", t.Take(n).Select(Function(x) x.Text.ToUpper))
        End Function

        ''' <summary>The object name after CREATE TABLE/VIEW etc., without dbo. and brackets.</summary>
        Private Function NameAt(ByVal t As List(Of Token), ByVal k As Integer) As String
            While k + 2 < t.Count AndAlso t(k + 1).Text = "."
                k += 2
            End While
            Return t(k).Text
        End Function

        Private Sub Statement(ByVal s As TdsSession, ByVal t As List(Of Token), ByVal args As Dictionary(Of String, Object), ByVal results As ResultWriter, ByVal firstInBatch As Boolean)
            Dim head As String = Words(t, 2)
            Dim first As String = t(0).Text.ToUpper
            Select Case first
                Case "SET"
                    ' Only SET NOCOUNT has an effect. Every other SET is dropped, including SET
                    ' @variable = value, which assigns nothing here, unlike SQL Server.
                    If t.Count > 2 AndAlso t(1).Is_("NOCOUNT") AndAlso s IsNot Nothing Then s.NoCount = t(2).Is_("ON")
                    Return
                Case "DECLARE"
                    ' A table variable becomes a temporary table of that name.
                    If t.Count > 3 AndAlso t(2).Is_("TABLE") Then
                        Run("DROP TABLE IF EXISTS temp.""" & t(1).Text & """")
                        SqlRewriter.TableVariables.Add(t(1).Text)
                        Dim name As String = t(1).Text
                        t.RemoveRange(0, 3)
                        t.InsertRange(0, {New Token("w"c, "CREATE"), New Token("w"c, "TEMP"), New Token("w"c, "TABLE"), New Token("w"c, name, True)})
                        Exec(SqlRewriter.Rewrite(t), args, Nothing, 0)
                    End If
                    Return
                ' These statements are skipped. PRINT sends no message, GRANT, DENY and REVOKE
                ' change no permission, and RETURN doesn't stop the statements after it, unlike
                ' SQL Server.
                Case "PRINT", "USE", "GRANT", "DENY", "RETURN", "GO", "REVOKE"
                    Return
                Case "BEGIN"
                    BeginTran(s) : Return
                Case "COMMIT"
                    CommitTran(s) : Return
                Case "ROLLBACK"
                    RollbackTran(s) : Return
                Case "EXEC", "EXECUTE"
                    CallProcedure(s, t.Skip(1).ToList, args, results) : Return
            End Select
            If t(0).Kind = "w"c AndAlso firstInBatch AndAlso Not {"SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP", "WITH", "TRUNCATE"}.Contains(first) Then
                CallProcedure(s, t, args, results) : Return
            End If
            If head = "CREATE LOGIN" Then
                Dim pw As Integer = t.FindIndex(Function(x) x.Is_("PASSWORD"))
                SetLogin(t(2).Text, t(pw + 2).Text.Trim("'"c).Replace("''", "'"), 0)
                Return
            End If
            If head = "CREATE PROCEDURE" OrElse head = "CREATE PROC" OrElse head = "ALTER PROCEDURE" Then
                ' Kept with its parameter names; Procedures runs the body when no VB procedure stands for it.
                Dim asAt As Integer = t.FindIndex(Function(x) x.Is_("AS"))
                Using cmd As New SqliteCommand("INSERT OR REPLACE INTO __procedures (name, params, body) VALUES (@n, @p, @b)", db)
                    cmd.Parameters.AddWithValue("@n", NameAt(t, 2))
                    cmd.Parameters.AddWithValue("@p", String.Join(",", t.Take(asAt).Where(Function(x) x.Kind = "v"c).Select(Function(x) x.Text)))
                    cmd.Parameters.AddWithValue("@b", String.Join(" ", t.Skip(asAt + 1).Select(Function(x) If(x.Quoted, "[" & x.Text & "]", x.Text))))
                    cmd.ExecuteNonQuery()
                End Using
                Return
            End If
            ' These statements are accepted and do nothing. No function or trigger is created, so
            ' triggers never fire, and DROP PROCEDURE and DROP LOGIN leave the procedure or login
            ' in place. ALTER PROC in its short form also keeps the old body, while ALTER
            ' PROCEDURE replaces it.
            If {"CREATE USER", "ALTER USER", "CREATE ROLE", "ALTER ROLE", "ALTER LOGIN", "DROP USER", "ALTER PROC",
                "CREATE FUNCTION", "CREATE TRIGGER", "CREATE SCHEMA", "CREATE DATABASE", "ALTER DATABASE", "DROP PROCEDURE", "DROP LOGIN", "CREATE STATISTICS"}.Contains(head) Then Return
            If head = "CREATE TABLE" Then CreateTable(t, results) : LoadColumnTypes() : Return
            If head = "ALTER TABLE" Then AlterTable(t, results) : LoadColumnTypes() : Return
            If head = "ALTER VIEW" Then
                Exec("DROP VIEW IF EXISTS """ & NameAt(t, 2) & """", args, Nothing, 0)
                t(0) = New Token("w"c, "CREATE")
            End If
            ' No index is created, so unique indexes enforce nothing here, unlike SQL Server.
            If head = "CREATE INDEX" OrElse (first = "CREATE" AndAlso t.Any(Function(x) x.Is_("INDEX"))) Then Return
            t = SqlRewriter.Lateral(t)
            Dim sql As String = SqlRewriter.Rewrite(t, args)
            Dim cmdKind As Integer = If(first = "INSERT", &HC3, If(first = "DELETE", &HC4, If(first = "UPDATE", &HC5, 0)))
            Exec(sql, args, results, cmdKind, t)
        End Sub

        ''' <summary>Runs one SQLite statement; source is the T-SQL it came from, which types the computed result columns.</summary>
        Private Sub Exec(ByVal sql As String, ByVal args As Dictionary(Of String, Object), ByVal results As ResultWriter, ByVal cmdKind As Integer, Optional ByVal source As List(Of Token) = Nothing)
            SqlRewriter.NoteCasts(sql)
            Using cmd As New SqliteCommand(sql, db)
                AddArgs(cmd, args)
                Using r = cmd.ExecuteReader
                    If r.FieldCount > 0 Then
                        Dim names As New List(Of String), declared As New List(Of String), rows As New List(Of Object())
                        For c As Integer = 0 To r.FieldCount - 1
                            names.Add(r.GetName(c))
                            Dim type As String = r.GetDataTypeName(c)
                            If String.IsNullOrEmpty(type) Then type = SqlRewriter.ResultType(source, c, r.GetName(c), args)
                            If String.IsNullOrEmpty(type) Then SqlRewriter.CastTypes.TryGetValue(r.GetName(c), type)
                            declared.Add(type)
                        Next
                        While r.Read
                            Dim row(r.FieldCount - 1) As Object
                            For c As Integer = 0 To r.FieldCount - 1
                                Try
                                    row(c) = r.GetValue(c)
                                Catch ex As Exception
                                    row(c) = Nothing
                                End Try
                            Next
                            rows.Add(row)
                        End While
                        If results IsNot Nothing Then results.Rows(names, declared, rows)
                    ElseIf results IsNot Nothing Then
                        results.Count(cmdKind, Math.Max(r.RecordsAffected, 0))
                    End If
                End Using
            End Using
        End Sub

        ''' <summary>CREATE TABLE: IDENTITY becomes SQLite's autoincrement key, text compares without case,
        ''' SQL Server's storage options go, constraint names are kept for INFORMATION_SCHEMA.</summary>
        Private Sub CreateTable(ByVal t As List(Of Token), ByVal results As ResultWriter)
            Dim table As String = NameAt(t, 2)
            Dim open As Integer = t.FindIndex(Function(x) x.Text = "(")
            Dim defs = SqlRewriter.Arguments(t, open, SqlRewriter.Closing(t, open))
            Dim identity As String = Nothing
            Dim parts As New List(Of String)
            For Each d In defs
                If d.Count = 0 Then Continue For
                If d.Any(Function(x) x.Is_("IDENTITY")) Then identity = d(0).Text
            Next
            For Each d In defs
                If d.Count = 0 Then Continue For
                Dim k As Integer = 0
                Dim constraintName As String = Nothing
                If d(0).Is_("CONSTRAINT") Then constraintName = d(1).Text : k = 2
                If d(k).Is_("PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                    Dim type As String = If(d(k).Is_("PRIMARY"), "PRIMARY KEY", If(d(k).Is_("FOREIGN"), "FOREIGN KEY", d(k).Text.ToUpper))
                    If constraintName IsNot Nothing Then Remember(constraintName, table, type)
                    If type = "PRIMARY KEY" AndAlso identity IsNot Nothing Then Continue For
                    ' Foreign keys are only recorded by name. Together with REFERENCES being cut
                    ' from column definitions below, this means no referential check happens,
                    ' unlike SQL Server.
                    If type = "FOREIGN KEY" Then Continue For
                    parts.Add(SqlRewriter.Rewrite(Clean(d.Skip(k).ToList)))
                    Continue For
                End If
                If d(0).Text = identity Then
                    parts.Add("""" & identity & """ INTEGER PRIMARY KEY AUTOINCREMENT")
                    For j As Integer = 0 To d.Count - 2
                        If d(j).Is_("CONSTRAINT") AndAlso d(j + 2).Is_("PRIMARY") Then Remember(d(j + 1).Text, table, "PRIMARY KEY")
                    Next
                    Continue For
                End If
                Dim col As List(Of Token) = Clean(d)
                For j As Integer = col.Count - 1 To 0 Step -1
                    If col(j).Is_("CONSTRAINT") Then
                        If j + 2 < col.Count AndAlso col(j + 2).Is_("PRIMARY") Then Remember(col(j + 1).Text, table, "PRIMARY KEY")
                        col.RemoveRange(j, 2)
                    ElseIf col(j).Is_("REFERENCES") Then
                        col.RemoveRange(j, col.Count - j)
                    End If
                Next
                Dim sql As String = SqlRewriter.Rewrite(col)
                If col.Count > 1 AndAlso (col(1).Text.ToLower Like "*char*" OrElse col(1).Text.ToLower.EndsWith("text")) Then
                    SqlRewriter.TextColumns.Add(col(0).Text)
                    sql &= " COLLATE NOCASE"
                End If
                parts.Add(sql)
            Next
            ' IF NOT EXISTS keeps an existing table silently. SQL Server instead fails a CREATE
            ' TABLE whose name is already taken.
            Exec("CREATE TABLE IF NOT EXISTS """ & table & """ (" & String.Join(", ", parts) & ")", New Dictionary(Of String, Object), results, 0)
        End Sub

        ''' <summary>Drops what SQLite has no use for: CLUSTERED, WITH (...) options, ON [PRIMARY], ROWGUIDCOL ...</summary>
        Private Function Clean(ByVal d As List(Of Token)) As List(Of Token)
            Dim r As New List(Of Token)
            Dim k As Integer = 0
            If d.Count > 1 AndAlso d(1).Kind = "w"c AndAlso Not d(0).Is_("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK") Then
                ' The column's type: plain text, and (max) left out.
                d(1) = New Token("w"c, d(1).Text)
                If d.Count > 4 AndAlso d(2).Text = "(" AndAlso d(3).Is_("max") Then d.RemoveRange(2, 3)
            End If
            While k < d.Count
                Dim x As Token = d(k)
                If x.Is_("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE") Then
                    k += 1
                ElseIf x.Is_("COLLATE") OrElse (x.Is_("ON", "TEXTIMAGE_ON") AndAlso k + 1 < d.Count AndAlso d(k + 1).Is_("PRIMARY")) Then
                    k += 2
                ElseIf x.Is_("WITH") AndAlso k + 1 < d.Count AndAlso d(k + 1).Text = "(" Then
                    k = SqlRewriter.Closing(d, k + 1) + 1
                ElseIf x.Is_("NOT") AndAlso k + 2 < d.Count AndAlso d(k + 1).Is_("FOR") Then
                    k += 3
                ElseIf x.Is_("DEFAULT") AndAlso k + 1 < d.Count AndAlso d(k + 1).Text <> "(" Then
                    ' SQLite takes an expression default only in parentheses.
                    r.Add(x)
                    r.Add(New Token("p"c, "("))
                    Dim e As Integer = k + 1
                    If d(e).Kind = "w"c AndAlso e + 1 < d.Count AndAlso d(e + 1).Text = "(" Then
                        Dim c As Integer = SqlRewriter.Closing(d, e + 1)
                        r.AddRange(d.Skip(e).Take(c - e + 1))
                        e = c + 1
                    Else
                        If d(e).Text = "-" Then r.Add(d(e)) : e += 1
                        r.Add(d(e)) : e += 1
                    End If
                    r.Add(New Token("p"c, ")"))
                    k = e
                Else
                    r.Add(x)
                    k += 1
                End If
            End While
            Return r
        End Function

        Private Sub Remember(ByVal name As String, ByVal table As String, ByVal type As String)
            Using cmd As New SqliteCommand("INSERT OR REPLACE INTO __constraints (name, tbl, type) VALUES (@n, @t, @y)", db)
                cmd.Parameters.AddWithValue("@n", name)
                cmd.Parameters.AddWithValue("@t", table)
                cmd.Parameters.AddWithValue("@y", type)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>ALTER TABLE: ADD columns (one by one), ADD/DROP CONSTRAINT (names only), DROP COLUMN;
        ''' ALTER COLUMN, SET (LOCK_ESCALATION ...) and CHECK/NOCHECK are accepted and ignored.</summary>
        Private Sub AlterTable(ByVal t As List(Of Token), ByVal results As ResultWriter)
            Dim k As Integer = 2
            While k + 1 < t.Count AndAlso t(k + 1).Text = "."
                k += 2
            End While
            Dim table As String = t(k).Text
            Dim rest As List(Of Token) = t.Skip(k + 1).ToList
            Dim none As New Dictionary(Of String, Object)
            If rest.Count = 0 Then Return
            If rest(0).Is_("WITH") Then rest.RemoveRange(0, 2)
            If rest(0).Is_("ADD") Then
                rest.RemoveAt(0)
                If rest(0).Is_("CONSTRAINT") Then
                    Dim type As String = If(rest(2).Is_("PRIMARY"), "PRIMARY KEY", If(rest(2).Is_("FOREIGN"), "FOREIGN KEY", rest(2).Text.ToUpper))
                    Remember(rest(1).Text, table, type)
                    ' SQLite can't change a column's default afterwards: the name is kept for the record only.
                    Return
                End If
                Dim cols = SqlRewriter.Arguments(New List(Of Token)({New Token("p"c, "(")}).Concat(rest).Concat({New Token("p"c, ")")}).ToList, 0, rest.Count + 1)
                For Each c In cols
                    If c.Count = 0 Then Continue For
                    Dim col As List(Of Token) = Clean(c)
                    Dim sql As String = SqlRewriter.Rewrite(col)
                    If col.Count > 1 AndAlso (col(1).Text.ToLower Like "*char*" OrElse col(1).Text.ToLower.EndsWith("text")) Then
                        SqlRewriter.TextColumns.Add(col(0).Text)
                        sql &= " COLLATE NOCASE"
                    End If
                    ' SQLite won't add a NOT NULL column without a default.
                    If col.Any(Function(x) x.Is_("NOT")) AndAlso Not col.Any(Function(x) x.Is_("DEFAULT")) Then sql = sql.Replace("NOT NULL", "NULL")
                    ' Nor with a default that isn't constant (GETDATE()): existing rows get its value instead.
                    Dim now As Boolean = sql.Contains("strftime(")
                    ' This strips every NOT NULL and parenthesised DEFAULT from the column, so the
                    ' added column accepts NULL afterwards. In SQL Server the constraint and
                    ' default stay on the column.
                    If now Then sql = Text.RegularExpressions.Regex.Replace(sql, "(NOT\s+NULL|DEFAULT\s*\(.*\))", "", Text.RegularExpressions.RegexOptions.IgnoreCase)
                    Exec("ALTER TABLE """ & table & """ ADD COLUMN " & sql, none, results, 0)
                    If now Then Run("UPDATE """ & table & """ SET """ & col(0).Text & """ = " & SqlRewriter.NowExpr)
                Next
            ElseIf rest(0).Is_("DROP") AndAlso rest.Count > 1 AndAlso rest(1).Is_("CONSTRAINT") Then
                Using cmd As New SqliteCommand("DELETE FROM __constraints WHERE name = @n", db)
                    cmd.Parameters.AddWithValue("@n", rest(2).Text)
                    cmd.ExecuteNonQuery()
                End Using
            ElseIf rest(0).Is_("DROP") AndAlso rest.Count > 1 AndAlso rest(1).Is_("COLUMN") Then
                Exec("ALTER TABLE """ & table & """ DROP COLUMN """ & rest(2).Text & """", none, results, 0)
            End If
        End Sub

        ' ---------- stored procedures ----------
        ''' <summary>EXEC name arg, arg ... with @parameters from the RPC or literals.</summary>
        Private Sub CallProcedure(ByVal s As TdsSession, ByVal t As List(Of Token), ByVal args As Dictionary(Of String, Object), ByVal results As ResultWriter)
            Dim k As Integer = 0
            While k + 2 < t.Count AndAlso t(k + 1).Text = "."
                k += 2
            End While
            Dim name As String = t(k).Text
            Dim values As New List(Of Object)
            For Each a In SqlRewriter.Arguments(New List(Of Token)({New Token("p"c, "(")}).Concat(t.Skip(k + 1)).Concat({New Token("p"c, ")")}).ToList, 0, t.Count - k)
                If a.Count = 0 Then Continue For
                ' Only the last token of each argument is used, so for @p = 5 this takes 5. Values
                ' reach the procedure by position alone, not by parameter name as in SQL Server,
                ' and numeric literals always become Double.
                Dim v As Token = a(a.Count - 1)
                If v.Kind = "v"c Then
                    values.Add(If(args.ContainsKey(v.Text), args(v.Text), Nothing))
                ElseIf v.Kind = "s"c Then
                    values.Add(v.Text.Substring(1, v.Text.Length - 2).Replace("''", "'"))
                ElseIf v.Kind = "n"c Then
                    values.Add(Double.Parse(v.Text, Globalization.CultureInfo.InvariantCulture))
                Else
                    values.Add(Nothing)
                End If
            Next
            Procedures.Run(s, name, values, results)
        End Sub

        Friend Function FindProcedure(ByVal name As String, ByRef params As String, ByRef body As String) As Boolean
            Using cmd As New SqliteCommand("SELECT params, body FROM __procedures WHERE name = @n", db)
                cmd.Parameters.AddWithValue("@n", name)
                Using r = cmd.ExecuteReader
                    If Not r.Read Then Return False
                    params = r.GetString(0)
                    body = r.GetString(1)
                    Return True
                End Using
            End Using
        End Function

        Friend Sub RunSql(ByVal sql As String, ByVal args As Dictionary(Of String, Object), ByVal results As ResultWriter, ByVal cmdKind As Integer)
            Exec(sql, args, results, cmdKind)
        End Sub
    End Module

    ''' <summary>SQL Server's SOUNDEX: the first letter and three digits for the consonants that follow.</summary>
    <SqliteFunction(Name:="soundex", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class SoundexFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return Nothing
            Dim word As String = CStr(args(0)).ToUpper.Trim
            Const Codes As String = "01230120022455012623010202"
            Dim first As Integer = word.IndexOfAny("ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToCharArray)
            If first < 0 Then Return ""
            Dim result As String = word(first)
            Dim last As Char = Codes(AscW(word(first)) - 65)
            For i As Integer = first + 1 To word.Length - 1
                If word(i) < "A"c OrElse word(i) > "Z"c Then Continue For
                Dim code As Char = Codes(AscW(word(i)) - 65)
                If code <> "0"c AndAlso code <> last Then result &= code
                If word(i) <> "H"c AndAlso word(i) <> "W"c Then last = code
                If result.Length = 4 Then Exit For
            Next
            Return result.PadRight(4, "0"c)
        End Function
    End Class

    ''' <summary>The stored procedures the program calls, done in VB on the stand-in's tables.</summary>
    Public Module Procedures
        Public Sub Run(ByVal s As TdsSession, ByVal name As String, ByVal values As List(Of Object), ByVal results As ResultWriter)
            name = name.Trim("["c, "]"c)
            If name.ToLower.StartsWith("dbo.") Then name = name.Substring(4)
            Dim v = Function(i As Integer) If(i < values.Count AndAlso values(i) IsNot Nothing, values(i).ToString, "")
            SyncLock Database.Gate
                Select Case name.ToLower
                    Case "create_new_login"
                        ' @db, @user, @pwd, @admin: the login with its password (admins get the flag).
                        Database.SetLogin(v(1), v(2), If(v(3) = "1" OrElse v(3).ToLower = "true", 1, 0))
                    Case "drop_login"
                        ' @db, @user, @admin
                        Database.RunSql("DELETE FROM __logins WHERE name = @user", New Dictionary(Of String, Object) From {{"@user", v(1)}}, Nothing, 0)
                    Case "sicherung_pallicare"
                        ' @DatenbankName, @SicherungsPfad: a copy of the database as <Pfad><Name>_backup.bak.
                        Dim file As String = (v(1) & v(0) & "_backup.bak").Replace("\", "/")
                        If IO.File.Exists(file) Then IO.File.Delete(file)
                        ' The result is a SQLite database file, not a SQL Server backup, so SQL
                        ' Server's RESTORE can't read it.
                        Database.RunSql("VACUUM INTO @f", New Dictionary(Of String, Object) From {{"@f", file}}, Nothing, 0)
                    ' Nothing is reset here. The session's NOCOUNT and any temporary tables stay
                    ' as they are.
                    Case "sp_reset_connection"
                    Case Else
                        Dim params As String = Nothing, body As String = Nothing
                        If Not Database.FindProcedure(name, params, body) Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
                        Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                        Dim names() As String = params.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                        ' A parameter with no matching value is simply absent from args. Any
                        ' default declared in the procedure is not applied, unlike SQL Server.
                        For i As Integer = 0 To Math.Min(names.Length, values.Count) - 1
                            args(names(i)) = values(i)
                        Next
                        Dim noCount As Boolean = s IsNot Nothing AndAlso s.NoCount
                        Database.Execute(s, body, args, results)
                        If s IsNot Nothing Then s.NoCount = noCount
                End Select
            End SyncLock
        End Sub
    End Module
End Namespace
