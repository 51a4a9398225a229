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
                        If x.Text = "+" AndAlso (IsText(t, k - 1, -1, args) OrElse IsText(t, k + 1, 1, args)) Then
                            sb.Append("|| ")
                        Else
                            sb.Append(x.Text).Append(" ")
                        End If
                    Case "v"c
                        Select Case x.Text.ToUpper
                            Case "@@IDENTITY" : sb.Append("last_insert_rowid() ")
                            Case "@@VERSION" : sb.Append("'Microsoft SQL Server 2008 R2 (SQLite stand-in)' ")
                            Case "@@TRANCOUNT" : sb.Append(If(Database.InTransaction, "1 ", "0 "))
                            Case "@@ROWCOUNT" : sb.Append("changes() ")
                            Case "@@SPID" : sb.Append("51 ")
                            Case Else : sb.Append(If(TableVariables.Contains(x.Text), Quote(x.Text), x.Text)).Append(" ")
                        End Select
                    Case Else
                        ' dbo. and database. prefixes go.
                        If x.Is_("dbo") AndAlso nextText = "." Then
                            k += 2 : Continue While
                        End If
                        If nextText = "." AndAlso k + 2 < t.Count AndAlso (t(k + 2).Is_("dbo", "INFORMATION_SCHEMA") OrElse t(k + 2).Text = ".") Then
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

        Public Const NowExpr As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"

        Private Function RewriteFunction(ByVal name As String, ByVal a As List(Of List(Of Token)), ByVal args As IDictionary(Of String, Object)) As String
            Dim r = Function(i As Integer) "(" & Rewrite(a(i), args) & ")"
            Select Case name
                Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP" : Return NowExpr
                Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return "last_insert_rowid()"
                Case "NEWID" : Return "lower(hex(randomblob(4))||'-'||hex(randomblob(2))||'-'||hex(randomblob(2))||'-'||hex(randomblob(2))||'-'||hex(randomblob(6)))"
                Case "ISNULL" : Return "ifnull(" & r(0) & "," & r(1) & ")"
                Case "LEN", "DATALENGTH" : Return "length(" & r(0) & ")"
                Case "SUBSTRING" : Return "substr(" & r(0) & "," & r(1) & "," & r(2) & ")"
                Case "LEFT" : Return "substr(" & r(0) & ",1," & r(1) & ")"
                Case "RIGHT" : Return "substr(" & r(0) & ",-(" & r(1) & "))"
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
                        Case "hours" : Return "CAST(round((julianday(" & d2 & ")-julianday(" & d1 & "))*24) AS INTEGER)"
                        Case "minutes" : Return "CAST(round((julianday(" & d2 & ")-julianday(" & d1 & "))*1440) AS INTEGER)"
                        Case "seconds" : Return "CAST(round((julianday(" & d2 & ")-julianday(" & d1 & "))*86400) AS INTEGER)"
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
                Case "date" : Return "date(" & value & ")"
                Case "datetime", "smalldatetime", "datetime2" : Return "strftime('%Y-%m-%d %H:%M:%f'," & value & ")"
                Case "int", "bigint", "smallint", "tinyint" : Return "CAST(" & value & " AS INTEGER)"
                Case "bit", "decimal", "numeric" : Return "CAST(" & value & " AS " & String.Join("", type.Select(Function(x) x.Text)) & ")"
                Case "money" : Return "CAST(" & value & " AS decimal(19,4))"
                Case "float", "real" : Return "CAST(" & value & " AS REAL)"
                Case "varchar", "nvarchar", "char", "nchar", "text", "ntext"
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
                Case "month", "mm", "m", "quarter" : Return "months"
                Case "week", "wk", "ww" : Return "weeks"
                Case "hour", "hh" : Return "hours"
                Case "minute", "mi", "n" : Return "minutes"
                Case "second", "ss", "s" : Return "seconds"
                Case Else : Return "days"
            End Select
        End Function

        Private Function PartFormat(ByVal part As String) As String
            Select Case PartUnit(part)
                Case "years" : Return "%Y"
                Case "months" : Return "%m"
                Case "weeks" : Return "%W"
                Case "hours" : Return "%H"
                Case "minutes" : Return "%M"
                Case "seconds" : Return "%S"
            End Select
            Return If(part.ToLower.StartsWith("dw") OrElse part.ToLower = "weekday", "%w", If(part.ToLower.StartsWith("dy"), "%j", "%d"))
        End Function
    End Module
End Namespace
