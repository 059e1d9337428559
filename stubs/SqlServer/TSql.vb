' Part of the SQL Server stand-in: splits a T-SQL batch into statements and rewrites each one
' into SQLite's dialect (isnull, {fn now()}, TOP, N'..', '+' on strings, date functions,
' CAST .. AS datetime, COLLATE, SCOPE_IDENTITY, NEWID, dbo. prefixes, T-SQL date strings).
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Translates SQL Server statements into SQLite. Split cuts a batch into statements. Ddl adapts
''' table definitions. Rewrite retokenizes one statement several times: it renames functions, wraps
''' date functions in tsql_ calls, turns TOP into LIMIT, makes '+' into || where one operand is
''' known text, and turns date strings into ISO text. The output follows SQLite's rules, so results
''' can differ from SQL Server's in the places marked in this module.
''' </summary>
Public Module TSql

    ReadOnly DatePattern As New Regex("^\s*(?:(\d{4})[-/](\d{1,2})[-/](\d{1,2})|(\d{1,2})/(\d{1,2})/(\d{4}))(?:[ T]+(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:\.(\d{1,7}))?)?\s*([AaPp][Mm])?)?\s*$")
    ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "IN", "ON", "AS", "WHEN", "THEN", "ELSE", "CASE", "END",
        "VALUES", "BY", "JOIN", "LIKE", "BETWEEN", "IS", "EXISTS", "UNION", "ALL", "SET", "INTO", "DISTINCT", "HAVING"}

    ' ---- dates ----

    ''' <summary>Reads the date strings the program builds (m/d/yyyy [h:m[:s[.fff]]] [AM|PM], yyyy-m-d ..).</summary>
    Public Function ParseDate(text As String, ByRef value As DateTime) As Boolean
        Dim m = DatePattern.Match(text)
        If Not m.Success Then Return False
        Dim y, mo, d As Integer
        If m.Groups(1).Success Then
            y = CInt(m.Groups(1).Value) : mo = CInt(m.Groups(2).Value) : d = CInt(m.Groups(3).Value)
        Else
            mo = CInt(m.Groups(4).Value) : d = CInt(m.Groups(5).Value) : y = CInt(m.Groups(6).Value)
            ' A slash date whose first number is over 12 and whose second is at most 12 is read
            ' day-first, so 25/3/2021 gives 25 March. SQL Server instead takes the order from its
            ' DATEFORMAT setting and rejects such a string when that setting is month-first.
            If mo > 12 AndAlso d <= 12 Then
                Dim t = mo : mo = d : d = t
            End If
        End If
        Dim h, mi, s, ms As Integer
        If m.Groups(7).Success Then
            h = CInt(m.Groups(7).Value) : mi = CInt(m.Groups(8).Value)
            If m.Groups(9).Success Then s = CInt(m.Groups(9).Value)
            If m.Groups(10).Success Then ms = CInt(m.Groups(10).Value.PadRight(3, "0"c).Substring(0, 3))
            If m.Groups(11).Success Then
                Dim pm = m.Groups(11).Value.ToUpperInvariant() = "PM"
                If h = 12 Then h = 0
                If pm Then h += 12
            End If
        End If
        If mo < 1 OrElse mo > 12 OrElse d < 1 OrElse d > DateTime.DaysInMonth(y, mo) OrElse h > 23 OrElse mi > 59 OrElse s > 59 Then Return False
        value = New DateTime(y, mo, d, h, mi, s, ms)
        Return True
    End Function

    Public Function Iso(value As DateTime) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    ' ---- tokens ----

    Public Function Tokenize(sql As String) As List(Of String)
        Dim toks As New List(Of String)
        Dim i As Integer = 0
        While i < sql.Length
            Dim c = sql(i)
            Dim j As Integer = i + 1
            If Char.IsWhiteSpace(c) Then
                While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
            ElseIf c = "'"c OrElse c = """"c Then
                While j < sql.Length
                    If sql(j) = c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = c Then j += 1 Else Exit While
                    End If
                    j += 1
                End While
                j = Math.Min(j + 1, sql.Length)
            ElseIf c = "["c Then
                j = sql.IndexOf("]"c, i) + 1
                If j = 0 Then j = sql.Length
            ElseIf c = "-"c AndAlso j < sql.Length AndAlso sql(j) = "-"c Then
                j = sql.IndexOf(ChrW(10), i)
                If j < 0 Then j = sql.Length
            ElseIf c = "/"c AndAlso j < sql.Length AndAlso sql(j) = "*"c Then
                j = sql.IndexOf("*/", i + 2)
                j = If(j < 0, sql.Length, j + 2)
            ElseIf Char.IsDigit(c) Then
                While j < sql.Length AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c) : j += 1 : End While
            End If
            toks.Add(sql.Substring(i, j - i))
            i = j
        End While
        Return toks
    End Function

    Private Function IsSpace(t As String) As Boolean
        Return t.Length = 0 OrElse Char.IsWhiteSpace(t(0)) OrElse t.StartsWith("--") OrElse t.StartsWith("/*")
    End Function

    Private Function IsWord(t As String) As Boolean
        Return t.Length > 0 AndAlso (Char.IsLetter(t(0)) OrElse t(0) = "_"c OrElse t(0) = "@"c OrElse t(0) = "#"c)
    End Function

    Private Function IsString(t As String) As Boolean
        Return t.StartsWith("'")
    End Function

    Private Function Unquote(t As String) As String
        Return t.Substring(1, Math.Max(0, t.Length - 2)).Replace("''", "'")
    End Function

    Private Function NextTok(toks As List(Of String), i As Integer) As Integer
        i += 1
        While i < toks.Count AndAlso IsSpace(toks(i)) : i += 1 : End While
        Return i
    End Function

    Private Function PrevTok(toks As List(Of String), i As Integer) As Integer
        i -= 1
        While i >= 0 AndAlso IsSpace(toks(i)) : i -= 1 : End While
        Return i
    End Function

    Private Function Tok(toks As List(Of String), i As Integer) As String
        Return If(i >= 0 AndAlso i < toks.Count, toks(i), "")
    End Function

    Private Function Is_(toks As List(Of String), i As Integer, word As String) As Boolean
        Return String.Equals(Tok(toks, i), word, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>Index of the ")" that closes the "(" at open (or of the "(" that opens the ")" at open, going back).</summary>
    Private Function MatchParen(toks As List(Of String), open As Integer, Optional backward As Boolean = False) As Integer
        Dim depth As Integer = 0
        Dim i As Integer = open
        While i >= 0 AndAlso i < toks.Count
            If toks(i) = "(" Then depth += If(backward, -1, 1)
            If toks(i) = ")" Then depth += If(backward, 1, -1)
            If depth = 0 Then Return i
            i += If(backward, -1, 1)
        End While
        Return If(backward, 0, toks.Count - 1)
    End Function

    ''' <summary>First index after start where word stands at paren depth 0 (-1 when none).</summary>
    Private Function FindTop(toks As List(Of String), start As Integer, stopAt As Integer, ParamArray words As String()) As Integer
        Dim depth As Integer = 0
        For i As Integer = start To Math.Min(stopAt, toks.Count - 1)
            If toks(i) = "(" Then depth += 1
            If toks(i) = ")" Then depth -= 1
            If depth = 0 Then
                For Each w In words
                    If String.Equals(toks(i), w, StringComparison.OrdinalIgnoreCase) Then Return i
                Next
            End If
        Next
        Return -1
    End Function

    Public Function FirstWord(sql As String) As String
        For Each t In Tokenize(sql)
            If Not IsSpace(t) Then Return t.ToUpperInvariant()
        Next
        Return ""
    End Function

    ' ---- batches ----

    ''' <summary>Splits a batch at ";", at GO, at statement keywords that start a line, and after
    ''' DECLARE/SET/EXEC statements (which T-SQL lets run on without any separator).</summary>
    Public Function Split(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Dim toks = Tokenize(sql)
        Dim cur As New StringBuilder
        Dim first As String = ""
        Dim sawValues As Boolean = False
        Dim depth As Integer = 0
        Dim newLine As Boolean = True
        Dim flush = Sub()
                        If cur.ToString().Trim().Length > 0 Then result.Add(cur.ToString().Trim())
                        cur.Clear() : first = "" : sawValues = False
                    End Sub
        For Each t In toks
            If t.StartsWith("--") OrElse t.StartsWith("/*") Then Continue For
            If IsSpace(t) Then
                If t.Contains(ChrW(10)) Then newLine = True
                cur.Append(t)
                Continue For
            End If
            If t = "(" Then depth += 1
            If t = ")" Then depth -= 1
            If depth = 0 AndAlso t = ";" Then
                flush() : newLine = False
                Continue For
            End If
            If depth = 0 AndAlso IsWord(t) Then
                Dim u = t.ToUpperInvariant()
                If u = "GO" AndAlso newLine Then
                    flush() : newLine = False
                    Continue For
                End If
                If first = "" Then
                    first = u
                Else
                    Dim cut As Boolean = False
                    If (first = "DECLARE" OrElse first = "SET" OrElse first = "EXEC" OrElse first = "EXECUTE") AndAlso
                        Array.IndexOf({"DECLARE", "SET", "SELECT", "EXEC", "EXECUTE", "INSERT", "UPDATE", "DELETE"}, u) >= 0 Then cut = True
                    If newLine AndAlso Array.IndexOf({"INSERT", "UPDATE", "DELETE", "DECLARE", "EXEC", "EXECUTE", "CREATE", "ALTER", "DROP"}, u) >= 0 Then cut = True
                    ' T-SQL also runs statements that follow each other on one line (productDAOImpl.deleteProduct)
                    If Array.IndexOf({"INSERT", "UPDATE", "DELETE"}, u) >= 0 AndAlso Array.IndexOf({"CREATE", "ALTER"}, first) < 0 Then cut = True
                    If newLine AndAlso u = "SELECT" AndAlso (first = "UPDATE" OrElse first = "DELETE" OrElse (first = "INSERT" AndAlso sawValues)) Then cut = True
                    If cut Then
                        flush()
                        first = u
                    End If
                    If u = "VALUES" Then sawValues = True
                End If
            End If
            newLine = False
            cur.Append(t)
        Next
        flush()
        Return result
    End Function

    ''' <summary>CREATE/ALTER TABLE in SQL Server syntax to SQLite.</summary>
    Public Function Ddl(sql As String) As String
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\s*\.", "", RegexOptions.IgnoreCase)
        ' Any IDENTITY seed and increment are dropped, so IDENTITY(100,5) numbers rows from 1
        ' upward as SQLite's AUTOINCREMENT does, not from 100 in steps of 5.
        sql = Regex.Replace(sql, "\[?\b(big|small|tiny)?int\]?\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?(\s+(NON)?CLUSTERED)?", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\b(NON)?CLUSTERED\b|\b(TEXTIMAGE_)?ON\s+\[PRIMARY\]", "", RegexOptions.IgnoreCase)
        ' Only whether the collation name contains _CI matters: such collations become NOCASE and
        ' all others BINARY. Accent and width sensitivity of the SQL Server collation are not
        ' kept.
        sql = Regex.Replace(sql, "\bCOLLATE\s+\w+", Function(m) If(m.Value.ToUpperInvariant().Contains("_CI"), "COLLATE NOCASE", "COLLATE BINARY"), RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "(?<![\w'])N'", "'")
        Return sql
    End Function

    ' ---- statements ----

    ''' <summary>One T-SQL statement to SQLite. vars are the batch's parameters/variables (name with @),
    ''' columns the kind ("S" text, "N" number, "D" date) of every column name in the database.</summary>
    Public Function Rewrite(sql As String, vars As IDictionary(Of String, Object), columns As IDictionary(Of String, String)) As String
        ' GETDATE() and {fn now()} become a text literal fixed at the moment the statement is
        ' rewritten, not a datetime value computed when the statement runs.
        sql = Regex.Replace(sql, "\{\s*fn\s+now\s*\(\s*\)\s*\}|\bgetdate\s*\(\s*\)", "'" & Iso(DateTime.Now) & "'", RegexOptions.IgnoreCase)
        Dim toks = Tokenize(sql)

        ' names and small functions
        For i As Integer = 0 To toks.Count - 1
            Dim u = toks(i).ToUpperInvariant()
            Dim n = NextTok(toks, i)
            Select Case u
                Case "N" : If i + 1 < toks.Count AndAlso IsString(toks(i + 1)) Then toks(i) = ""
                Case "ISNULL" : If Tok(toks, n) = "(" Then toks(i) = "ifnull"
                Case "LEN" : If Tok(toks, n) = "(" Then toks(i) = "length"
                ' NEWID becomes SQLite's random(), which yields a 64-bit integer rather than a
                ' uniqueidentifier.
                Case "NEWID" : toks(i) = "random"
                ' SCOPE_IDENTITY and @@IDENTITY both map to last_insert_rowid. SQL Server's
                ' distinction between identities from the current scope and those made by triggers
                ' is therefore lost.
                Case "SCOPE_IDENTITY" : toks(i) = "last_insert_rowid"
                Case "@@IDENTITY" : toks(i) = "last_insert_rowid()"
                Case "DBO", "[DBO]" : If Tok(toks, n) = "." Then toks(i) = "" : toks(n) = ""
                Case "COLLATE" : toks(n) = If(toks(n).ToUpperInvariant().Contains("_CI"), "NOCASE", "BINARY")
            End Select
        Next
        toks = Tokenize(String.Concat(toks))

        ' date functions and CAST(.. AS datetime)
        For i As Integer = 0 To toks.Count - 1
            Dim u = toks(i).ToUpperInvariant()
            Dim open = NextTok(toks, i)
            If Tok(toks, open) <> "(" OrElse Tok(toks, PrevTok(toks, i)) = "." Then Continue For
            Dim close = MatchParen(toks, open)
            Dim arg = NextTok(toks, open)
            Select Case u
                Case "YEAR", "MONTH", "DAY"
                    toks(i) = "CAST(tsql_datepart('" & u & "',"
                    toks(open) = ""
                    toks(close) = ") AS INTEGER)"
                Case "DATEPART"
                    toks(i) = "CAST(tsql_datepart"
                    toks(arg) = "'" & toks(arg) & "'"
                    toks(close) = ") AS INTEGER)"
                Case "DATEADD", "DATEDIFF"
                    toks(i) = "tsql_" & u.ToLowerInvariant()
                    toks(arg) = "'" & toks(arg) & "'"
                Case "CAST"
                    Dim asAt = FindTop(toks, open + 1, close - 1, "AS")
                    Dim type = Tok(toks, NextTok(toks, asAt)).ToUpperInvariant().Trim("["c, "]"c)
                    If asAt > 0 AndAlso type.Contains("DATE") Then
                        toks(i) = "tsql_date"
                        For k As Integer = asAt To close - 1 : toks(k) = "" : Next
                    ElseIf asAt > 0 AndAlso Is_(toks, NextTok(toks, NextTok(toks, NextTok(toks, asAt))), "MAX") Then
                        ' nvarchar(max) / varchar(max): SQLite takes only numbers there
                        For k As Integer = NextTok(toks, NextTok(toks, asAt)) To close - 1 : toks(k) = "" : Next
                    End If
            End Select
        Next
        toks = Tokenize(String.Concat(toks))

        toks = RewriteTop(toks)
        RewritePlus(toks, vars, columns)
        RewriteDates(toks, vars)
        Return String.Concat(toks)
    End Function

    ''' <summary>SELECT [DISTINCT] TOP n / TOP (n) -> LIMIT n at the end of that SELECT;
    ''' UPDATE/DELETE TOP (n) T .. WHERE w -> .. WHERE rowid IN (SELECT rowid FROM T WHERE w LIMIT n).</summary>
    Private Function RewriteTop(toks As List(Of String)) As List(Of String)
        Do
            Dim done As Boolean = True
            For i As Integer = 0 To toks.Count - 1
                Dim u = toks(i).ToUpperInvariant()
                If u <> "SELECT" AndAlso u <> "UPDATE" AndAlso u <> "DELETE" Then Continue For
                Dim j = NextTok(toks, i)
                If Is_(toks, j, "DISTINCT") Then j = NextTok(toks, j)
                If Not Is_(toks, j, "TOP") Then Continue For
                Dim k = NextTok(toks, j)
                Dim last = k
                If Tok(toks, k) = "(" Then
                    last = MatchParen(toks, k)
                    k = NextTok(toks, k)
                End If
                Dim limit = " LIMIT " & toks(k) & " "
                For x As Integer = j To last : toks(x) = "" : Next
                ' end of this SELECT: the ")" that closes the enclosing paren, a ";" or the end
                Dim depth As Integer = 0
                Dim e As Integer = last + 1
                While e < toks.Count
                    If toks(e) = "(" Then depth += 1
                    If toks(e) = ")" Then
                        If depth = 0 Then Exit While
                        depth -= 1
                    End If
                    If toks(e) = ";" AndAlso depth = 0 Then Exit While
                    e += 1
                End While
                If u = "SELECT" Then
                    If e < toks.Count Then toks(e) = limit & toks(e) Else toks.Add(limit)
                Else
                    Dim table = NextTok(toks, last)
                    If Is_(toks, table, "FROM") Then table = NextTok(toks, table)
                    Dim where = FindTop(toks, table + 1, e - 1, "WHERE")
                    Dim inner = " rowid IN (SELECT rowid FROM " & toks(table) & If(where >= 0, " WHERE ", "")
                    If where >= 0 Then toks(where) = "WHERE" & inner Else toks(e - 1) &= " WHERE" & inner
                    If e < toks.Count Then toks(e) = limit & ")" & toks(e) Else toks.Add(limit & ")")
                End If
                done = False
                Exit For
            Next
            toks = Tokenize(String.Concat(toks))
            If done Then Return toks
        Loop
    End Function

    ''' <summary>'+' between two strings is concatenation in T-SQL: make it ||.</summary>
    Private Sub RewritePlus(toks As List(Of String), vars As IDictionary(Of String, Object), columns As IDictionary(Of String, String))
        For i As Integer = 0 To toks.Count - 1
            If toks(i) <> "+" Then Continue For
            Dim p = PrevTok(toks, i)
            If p < 0 OrElse Not (IsWord(toks(p)) OrElse IsString(toks(p)) OrElse toks(p) = ")" OrElse toks(p).StartsWith("[") OrElse Char.IsDigit(toks(p)(0))) Then Continue For
            If Keywords.Contains(toks(p)) Then Continue For
            Dim left As String
            If toks(p) = ")" Then
                Dim o = MatchParen(toks, p, True)
                Dim f = PrevTok(toks, o)
                If f >= 0 AndAlso IsWord(toks(f)) AndAlso Not Keywords.Contains(toks(f)) Then
                    left = KindFrom(toks, f, vars, columns)
                Else
                    left = KindFrom(toks, o, vars, columns)
                End If
            Else
                left = AtomKind(toks(p), vars, columns)
            End If
            Dim right = KindFrom(toks, NextTok(toks, i), vars, columns)
            ' When neither side's kind is known, '+' stays as it is. SQLite then adds numerically,
            ' turning two text operands into numbers, whereas SQL Server concatenates two strings.
            If (left = "S" OrElse right = "S") AndAlso left <> "N" AndAlso right <> "N" AndAlso left <> "D" AndAlso right <> "D" Then toks(i) = "||"
        Next
    End Sub

    ''' <summary>Kind of the operand that starts at token j: "S", "N", "D" or "" (unknown).</summary>
    Private Function KindFrom(toks As List(Of String), j As Integer, vars As IDictionary(Of String, Object), columns As IDictionary(Of String, String)) As String
        Dim t = Tok(toks, j)
        If t = "(" Then
            Dim n = NextTok(toks, j)
            If Is_(toks, n, "SELECT") Then n = NextTok(toks, n)
            Return KindFrom(toks, n, vars, columns)
        End If
        If IsWord(t) AndAlso Not Keywords.Contains(t) Then
            Dim n = NextTok(toks, j)
            If Tok(toks, n) = "." Then Return KindFrom(toks, NextTok(toks, n), vars, columns)
            If Tok(toks, n) = "(" Then
                Select Case t.ToUpperInvariant()
                    Case "CAST"
                        Dim asAt = FindTop(toks, n + 1, MatchParen(toks, n) - 1, "AS")
                        Return TypeKind(Tok(toks, NextTok(toks, asAt)))
                    Case "IFNULL", "ISNULL", "COALESCE", "NULLIF"
                        Return KindFrom(toks, NextTok(toks, n), vars, columns)
                    Case "LTRIM", "RTRIM", "TRIM", "UPPER", "LOWER", "SUBSTR", "SUBSTRING", "REPLACE", "LEFT", "RIGHT", "STR", "CHAR", "NCHAR"
                        Return "S"
                    Case "TSQL_DATE", "TSQL_DATEADD"
                        Return "D"
                    Case Else
                        Return "N"
                End Select
            End If
        End If
        Return AtomKind(t, vars, columns)
    End Function

    Private Function AtomKind(t As String, vars As IDictionary(Of String, Object), columns As IDictionary(Of String, String)) As String
        If t.Length = 0 Then Return ""
        If IsString(t) Then Return "S"
        If Char.IsDigit(t(0)) Then Return "N"
        If t.StartsWith("@") Then
            Dim v As Object = Nothing
            If vars Is Nothing OrElse Not vars.TryGetValue(t, v) OrElse v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return If(TypeOf v Is String, "S", "N")
        End If
        Dim kind As String = Nothing
        If columns IsNot Nothing AndAlso columns.TryGetValue(t.Trim("["c, "]"c), kind) Then Return kind
        Return ""
    End Function

    Public Function TypeKind(type As String) As String
        type = type.ToUpperInvariant()
        If type.Contains("CHAR") OrElse type.Contains("TEXT") OrElse type.Contains("CLOB") Then Return "S"
        If type.Contains("DATE") OrElse type.Contains("TIME") Then Return "D"
        Return "N"
    End Function

    ''' <summary>Date strings compared with dates become ISO text, as stored. Values written by INSERT ..
    ''' VALUES and UPDATE .. SET stay as given: the tables' triggers turn them into dates where the column is one.</summary>
    Private Sub RewriteDates(toks As List(Of String), vars As IDictionary(Of String, Object))
        Dim first As Integer = NextTok(toks, -1)
        Dim keepFrom As Integer = Integer.MaxValue, keepTo As Integer = -1
        If Is_(toks, first, "INSERT") Then
            Dim v = FindTop(toks, first, toks.Count - 1, "VALUES")
            If v >= 0 Then keepFrom = v : keepTo = toks.Count
        ElseIf Is_(toks, first, "UPDATE") Then
            Dim s = FindTop(toks, first, toks.Count - 1, "SET")
            If s >= 0 Then
                keepFrom = s
                keepTo = FindTop(toks, s, toks.Count - 1, "WHERE")
                If keepTo < 0 Then keepTo = toks.Count
            End If
        End If
        Dim depth As Integer = 0
        For i As Integer = 0 To toks.Count - 1
            If toks(i) = "(" Then depth += 1
            If toks(i) = ")" Then depth -= 1
            If i > keepFrom AndAlso i < keepTo AndAlso (depth = 0 OrElse Is_(toks, first, "INSERT")) Then Continue For
            Dim text As String = Nothing
            If IsString(toks(i)) Then
                text = Unquote(toks(i))
            ElseIf toks(i).StartsWith("@") AndAlso vars IsNot Nothing Then
                Dim v As Object = Nothing
                If vars.TryGetValue(toks(i), v) AndAlso TypeOf v Is String Then text = CStr(v)
            End If
            Dim d As DateTime
            ' Any string literal or string @parameter that parses as a date is replaced with ISO
            ' text. This happens even where SQL Server would keep it as plain text, such as a LIKE
            ' pattern or a comparison with a text column.
            If text IsNot Nothing AndAlso ParseDate(text, d) Then toks(i) = "'" & Iso(d) & "'"
        Next
    End Sub

End Module
