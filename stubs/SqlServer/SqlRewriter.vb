' Part of the SQL Server stand-in: splits a T-SQL batch into statements and rewrites the T-SQL forms
' that the program and DbLinq send into SQLite's dialect.
Namespace SqlServerStandIn

    Public Class Token
        Public Kind As Char   ' w word, s string, n number, p punctuation, v @variable
        Public Text As String
        Public Quoted As Boolean
        Public Sub New(ByVal k As Char, ByVal t As String, Optional ByVal q As Boolean = False)
            Kind = k
            Text = t
            Quoted = q
        End Sub
        Public Function Is_(ByVal ParamArray words() As String) As Boolean
            If Kind <> "w"c Then Return False
            For Each x In words
                If String.Equals(Text, x, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Module SqlRewriter
        ''' <summary>Text columns of the database, for telling string + from numeric +.</summary>
        Public TextColumns As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>DECLARE @name TABLE variables, kept as temporary tables of that name.</summary>
        Public TableVariables As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>Result names given to CAST(... AS decimal/bit) AS name, so those columns keep their type.</summary>
        Public CastTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub NoteCasts(ByVal sql As String)
            If sql.IndexOf("CAST", StringComparison.OrdinalIgnoreCase) < 0 Then Return
            Dim t As List(Of Token) = Tokenize(sql)
            For k As Integer = 0 To t.Count - 2
                If Not (t(k).Is_("CAST") AndAlso t(k + 1).Text = "(") Then Continue For
                Dim close As Integer = Closing(t, k + 1)
                If close + 2 >= t.Count OrElse Not t(close + 1).Is_("AS") Then Continue For
                Dim asAt As Integer = t.FindLastIndex(close, close - k, Function(x) x.Is_("AS"))
                Dim type As String = String.Join("", t.Skip(asAt + 1).Take(close - asAt - 1).Select(Function(x) x.Text))
                If type.ToLower Like "decimal*" OrElse type.ToLower Like "numeric*" OrElse type.ToLower = "bit" Then CastTypes(t(close + 2).Text) = type
            Next
        End Sub

        Private ReadOnly Starters() As String = {"SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP", "IF", "BEGIN",
            "END", "ELSE", "SET", "DECLARE", "EXEC", "EXECUTE", "COMMIT", "ROLLBACK", "PRINT", "RETURN", "TRUNCATE", "GRANT", "USE", "WHILE"}

        Public Function Tokenize(ByVal sql As String) As List(Of Token)
            Dim list As New List(Of Token)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                    While i < sql.Length AndAlso sql(i) <> vbLf : i += 1 : End While
                ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                    Dim e As Integer = sql.IndexOf("*/", i + 2)
                    i = If(e < 0, sql.Length, e + 2)
                ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "'"c) Then
                    If c <> "'"c Then i += 1
                    Dim j As Integer = i + 1
                    Do While j < sql.Length
                        If sql(j) = "'"c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 2 : Continue Do
                            Exit Do
                        End If
                        j += 1
                    Loop
                    list.Add(New Token("s"c, sql.Substring(i, Math.Min(j + 1, sql.Length) - i)))
                    i = j + 1
                ElseIf c = "["c OrElse c = """"c Then
                    Dim e As Integer = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                    If e < 0 Then e = sql.Length
                    list.Add(New Token("w"c, sql.Substring(i + 1, e - i - 1), True))
                    i = e + 1
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                    Dim j As Integer = i + 1
                    While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c)
                        j += 1
                    End While
                    list.Add(New Token(If(c = "@"c, "v"c, "w"c), sql.Substring(i, j - i)))
                    i = j
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < sql.Length AndAlso Char.IsDigit(sql(i + 1))) Then
                    Dim j As Integer = i + 1
                    While j < sql.Length AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c OrElse sql(j) = "e"c OrElse sql(j) = "E"c)
                        j += 1
                    End While
                    list.Add(New Token("n"c, sql.Substring(i, j - i)))
                    i = j
                Else
                    Dim two As String = If(i + 1 < sql.Length, sql.Substring(i, 2), "")
                    If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "||" Then
                        list.Add(New Token("p"c, two))
                        i += 2
                    Else
                        list.Add(New Token("p"c, c.ToString))
                        i += 1
                    End If
                End If
            End While
            Return list
        End Function

        ''' <summary>Splits a batch into statements; IF, BEGIN, END and ELSE of blocks stand alone.</summary>
        Public Function Split(ByVal tokens As List(Of Token)) As List(Of List(Of Token))
            Dim result As New List(Of List(Of Token))
            Dim cur As New List(Of Token)
            Dim depth As Integer = 0, cases As Integer = 0
            For k As Integer = 0 To tokens.Count - 1
                Dim t As Token = tokens(k)
                If t.Text = "(" Then depth += 1
                If t.Text = ")" Then depth -= 1
                If t.Is_("CASE") Then cases += 1
                If t.Text = ";" AndAlso depth = 0 Then
                    If cur.Count > 0 Then result.Add(cur)
                    cur = New List(Of Token)
                    Continue For
                End If
                Dim starts As Boolean = False
                If depth = 0 AndAlso t.Kind = "w"c AndAlso Starters.Contains(t.Text.ToUpper) AndAlso cur.Count > 0 Then
                    Dim first As String = cur(0).Text.ToUpper
                    Dim prev As String = cur(cur.Count - 1).Text.ToUpper
                    Select Case t.Text.ToUpper
                        Case "SELECT"
                            starts = Not {"UNION", "ALL", "AS", "EXCEPT", "INTERSECT"}.Contains(prev) AndAlso
                                Not (first = "INSERT" AndAlso Not cur.Any(Function(x) x.Is_("SELECT", "VALUES")))
                        Case "INSERT", "UPDATE", "DELETE"
                            starts = prev <> "ON" AndAlso prev <> "FOR" AndAlso prev <> "OF"
                        Case "DROP", "ALTER"
                            starts = first <> "ALTER"
                        Case "SET"
                            starts = first <> "UPDATE" AndAlso first <> "ALTER" AndAlso prev <> "DELETE" AndAlso prev <> "UPDATE"
                        Case "END", "ELSE"
                            If cases > 0 Then
                                If t.Is_("END") Then cases -= 1
                            Else
                                starts = True
                            End If
                        Case Else
                            starts = True
                    End Select
                    If first = "CREATE" AndAlso cur.Count > 1 AndAlso cur(1).Is_("PROCEDURE", "PROC", "FUNCTION", "TRIGGER") Then starts = False
                    If first = "BEGIN" AndAlso cur.Count = 1 AndAlso Not t.Is_("TRAN", "TRANSACTION") Then starts = True
                    If first = "IF" AndAlso Not starts Then starts = t.Is_("SELECT", "INSERT", "UPDATE", "DELETE", "DROP", "ALTER", "SET") AndAlso prev <> "ON"
                End If
                If starts OrElse (cur.Count = 1 AndAlso (cur(0).Is_("END", "ELSE") OrElse (cur(0).Is_("BEGIN") AndAlso Not t.Is_("TRAN", "TRANSACTION")))) Then
                    result.Add(cur)
                    cur = New List(Of Token)
                    cases = If(t.Is_("CASE"), 1, 0)
                End If
                cur.Add(t)
            Next
            If cur.Count > 0 Then result.Add(cur)
            Return result
        End Function

        ''' <summary>The index of the matching closing parenthesis of the one at open.</summary>
        Public Function Closing(ByVal t As List(Of Token), ByVal open As Integer) As Integer
            Dim depth As Integer = 0
            For k As Integer = open To t.Count - 1
                If t(k).Text = "(" Then depth += 1
                If t(k).Text = ")" Then
                    depth -= 1
                    If depth = 0 Then Return k
                End If
            Next
            Return t.Count - 1
        End Function

        ''' <summary>The comma-separated arguments between the parentheses at open and close.</summary>
        Public Function Arguments(ByVal t As List(Of Token), ByVal open As Integer, ByVal close As Integer) As List(Of List(Of Token))
            Dim args As New List(Of List(Of Token))
            Dim cur As New List(Of Token)
            Dim depth As Integer = 0
            For k As Integer = open + 1 To close - 1
                If t(k).Text = "(" Then depth += 1
                If t(k).Text = ")" Then depth -= 1
                If t(k).Text = "," AndAlso depth = 0 Then
                    args.Add(cur)
                    cur = New List(Of Token)
                Else
                    cur.Add(t(k))
                End If
            Next
            If cur.Count > 0 OrElse args.Count > 0 Then args.Add(cur)
            Return args
        End Function

        Private Function Quote(ByVal name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function

        Private ReadOnly StringFunctions() As String = {"LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTRING", "LEFT", "RIGHT", "REPLACE", "STR", "CHAR", "NCHAR"}

        ''' <summary>True when the call whose name is at k gives text: a string function, or CONVERT/CAST to a char type.</summary>
        Private Function TextCall(ByVal t As List(Of Token), ByVal k As Integer, ByVal args As IDictionary(Of String, Object)) As Boolean
            If StringFunctions.Contains(t(k).Text.ToUpper) Then Return True
            If t(k).Is_("ISNULL", "COALESCE") Then Return IsText(t, k + 2, 1, args)
            Dim type As Token = Nothing
            If t(k).Is_("CONVERT") AndAlso k + 2 < t.Count Then type = t(k + 2)
            If t(k).Is_("CAST") Then
                Dim close As Integer = Closing(t, k + 1)
                For j As Integer = close - 1 To k + 2 Step -1
                    If t(j).Is_("AS") Then type = t(j + 1) : Exit For
                Next
            End If
            Return type IsNot Nothing AndAlso (type.Text.ToLower.Contains("char") OrElse type.Text.ToLower.Contains("text"))
        End Function

        ''' <summary>True when the operand beside a + at k (looking in direction dir) is text.</summary>
        Private Function IsText(ByVal t As List(Of Token), ByVal k As Integer, ByVal dir As Integer, ByVal args As IDictionary(Of String, Object)) As Boolean
            If k < 0 OrElse k >= t.Count Then Return False
            Dim x As Token = t(k)
            If x.Kind = "s"c Then Return True
            If x.Kind = "v"c Then Return args IsNot Nothing AndAlso args.ContainsKey(x.Text) AndAlso TypeOf args(x.Text) Is String
            If dir < 0 AndAlso x.Text = ")" Then
                Dim depth As Integer = 0
                For j As Integer = k To 0 Step -1
                    If t(j).Text = ")" Then depth += 1
                    If t(j).Text = "(" Then depth -= 1
                    If depth = 0 Then
                        If j > 0 AndAlso t(j - 1).Kind = "w"c Then Return TextCall(t, j - 1, args)
                        Return IsText(t, j + 1, 1, args)
                    End If
                Next
                Return False
            End If
            If dir > 0 AndAlso x.Text = "(" Then Return IsText(t, k + 1, 1, args)
            If x.Kind <> "w"c Then Return False
            If dir > 0 AndAlso k + 1 < t.Count AndAlso t(k + 1).Text = "(" Then Return TextCall(t, k, args)
            If dir > 0 AndAlso k + 2 < t.Count AndAlso t(k + 1).Text = "." Then Return IsText(t, k + 2, 1, args)
            Return TextColumns.Contains(x.Text)
        End Function

        ''' <summary>True when the = at k sets a column in an UPDATE's SET list.</summary>
        Private Function Assigns(ByVal t As List(Of Token), ByVal k As Integer) As Boolean
            If Not t(0).Is_("UPDATE") Then Return False
            Dim depth As Integer = 0, inSet As Boolean = False
            For j As Integer = 0 To k - 1
                If t(j).Text = "(" Then depth += 1
                If t(j).Text = ")" Then depth -= 1
                If depth = 0 AndAlso t(j).Is_("SET") Then inSet = True
                If depth = 0 AndAlso t(j).Is_("WHERE", "FROM") Then inSet = False
            Next
            Return inSet AndAlso depth = 0
        End Function

        ''' <summary>Rewrites a statement's tokens to SQLite text.</summary>
        Public Function Rewrite(ByVal t As List(Of Token), Optional ByVal args As IDictionary(Of String, Object) = Nothing) As String
            Dim sb As New StringBuilder
            Dim limits As New Dictionary(Of Integer, String)   ' token index before which " LIMIT n" goes
            Dim k As Integer = 0
            While k < t.Count
                Dim x As Token = t(k)
                Dim nextText As String = If(k + 1 < t.Count, t(k + 1).Text, "")
                If limits.ContainsKey(k) Then sb.Append(" LIMIT " & limits(k) & " ")
                Select Case x.Kind
                    Case "s"c
                        sb.Append(x.Text).Append(" ")
                    Case "n"c, "p"c
                        If x.Text = "." AndAlso k > 0 AndAlso t(k - 1).Is_("FROM", "JOIN") Then
                            ' An empty database name: FROM .INFORMATION_SCHEMA.COLUMNS
                        ElseIf x.Text = "+" AndAlso (IsText(t, k - 1, -1, args) OrElse IsText(t, k + 1, 1, args)) Then
                            sb.Append("|| ")
                        ElseIf (x.Text = "=" OrElse x.Text = "<>" OrElse x.Text = "!=") AndAlso k + 1 < t.Count AndAlso t(k + 1).Is_("NULL") AndAlso Not Assigns(t, k) Then
                            ' LINQ to SQL sends a comparison with Nothing as "= NULL", which SQL Server's provider sends as IS [NOT] NULL.
                            sb.Append(If(x.Text = "=", "IS ", "IS NOT "))
                        Else
                            sb.Append(x.Text).Append(" ")
                        End If
                    Case "v"c
                        Select Case x.Text.ToUpper
                            Case "@@IDENTITY" : sb.Append("last_insert_rowid() ")
                            Case "@@VERSION" : sb.Append("'Microsoft SQL Server 2008 R2 (SQLite stand-in)' ")
                            ' Here @@TRANCOUNT is only ever 1 or 0, depending on
                            ' Database.InTransaction. SQL Server instead raises the count by one
                            ' for each nested BEGIN TRANSACTION.
                            Case "@@TRANCOUNT" : sb.Append(If(Database.InTransaction, "1 ", "0 "))
                            Case "@@ROWCOUNT" : sb.Append("changes() ")
                            ' Here @@SPID is the fixed value 51 on every connection, while SQL
                            ' Server gives each session its own id.
                            Case "@@SPID" : sb.Append("51 ")
                            Case Else : sb.Append(If(TableVariables.Contains(x.Text), Quote(x.Text), x.Text)).Append(" ")
                        End Select
                    Case Else
                        ' dbo. and database. prefixes go.
                        If x.Is_("dbo") AndAlso nextText = "." Then
                            k += 2 : Continue While
                        End If
                        If nextText = "." AndAlso k + 2 < t.Count AndAlso (t(k + 2).Is_("dbo", "INFORMATION_SCHEMA") OrElse t(k + 2).Text = ".") AndAlso Not x.Is_("FROM", "JOIN") Then
                            k += If(t(k + 2).Text = ".", 3, 2) : Continue While
                        End If
                        If x.Is_("INFORMATION_SCHEMA", "sys") AndAlso nextText = "." AndAlso k + 2 < t.Count Then
                            sb.Append(Quote(x.Text.ToUpper & "_" & t(k + 2).Text.ToUpper)).Append(" ")
                            k += 3 : Continue While
                        End If
                        If x.Is_("sysobjects") Then sb.Append("SYS_SYSOBJECTS ") : k += 1 : Continue While
                        If x.Is_("TOP") AndAlso k > 0 AndAlso t(k - 1).Is_("SELECT", "DISTINCT") Then
                            Dim n As String, skip As Integer
                            If nextText = "(" Then
                                n = t(k + 2).Text : skip = 4
                            Else
                                n = nextText : skip = 2
                            End If
                            ' TOP n PERCENT consumes PERCENT and records no LIMIT, so every row
                            ' comes back, while SQL Server returns only that percentage of the
                            ' rows.
                            If k + skip < t.Count AndAlso t(k + skip).Is_("PERCENT") Then
                                skip += 1
                            Else
                                ' The LIMIT goes where this SELECT ends: its closing parenthesis or the end.
                                Dim depth As Integer = 0, e As Integer = t.Count
                                For j As Integer = k To t.Count - 1
                                    If t(j).Text = "(" Then depth += 1
                                    If t(j).Text = ")" Then
                                        depth -= 1
                                        If depth < 0 Then e = j : Exit For
                                    End If
                                Next
                                limits(e) = n
                            End If
                            k += skip : Continue While
                        End If
                        If x.Is_("WITH") AndAlso nextText = "(" AndAlso k + 2 < t.Count AndAlso t(k + 2).Is_("NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST") Then
                            k = Closing(t, k + 1) + 1 : Continue While
                        End If
                        If nextText = "(" AndAlso Not (k > 0 AndAlso t(k - 1).Text = ".") Then
                            Dim close As Integer = Closing(t, k + 1)
                            Dim f As String = RewriteFunction(x.Text.ToUpper, Arguments(t, k + 1, close), args)
                            If f IsNot Nothing Then
                                sb.Append(f).Append(" ")
                                k = close + 1 : Continue While
                            End If
                        End If
                        If x.Is_("INSERT") AndAlso Not t(k + 1).Is_("INTO") Then
                            sb.Append("INSERT INTO ") : k += 1 : Continue While
                        End If
                        If x.Is_("DELETE") AndAlso k = 0 AndAlso Not t(k + 1).Is_("FROM") Then
                            sb.Append("DELETE FROM ") : k += 1 : Continue While
                        End If
                        sb.Append(If(x.Quoted, Quote(x.Text), x.Text)).Append(" ")
                End Select
                k += 1
            End While
            If limits.ContainsKey(t.Count) Then sb.Append(" LIMIT " & limits(t.Count))
            Return sb.ToString
        End Function

        ''' <summary>Declared types of the tables' columns as "table.column", and as "column" where the name has one type in every table.</summary>
        Public ColumnTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub NoteColumn(ByVal table As String, ByVal column As String, ByVal type As String)
            type = type.Replace(" ", "")
            ColumnTypes(table & "." & column) = type
            Dim known As String = Nothing
            ColumnTypes(column) = If(ColumnTypes.TryGetValue(column, known) AndAlso known <> type, "", type)
        End Sub

        ''' <summary>The items of the select list of the SELECT at k; head ends after SELECT [DISTINCT] [TOP n], fromAt is its FROM (or end).</summary>
        Public Function SelectItems(ByVal t As List(Of Token), ByVal k As Integer, ByRef head As Integer, ByRef fromAt As Integer) As List(Of List(Of Token))
            head = k + 1
            If head < t.Count AndAlso t(head).Is_("DISTINCT") Then head += 1
            If head + 1 < t.Count AndAlso t(head).Is_("TOP") Then head = If(t(head + 1).Text = "(", Closing(t, head + 1) + 1, head + 2)
            Dim items As New List(Of List(Of Token)) From {New List(Of Token)}
            Dim depth As Integer = 0
            fromAt = head
            While fromAt < t.Count
                Dim x As Token = t(fromAt)
                If x.Text = "(" Then depth += 1
                If x.Text = ")" Then depth -= 1
                If depth < 0 OrElse (depth = 0 AndAlso x.Is_("FROM", "UNION", "WHERE", "INTO")) Then Exit While
                If depth = 0 AndAlso x.Text = "," Then items.Add(New List(Of Token)) Else items(items.Count - 1).Add(x)
                fromAt += 1
            End While
            Return items
        End Function

        ''' <summary>The name a select item gives its column: its alias or the column it reads.</summary>
        Private Function ItemName(ByVal item As List(Of Token)) As String
            Return If(item.Count = 0, "", item(item.Count - 1).Text)
        End Function

        ''' <summary>A select item without its alias.</summary>
        Private Function ItemExpr(ByVal item As List(Of Token)) As List(Of Token)
            Dim n As Integer = item.Count
            If n > 2 AndAlso item(n - 2).Is_("AS") Then Return item.Take(n - 2).ToList
            If n > 1 AndAlso item(n - 1).Kind = "w"c AndAlso item(n - 2).Text <> "." AndAlso Not item(n - 1).Is_("END") Then Return item.Take(n - 1).ToList
            Return item
        End Function

        ''' <summary>OUTER/CROSS APPLY (SELECT ...) AS a, which SQLite lacks: each a.column becomes the correlated subquery
        ''' (SELECT [TOP n] column FROM ...), the same one row for the aggregates and TOP (1) that LINQ to SQL applies.</summary>
        Public Function Lateral(ByVal t As List(Of Token)) As List(Of Token)
            Dim k As Integer = t.FindIndex(Function(x) x.Is_("APPLY"))
            While k > 0 AndAlso t(k - 1).Is_("OUTER", "CROSS") AndAlso k + 2 < t.Count AndAlso t(k + 1).Text = "(" AndAlso t(k + 2).Is_("SELECT")
                Dim close As Integer = Closing(t, k + 1)
                Dim aliasAt As Integer = If(close + 1 < t.Count AndAlso t(close + 1).Is_("AS"), close + 2, close + 1)
                Dim name As String = t(aliasAt).Text
                Dim inner As List(Of Token) = t.GetRange(k + 2, close - k - 2)
                Dim head As Integer, fromAt As Integer
                Dim columns As New Dictionary(Of String, List(Of Token))(StringComparer.OrdinalIgnoreCase)
                For Each item In SelectItems(inner, 0, head, fromAt)
                    Dim q As New List(Of Token) From {New Token("p"c, "(")}
                    q.AddRange(inner.Take(head))
                    q.AddRange(ItemExpr(item))
                    q.AddRange(inner.Skip(fromAt))
                    q.Add(New Token("p"c, ")"))
                    columns(ItemName(item)) = q
                Next
                t.RemoveRange(k - 1, aliasAt - k + 2)
                For j As Integer = t.Count - 3 To 0 Step -1
                    If t(j).Kind = "w"c AndAlso String.Equals(t(j).Text, name, StringComparison.OrdinalIgnoreCase) AndAlso t(j + 1).Text = "." AndAlso columns.ContainsKey(t(j + 2).Text) Then
                        Dim q As New List(Of Token)(columns(t(j + 2).Text))
                        ' A select item keeps the column's name.
                        If j > 0 AndAlso (t(j - 1).Text = "," OrElse t(j - 1).Is_("SELECT")) AndAlso (j + 3 = t.Count OrElse t(j + 3).Text = "," OrElse t(j + 3).Is_("FROM")) Then
                            q.Add(New Token("w"c, "AS"))
                            q.Add(New Token("w"c, t(j + 2).Text, True))
                        End If
                        t.RemoveRange(j, 3)
                        t.InsertRange(j, q)
                    End If
                Next
                k = t.FindIndex(Function(x) x.Is_("APPLY"))
            End While
            Return t
        End Function

        ''' <summary>The type SQL Server gives result column c (named name) of the SELECT t where SQLite declares none: that of
        ''' the column it reads, of the aggregate over it, the CAST/CONVERT target or the literal; Nothing when unknown.</summary>
        Public Function ResultType(ByVal t As List(Of Token), ByVal c As Integer, ByVal name As String, ByVal args As IDictionary(Of String, Object)) As String
            If t Is Nothing OrElse t.Count = 0 OrElse Not t(0).Is_("SELECT") Then Return Nothing
            Dim head As Integer, fromAt As Integer
            Dim items = SelectItems(t, 0, head, fromAt)
            Dim item As List(Of Token)
            If c < items.Count AndAlso Not items.Any(Function(i) i.Count > 0 AndAlso i(i.Count - 1).Text = "*") Then
                item = items(c)
            Else
                item = items.FirstOrDefault(Function(i) String.Equals(ItemName(i), name, StringComparison.OrdinalIgnoreCase))
            End If
            Return If(item Is Nothing, Nothing, ExprType(ItemExpr(item), t, args))
        End Function

        Private Function ExprType(ByVal e As List(Of Token), ByVal scope As List(Of Token), ByVal args As IDictionary(Of String, Object)) As String
            If e.Count = 0 Then Return Nothing
            If e(0).Text = "(" AndAlso Closing(e, 0) = e.Count - 1 Then
                Dim inner As List(Of Token) = e.Skip(1).Take(e.Count - 2).ToList
                If inner.Count > 0 AndAlso inner(0).Is_("SELECT") Then Return ResultType(inner, 0, "", args)
                Return ExprType(inner, scope, args)
            End If
            If e.Count = 1 Then
                Dim x As Token = e(0)
                Select Case x.Kind
                    Case "s"c : Return "varchar"
                    Case "n"c
                        If x.Text.ToLower.Contains("e") Then Return "float"
                        If x.Text.Contains(".") Then Return "decimal(38," & (x.Text.Length - x.Text.IndexOf(".") - 1) & ")"
                        Return If(x.Text.Length > 9, "bigint", "int")
                    Case "v"c
                        Dim v As Object = Nothing
                        If args Is Nothing OrElse Not args.TryGetValue(x.Text, v) OrElse v Is Nothing Then Return Nothing
                        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return "int"
                        If TypeOf v Is Long Then Return "bigint"
                        If TypeOf v Is Decimal Then Return "decimal(38," & ((Decimal.GetBits(CDec(v))(3) >> 16) And 255) & ")"
                        If TypeOf v Is Double Then Return "float"
                        If TypeOf v Is Boolean Then Return "bit"
                        If TypeOf v Is DateTime Then Return "datetime"
                        If TypeOf v Is String Then Return "nvarchar"
                    Case "w"c
                        Dim known As String = Nothing
                        If ColumnTypes.TryGetValue(x.Text, known) AndAlso known <> "" Then Return known
                End Select
                Return Nothing
            End If
            If e.Count = 3 AndAlso e(1).Text = "." Then
                ' alias.column: a column of the table, or of the derived table (SELECT ...), that has this alias.
                For j As Integer = 1 To scope.Count - 1
                    If Not (scope(j).Kind = "w"c AndAlso String.Equals(scope(j).Text, e(0).Text, StringComparison.OrdinalIgnoreCase) AndAlso (j + 1 >= scope.Count OrElse scope(j + 1).Text <> ".")) Then Continue For
                    Dim at As Integer = If(scope(j - 1).Is_("AS"), j - 2, j - 1)
                    If at < 0 Then Continue For
                    Dim known As String = Nothing
                    If scope(at).Text = ")" Then
                        Dim open As Integer = at, depth As Integer = 0
                        For o As Integer = at To 0 Step -1
                            If scope(o).Text = ")" Then depth += 1
                            If scope(o).Text = "(" Then depth -= 1
                            If depth = 0 Then open = o : Exit For
                        Next
                        Return ResultType(scope.Skip(open + 1).Take(at - open - 1).ToList, Integer.MaxValue, e(2).Text, args)
                    ElseIf scope(at).Kind = "w"c AndAlso ColumnTypes.TryGetValue(scope(at).Text & "." & e(2).Text, known) Then
                        Return known
                    End If
                Next
                Return ExprType(e.Skip(2).ToList, scope, args)
            End If
            If e(0).Kind = "w"c AndAlso e(1).Text = "(" AndAlso Closing(e, 1) = e.Count - 1 Then
                Dim a = Arguments(e, 1, e.Count - 1)
                Dim first As String = If(a.Count > 0, ExprType(a(0), scope, args), Nothing)
                Select Case e(0).Text.ToUpper
                    Case "COUNT", "YEAR", "MONTH", "DAY", "DATEPART", "DATEDIFF", "LEN", "CHARINDEX", "DATALENGTH" : Return "int"
                    Case "COUNT_BIG" : Return "bigint"
                    Case "GETDATE", "DATEADD", "SYSDATETIME" : Return "datetime"
                    Case "MIN", "MAX", "ABS", "ROUND", "FLOOR", "CEILING" : Return first
                    Case "ISNULL", "COALESCE" : Return If(first, If(a.Count > 1, ExprType(a(1), scope, args), Nothing))
                    Case "SUM", "AVG"
                        Dim d As String = If(first, "").ToLower
                        If d Like "*int" Then Return If(d = "bigint", "bigint", "int")
                        If d.StartsWith("decimal") OrElse d.StartsWith("numeric") Then
                            Dim scale As Integer = If(d.Contains(","), CInt(d.Substring(d.IndexOf(",") + 1).TrimEnd(")"c)), 0)
                            Return "decimal(38," & If(e(0).Is_("AVG"), Math.Max(scale, 6), scale) & ")"
                        End If
                        If d.Contains("money") Then Return "money"
                        If d = "float" OrElse d = "real" Then Return "float"
                        Return Nothing
                    Case "CAST"
                        Dim asAt As Integer = a(0).FindLastIndex(Function(x) x.Is_("AS"))
                        Return String.Join("", a(0).Skip(asAt + 1).Select(Function(x) x.Text))
                    Case "CONVERT"
                        Return String.Join("", a(0).Select(Function(x) x.Text))
                End Select
                Return If(StringFunctions.Contains(e(0).Text.ToUpper), "varchar", Nothing)
            End If
            If e(0).Is_("CASE") Then
                Dim thenAt As Integer = e.FindIndex(Function(x) x.Is_("THEN"))
                If thenAt < 0 Then Return Nothing
                Dim depth As Integer = 0, last As Integer = thenAt + 1
                While last < e.Count AndAlso Not (depth = 0 AndAlso e(last).Is_("WHEN", "ELSE", "END"))
                    If e(last).Text = "(" Then depth += 1
                    If e(last).Text = ")" Then depth -= 1
                    last += 1
                End While
                Return ExprType(e.Skip(thenAt + 1).Take(last - thenAt - 1).ToList, scope, args)
            End If
            ' Arithmetic: the operand type of highest precedence (float, decimal, money, bigint, int); text when + joins text.
            Dim parts As New List(Of List(Of Token)) From {New List(Of Token)}
            Dim level As Integer = 0
            For j As Integer = 0 To e.Count - 1
                If e(j).Text = "(" Then level += 1
                If e(j).Text = ")" Then level -= 1
                If level = 0 AndAlso j > 0 AndAlso e(j).Kind = "p"c AndAlso "+-*/%".Contains(e(j).Text) AndAlso parts(parts.Count - 1).Count > 0 Then
                    parts.Add(New List(Of Token))
                Else
                    parts(parts.Count - 1).Add(e(j))
                End If
            Next
            If parts.Count < 2 Then Return Nothing
            Dim types = parts.Select(Function(x) If(ExprType(x, scope, args), "").ToLower).ToList
            Dim rank As Func(Of String, Integer) = Function(x) If(x Like "*char*" OrElse x = "text", 6, If(x Like "date*", 5, If(x = "float" OrElse x = "real", 4, If(x Like "decimal*" OrElse x Like "numeric*", 3, If(x Like "*money", 2, If(x = "bigint", 1, If(x Like "*int" OrElse x = "bit", 0, -1)))))))
            If types.Any(Function(x) rank(x) < 0) Then Return Nothing
            Dim top As String = types.OrderByDescending(rank).First
            If Not top.StartsWith("decimal") AndAlso Not top.StartsWith("numeric") Then Return If(top = "bit", "int", top)
            Return "decimal(38," & types.Where(Function(x) x.Contains(",")).Select(Function(x) CInt(x.Substring(x.IndexOf(",") + 1).TrimEnd(")"c))).DefaultIfEmpty(0).Max & ")"
        End Function

        Public Const NowExpr As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"

        Private Function RewriteFunction(ByVal name As String, ByVal a As List(Of List(Of Token)), ByVal args As IDictionary(Of String, Object)) As String
            Dim r = Function(i As Integer) "(" & Rewrite(a(i), args) & ")"
            Select Case name
                Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP" : Return NowExpr
                ' The table-name argument of IDENT_CURRENT is ignored here, and the result is this
                ' connection's last inserted rowid. SQL Server's IDENT_CURRENT returns the last
                ' identity generated for the named table, in any session.
                Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return "last_insert_rowid()"
                Case "NEWID" : Return "lower(hex(randomblob(4))||'-'||hex(randomblob(2))||'-'||hex(randomblob(2))||'-'||hex(randomblob(2))||'-'||hex(randomblob(6)))"
                Case "ISNULL" : Return "ifnull(" & r(0) & "," & r(1) & ")"
                ' SQLite's length() counts characters of text, including trailing spaces. SQL
                ' Server's LEN leaves trailing spaces out, so LEN('ab  ') is 2 there and 4 here.
                ' Its DATALENGTH counts bytes, so DATALENGTH(N'ab') is 4 there and 2 here.
                Case "LEN", "DATALENGTH" : Return "length(" & r(0) & ")"
                Case "SUBSTRING" : Return "substr(" & r(0) & "," & r(1) & "," & r(2) & ")"
                Case "LEFT" : Return "substr(" & r(0) & ",1," & r(1) & ")"
                Case "RIGHT" : Return "substr(" & r(0) & ",-(" & r(1) & "))"
                ' Only the first two arguments are used, so a third CHARINDEX argument (the start
                ' position) is dropped and the search always begins at the first character.
                Case "CHARINDEX" : Return "instr(" & r(1) & "," & r(0) & ")"
                Case "YEAR" : Return "CAST(strftime('%Y'," & r(0) & ") AS INTEGER)"
                Case "MONTH" : Return "CAST(strftime('%m'," & r(0) & ") AS INTEGER)"
                Case "DAY" : Return "CAST(strftime('%d'," & r(0) & ") AS INTEGER)"
                Case "DATEPART"
                    Return "CAST(strftime('" & PartFormat(a(0)(0).Text) & "'," & r(1) & ") AS INTEGER)"
                Case "DATEADD"
                    Dim unit As String = PartUnit(a(0)(0).Text)
                    Dim n As String = r(1)
                    If unit = "weeks" Then unit = "days" : n = "(" & n & "*7)"
                    Return "strftime('%Y-%m-%d %H:%M:%f'," & r(2) & ",(" & n & ")||' " & unit & "')"
                Case "DATEDIFF"
                    Dim d1 As String = r(1), d2 As String = r(2)
                    Select Case PartUnit(a(0)(0).Text)
                        Case "years" : Return "(CAST(strftime('%Y'," & d2 & ") AS INTEGER)-CAST(strftime('%Y'," & d1 & ") AS INTEGER))"
                        Case "months" : Return "((CAST(strftime('%Y'," & d2 & ") AS INTEGER)-CAST(strftime('%Y'," & d1 & ") AS INTEGER))*12+CAST(strftime('%m'," & d2 & ") AS INTEGER)-CAST(strftime('%m'," & d1 & ") AS INTEGER))"
                        ' Hours, minutes and seconds round the elapsed time, while SQL Server
                        ' counts the unit boundaries crossed. DATEDIFF(hour, '10:59', '11:01') is
                        ' 1 in SQL Server, but here round(2/60) gives 0. Years and months subtract
                        ' calendar fields, as SQL Server does.
                        Case "hours" : Return "CAST(round((julianday(" & d2 & ")-julianday(" & d1 & "))*24) AS INTEGER)"
                        Case "minutes" : Return "CAST(round((julianday(" & d2 & ")-julianday(" & d1 & "))*1440) AS INTEGER)"
                        Case "seconds" : Return "CAST(round((julianday(" & d2 & ")-julianday(" & d1 & "))*86400) AS INTEGER)"
                        ' Weeks are the whole-day difference divided by 7 with integer division,
                        ' while SQL Server counts the week boundaries crossed. From a Saturday to
                        ' the following Sunday SQL Server gives 1, but here 1/7 gives 0.
                        Case "weeks" : Return "(CAST(julianday(date(" & d2 & "))-julianday(date(" & d1 & ")) AS INTEGER)/7)"
                        Case Else : Return "CAST(julianday(date(" & d2 & "))-julianday(date(" & d1 & ")) AS INTEGER)"
                    End Select
                Case "CONVERT"
                    Return CastTo(a(0), r(1), If(a.Count > 2, a(2)(0).Text, ""))
                Case "CAST"
                    Dim asAt As Integer = a(0).FindLastIndex(Function(x) x.Is_("AS"))
                    If asAt < 0 Then Return Nothing
                    Return CastTo(a(0).Skip(asAt + 1).ToList, "(" & Rewrite(a(0).Take(asAt).ToList, args) & ")", "")
            End Select
            Return Nothing
        End Function

        Private Function CastTo(ByVal type As List(Of Token), ByVal value As String, ByVal style As String) As String
            Dim tn As String = type(0).Text.ToLower
            Select Case tn
                ' A date is midnight in the stored datetime form, so it compares with datetime values as in SQL Server.
                Case "date" : Return "strftime('%Y-%m-%d 00:00:00.000'," & value & ")"
                Case "datetime", "smalldatetime", "datetime2" : Return "strftime('%Y-%m-%d %H:%M:%f'," & value & ")"
                Case "int", "bigint", "smallint", "tinyint" : Return "CAST(" & value & " AS INTEGER)"
                ' A bit cast keeps the number as it is here, so CAST(5 AS bit) stays 5. SQLite
                ' gives the type name bit numeric affinity, whereas SQL Server turns every nonzero
                ' value into 1.
                Case "bit", "decimal", "numeric" : Return "CAST(" & value & " AS " & String.Join("", type.Select(Function(x) x.Text)) & ")"
                Case "money" : Return "CAST(" & value & " AS decimal(19,4))"
                Case "float", "real" : Return "CAST(" & value & " AS REAL)"
                Case "varchar", "nvarchar", "char", "nchar", "text", "ntext"
                    ' Only styles 102, 103, 104, 108, 112, 120, 121 and 126 format a date. Any
                    ' other style, 101 for example, falls through to a plain text cast that keeps
                    ' the stored form, where SQL Server would format the date in that style.
                    Select Case style
                        Case "104" : Return "strftime('%d.%m.%Y'," & value & ")"
                        Case "103" : Return "strftime('%d/%m/%Y'," & value & ")"
                        Case "108" : Return "strftime('%H:%M:%S'," & value & ")"
                        Case "112" : Return "strftime('%Y%m%d'," & value & ")"
                        Case "102" : Return "strftime('%Y.%m.%d'," & value & ")"
                        Case "120", "121", "126" : Return "strftime('%Y-%m-%d %H:%M:%S'," & value & ")"
                    End Select
                    Return "CAST(" & value & " AS TEXT)"
            End Select
            Return value
        End Function

        Private Function PartUnit(ByVal part As String) As String
            Select Case part.ToLower
                Case "year", "yy", "yyyy" : Return "years"
                ' Quarter maps to months, so DATEADD(quarter, 1, d) adds one month here but three
                ' in SQL Server. For the same reason DATEDIFF(quarter, ...) counts months, and
                ' DATEPART(quarter, d) gives the month number instead of 1 to 4.
                Case "month", "mm", "m", "quarter" : Return "months"
                Case "week", "wk", "ww" : Return "weeks"
                Case "hour", "hh" : Return "hours"
                Case "minute", "mi", "n" : Return "minutes"
                Case "second", "ss", "s" : Return "seconds"
                ' Every other part, including millisecond, falls to days, so DATEADD(ms, 500, d)
                ' adds 500 days here. SQL Server adds half a second. For dayofyear and weekday,
                ' adding days matches SQL Server.
                Case Else : Return "days"
            End Select
        End Function

        Private Function PartFormat(ByVal part As String) As String
            Select Case PartUnit(part)
                Case "years" : Return "%Y"
                Case "months" : Return "%m"
                ' SQLite's %W numbers weeks from 00, with Monday starting each week after the
                ' year's first Monday. SQL Server's DATEPART(week) starts at 1 on January 1, with
                ' Sunday starting each week under the us_english default, so the two can differ by
                ' one or more.
                Case "weeks" : Return "%W"
                Case "hours" : Return "%H"
                Case "minutes" : Return "%M"
                Case "seconds" : Return "%S"
            End Select
            ' %w gives 0 to 6 with Sunday as 0. SQL Server's DATEPART(weekday) gives 1 to 7 with
            ' Sunday as 1 under the us_english default, so every weekday comes out one lower here.
            Return If(part.ToLower.StartsWith("dw") OrElse part.ToLower = "weekday", "%w", If(part.ToLower.StartsWith("dy"), "%j", "%d"))
        End Function
    End Module
End Namespace
