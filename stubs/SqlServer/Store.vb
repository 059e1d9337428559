' Part of the SQL Server stand-in: one SQLite file per database name; runs T-SQL batches
' (through TSql) and hands back SQL Server style results with a fixed type per column.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>What one statement gave: a result set (Names/Kinds/Rows) or a row count, or an error.</summary>
Public Class StatementResult
    Public Names As List(Of String)
    ''' <summary>Per column: "I" int, "L" bigint, "F" float, "D" datetime, "B" bit, "S" nvarchar.</summary>
    Public Kinds As String()
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    Public Command As Integer
    Public ErrorText As String
End Class

Public Class SqlStore
    Public Shared DataDir As String
    Public Shared SchemaFile As String
    Shared ReadOnly Opened As New Dictionary(Of String, SqlStore)(StringComparer.OrdinalIgnoreCase)

    ReadOnly Conn As SqliteConnection
    ''' <summary>Kind ("S", "N", "D") of every column name in the database.</summary>
    ReadOnly Columns As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(DateFunction))
        SqliteFunction.RegisterFunction(GetType(DatePartFunction))
        SqliteFunction.RegisterFunction(GetType(DateAddFunction))
        SqliteFunction.RegisterFunction(GetType(DateDiffFunction))
    End Sub

    ''' <summary>The database of that name; a new one is made from the schema script when there is one.</summary>
    Public Shared Function Open(name As String) As SqlStore
        SyncLock Opened
            If Opened.ContainsKey(name) Then Return Opened(name)
            Dim file = Path.Combine(DataDir, name & ".sqlite")
            Dim script As String = Nothing
            ' A database with no file is created here from a schema script, unlike SQL Server,
            ' which just fails the login for a database that does not exist; this stub fails that
            ' way only when no script is found.
            If Not IO.File.Exists(file) Then
                If SchemaFile IsNot Nothing Then
                    script = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(SchemaFile)), name & ".sql")
                    If Not IO.File.Exists(script) Then script = SchemaFile
                End If
                If script Is Nothing OrElse Not IO.File.Exists(script) Then Throw New InvalidOperationException("Cannot open database """ & name & """ requested by the login. The login failed.")
            End If
            Dim store As New SqlStore(file)
            If script IsNot Nothing Then
                Dim results = store.Execute(IO.File.ReadAllText(script), Nothing)
                For Each r In results
                    If r.ErrorText IsNot Nothing Then
                        store.Conn.Close()
                        IO.File.Delete(file)
                        Throw New InvalidOperationException("Schema " & script & ": " & r.ErrorText)
                    End If
                Next
                Console.WriteLine("created database " & name & " from " & script)
            End If
            Opened(name) = store
            Return store
        End SyncLock
    End Function

    Private Sub New(file As String)
        Conn = New SqliteConnection("Data Source=" & file & ";Version=3")
        Conn.Open()
        Refresh()
    End Sub

    ''' <summary>Reloads the column kinds and gives every table with datetime columns the triggers
    ''' that store whatever date string is written there as ISO text.</summary>
    Private Sub Refresh()
        Columns.Clear()
        Dim tables As New List(Of String)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%'", Conn)
            Using r = cmd.ExecuteReader()
                While r.Read() : tables.Add(r.GetString(0)) : End While
            End Using
        End Using
        For Each table In tables
            Dim dates As New List(Of String)
            Using cmd As New SqliteCommand("PRAGMA table_info([" & table & "])", Conn)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim kind = TSql.TypeKind(System.Convert.ToString(r("type")))
                        Dim name = System.Convert.ToString(r("name"))
                        If kind = "D" Then dates.Add("[" & name & "]")
                        If Not Columns.ContainsKey(name) OrElse kind = "S" Then Columns(name) = kind
                    End While
                End Using
            End Using
            Dim sql = "DROP TRIGGER IF EXISTS [tsql_ins_" & table & "]; DROP TRIGGER IF EXISTS [tsql_upd_" & table & "];"
            If dates.Count > 0 Then
                Dim body = " BEGIN UPDATE [" & table & "] SET " & String.Join(", ", dates.ConvertAll(Function(c) c & " = tsql_date(" & c & ")")) & " WHERE rowid = NEW.rowid; END;"
                sql &= "CREATE TRIGGER [tsql_ins_" & table & "] AFTER INSERT ON [" & table & "]" & body &
                       "CREATE TRIGGER [tsql_upd_" & table & "] AFTER UPDATE OF " & String.Join(", ", dates) & " ON [" & table & "]" & body
            End If
            Using cmd As New SqliteCommand(sql, Conn)
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>A client's transaction (SqlConnection.BeginTransaction): it holds this database's lock from begin to commit or rollback.</summary>
    Dim Held As SqliteTransaction

    Public Sub BeginHeld()
        ' The lock is on the whole database object, so every other session's Execute waits until
        ' EndHeld; SQL Server instead locks only the rows and pages a transaction touches, and
        ' other sessions keep running.
        Threading.Monitor.Enter(Me)
        Held = Conn.BeginTransaction()
    End Sub

    Public Sub EndHeld(commit As Boolean)
        If commit Then Held.Commit() Else Held.Rollback()
        Held = Nothing
        Threading.Monitor.Exit(Me)
    End Sub

    ''' <summary>Runs a T-SQL batch; parameters are keyed by their @name. Stops at the first error.</summary>
    Public Function Execute(sql As String, parameters As IDictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        Dim vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        If parameters IsNot Nothing Then
            For Each p In parameters : vars(p.Key) = p.Value : Next
        End If
        SyncLock Me
            ' one SQLite transaction per batch, committed whatever happens: each statement still counts on its own
            ' (inside a client's transaction, which holds this lock, the batch is part of that one)
            Dim batch = If(Held Is Nothing, Conn.BeginTransaction(), Nothing)
            Try
                RunBatch(sql, vars, New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase), results)
            Catch ex As Exception
                results.Add(New StatementResult With {.ErrorText = ex.Message.Replace("SQLite error", "").Trim()})
            Finally
                If batch IsNot Nothing Then batch.Commit()
            End Try
        End SyncLock
        Return results
    End Function

    Private Sub RunBatch(sql As String, vars As Dictionary(Of String, Object), types As Dictionary(Of String, String), results As List(Of StatementResult))
        For Each statement In TSql.Split(sql)
            Dim m As Match
            Select Case TSql.FirstWord(statement)
                Case "DECLARE"
                    m = Regex.Match(statement, "^\s*DECLARE\s+(@\w+)\s+(?:AS\s+)?(\w+)(?:\s*\([^)]*\))?\s*(?:=\s*(.*?))?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    If Not m.Success Then Throw New InvalidOperationException("Incorrect syntax near 'DECLARE'.")
                    ' A name already declared in the batch is just reset to NULL here; SQL Server
                    ' rejects a second declaration of one variable in a batch.
                    vars(m.Groups(1).Value) = DBNull.Value
                    types(m.Groups(1).Value) = m.Groups(2).Value
                    If m.Groups(3).Success Then SetVariable(m.Groups(1).Value, m.Groups(3).Value, vars, types)
                Case "SET"
                    m = Regex.Match(statement, "^\s*SET\s+(@\w+)\s*=\s*(.*?)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    ' A SET that is not an @variable assignment, such as SET NOCOUNT ON, is
                    ' skipped with no effect and no result, whereas SQL Server applies the option.
                    If m.Success Then SetVariable(m.Groups(1).Value, m.Groups(2).Value, vars, types)
                Case "EXEC", "EXECUTE"
                    m = Regex.Match(statement, "^\s*EXEC(?:UTE)?\s*\(?\s*(@\w+)\s*\)?\s*$", RegexOptions.IgnoreCase)
                    ' Only EXEC of a variable holding text runs; EXEC of a procedure name always
                    ' fails with this error, where SQL Server would run the stored procedure.
                    If Not m.Success OrElse Not vars.ContainsKey(m.Groups(1).Value) Then Throw New InvalidOperationException("Could not find stored procedure '" & statement.Trim() & "'.")
                    ' The text runs with the outer batch's variables and types, so it can read and
                    ' change them; in SQL Server, dynamic SQL runs in its own scope and cannot see
                    ' the caller's variables.
                    RunBatch(System.Convert.ToString(vars(m.Groups(1).Value)), vars, types, results)
                Case "CREATE", "ALTER", "DROP"
                    m = Regex.Match(TSql.Ddl(statement), "^\s*ALTER\s+TABLE\s+(\S+)\s+ADD\s+(\S+)\s+INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                    If m.Success Then
                        ' SQLite cannot add a key column: the new IDENTITY column follows the rowid
                        Dim t = m.Groups(1).Value, c = m.Groups(2).Value
                        results.Add(Run("ALTER TABLE " & t & " ADD " & c & " INTEGER", vars))
                        Run("UPDATE " & t & " SET " & c & " = rowid", vars)
                        Run("CREATE TRIGGER [tsql_id_" & t.Trim("["c, "]"c) & "] AFTER INSERT ON " & t & " BEGIN UPDATE " & t & " SET " & c & " = NEW.rowid WHERE rowid = NEW.rowid; END", vars)
                    Else
                        results.Add(Run(TSql.Ddl(statement), vars))
                        ' IDENTITY(seed, 1): the first row gets the seed
                        m = Regex.Match(statement, "^\s*CREATE\s+TABLE\s+\[?(\w+)\]?.*?\bIDENTITY\s*\(\s*(\d+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                        If m.Success AndAlso CLng(m.Groups(2).Value) > 1 Then Run("INSERT INTO sqlite_sequence (name, seq) VALUES ('" & m.Groups(1).Value & "', " & (CLng(m.Groups(2).Value) - 1) & ")", vars)
                    End If
                    Refresh()
                Case "BACKUP"
                    ' BACKUP DATABASE x TO DISK = 'file': a copy of this database's file; a relative
                    ' file name lands in the data folder, as SQL Server's go to its backup folder.
                    m = Regex.Match(statement, "^\s*BACKUP\s+DATABASE\s+\S+\s+TO\s+DISK\s*=\s*(\S+)", RegexOptions.IgnoreCase)
                    If Not m.Success Then Throw New InvalidOperationException("Incorrect syntax near 'BACKUP'.")
                    Dim target As Object = m.Groups(1).Value.Trim("'"c)
                    If m.Groups(1).Value.StartsWith("@") Then target = vars(m.Groups(1).Value)
                    ' (from a second connection: VACUUM cannot run inside the batch's transaction)
                    Using copy As New SqliteConnection(Conn.ConnectionString), cmd As New SqliteCommand("VACUUM INTO @file", copy)
                        copy.Open()
                        cmd.Parameters.AddWithValue("@file", Path.Combine(DataDir, System.Convert.ToString(target)))
                        cmd.ExecuteNonQuery()
                    End Using
                    results.Add(New StatementResult With {.Count = -1})
                Case Else
                    results.Add(Run(TSql.Rewrite(statement, vars, Columns), vars))
            End Select
        Next
    End Sub

    Private Sub SetVariable(name As String, expression As String, vars As Dictionary(Of String, Object), types As Dictionary(Of String, String))
        Dim r = Run(TSql.Rewrite("SELECT " & expression, vars, Columns), vars)
        Dim value As Object = If(r.Rows.Count > 0, r.Rows(0)(0), DBNull.Value)
        Dim type As String = Nothing
        If types.TryGetValue(name, type) AndAlso TSql.TypeKind(type) = "D" Then value = DateFunction.ToDate(value)
        If TypeOf value Is DateTime Then value = TSql.Iso(CDate(value))
        vars(name) = value
    End Sub

    ''' <summary>One SQLite statement; rows are read whole, then every column gets one type.</summary>
    Private Function Run(sql As String, vars As Dictionary(Of String, Object)) As StatementResult
        Dim result As New StatementResult
        Using cmd As New SqliteCommand(sql, Conn)
            ' bound under the spelling the statement uses: T-SQL names are case-insensitive, SQLite's are not
            Dim bound As New HashSet(Of String)
            For Each name As Match In Regex.Matches(sql, "@\w+")
                Dim value As Object = Nothing
                ' A name with no value in vars is left unbound, so SQLite reads it as NULL; SQL
                ' Server raises "Must declare the scalar variable" instead.
                If bound.Add(name.Value) AndAlso vars.TryGetValue(name.Value, value) Then cmd.Parameters.AddWithValue(name.Value, If(value, DBNull.Value))
            Next
            Dim declared As New List(Of String)
            Using r = cmd.ExecuteReader()
                If r.FieldCount > 0 Then
                    result.Names = New List(Of String)
                    For i As Integer = 0 To r.FieldCount - 1
                        result.Names.Add(r.GetName(i))
                        declared.Add(r.GetDataTypeName(i))
                    Next
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        For i As Integer = 0 To r.FieldCount - 1
                            Try
                                row(i) = r.GetValue(i)
                            Catch ex As Exception
                                row(i) = r.GetString(i)
                            End Try
                        Next
                        result.Rows.Add(row)
                    End While
                End If
                r.Close()
                If result.Names Is Nothing Then result.Count = r.RecordsAffected
            End Using
            If result.Names IsNot Nothing Then
                result.Command = &HC1
                result.Count = result.Rows.Count
                result.Kinds = New String(result.Names.Count - 1) {}
                For i As Integer = 0 To result.Names.Count - 1
                    Dim col = i
                    If String.IsNullOrEmpty(declared(i)) AndAlso result.Rows.TrueForAll(Function(row) TypeOf row(col) Is DBNull OrElse (TypeOf row(col) Is String AndAlso CStr(row(col)) = "")) AndAlso
                        IsAggregate(sql, result.Names(i)) Then declared(i) = "FLOAT"
                    ' An expression column's type follows the values returned, so one query can
                    ' report int for some rows and nvarchar for others; SQL Server types the
                    ' column from the expression alone.
                    result.Kinds(i) = SetColumnType(result.Rows, i, declared(i))
                Next
            Else
                Select Case TSql.FirstWord(sql)
                    Case "INSERT" : result.Command = &HC3
                    Case "DELETE" : result.Command = &HC4
                    Case "UPDATE" : result.Command = &HC5
                    Case Else : result.Count = -1
                End Select
            End If
        End Using
        Return result
    End Function

    ''' <summary>Whether the statement makes a column of that name from SUM, COUNT or AVG (in the
    ''' column itself or in a subquery it reads): SQL Server gives such a column a number type even
    ''' where a left join leaves it empty (isnull(Y.totalQty, '') is 0 there).</summary>
    Private Shared Function IsAggregate(sql As String, name As String) As Boolean
        For Each m As Match In Regex.Matches(sql, "\bas\s+\[?" & Regex.Escape(name) & "\]?(?=\s*(,|\)|\bfrom\b|$))", RegexOptions.IgnoreCase)
            ' the column's expression: back from "as" to the comma or SELECT that starts it
            Dim depth = 0, start = m.Index
            While start > 0
                Dim c = sql(start - 1)
                If c = ")"c Then depth += 1
                If c = "("c Then
                    If depth = 0 Then Exit While
                    depth -= 1
                End If
                If depth = 0 AndAlso c = ","c Then Exit While
                If depth = 0 AndAlso start >= 6 AndAlso String.Compare(sql.Substring(start - 6, 6), "select", True) = 0 Then Exit While
                start -= 1
            End While
            If Regex.IsMatch(sql.Substring(start, m.Index - start), "\b(sum|count|avg)\s*\(", RegexOptions.IgnoreCase) Then Return True
        Next
        Return False
    End Function

    ''' <summary>Picks the column's type (from its declared type, else from its values) and converts
    ''' every value of the column to it; a value that does not fit turns the column into text.</summary>
    Private Shared Function SetColumnType(rows As List(Of Object()), col As Integer, declared As String) As String
        Dim kind As String = ""
        Dim d = If(declared, "").ToUpperInvariant()
        If d.Contains("BIGINT") Then
            kind = "L"
        ElseIf d.Contains("BIT") Then
            kind = "B"
        ElseIf d.Contains("INT") Then
            kind = "I"
        ElseIf d.Contains("FLOA") OrElse d.Contains("REAL") OrElse d.Contains("DOUB") OrElse d.Contains("DEC") OrElse d.Contains("NUM") OrElse d.Contains("MONEY") Then
            kind = "F"
        ElseIf d.Contains("DATE") OrElse d.Contains("TIME") Then
            kind = "D"
        ElseIf d.Length > 0 Then
            kind = "S"
        Else
            ' no declared type (an expression): numbers, ISO dates, or text ('' counts as the
            ' column's type, as isnull(number, '') gives 0 in SQL Server)
            Dim ints = 0, reals = 0, numText = 0, realText = 0, dates = 0, other = 0
            For Each row In rows
                Dim v = row(col)
                If v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then Continue For
                If TypeOf v Is Long OrElse TypeOf v Is Integer Then
                    ints += 1
                ElseIf TypeOf v Is Double Then
                    reals += 1
                ElseIf TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$") Then
                    dates += 1
                ElseIf TypeOf v Is String AndAlso Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, Nothing) Then
                    numText += 1
                    If CStr(v).Contains(".") Then realText += 1
                Else
                    other += 1
                End If
            Next
            If other = 0 AndAlso dates = 0 AndAlso reals + realText = 0 AndAlso ints > 0 Then
                kind = "I"
            ElseIf other = 0 AndAlso dates = 0 AndAlso (ints + reals) > 0 Then
                kind = "F"
            ElseIf other = 0 AndAlso numText = 0 AndAlso ints + reals = 0 AndAlso dates > 0 Then
                kind = "D"
            Else
                kind = "S"
            End If
        End If
        If kind = "I" Then
            For Each row In rows
                Dim v = row(col)
                If TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then kind = "L"
            Next
        End If
        For Each row In rows
            If Not Fits(row(col), kind) Then
                kind = "S"
                Exit For
            End If
        Next
        For Each row In rows
            row(col) = ToKind(row(col), kind)
        Next
        Return kind
    End Function

    Private Shared Function Fits(v As Object, kind As String) As Boolean
        Try
            ToKind(v, kind)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Function ToKind(v As Object, kind As String) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim inv = CultureInfo.InvariantCulture
        If TypeOf v Is String AndAlso CStr(v) = "" AndAlso kind <> "S" AndAlso kind <> "D" Then v = 0
        Select Case kind
            Case "I" : Return System.Convert.ToInt32(v, inv)
            Case "L" : Return System.Convert.ToInt64(v, inv)
            Case "F" : Return System.Convert.ToDouble(v, inv)
            Case "B" : Return System.Convert.ToInt64(v, inv) <> 0
            Case "D"
                Dim d = DateFunction.ToDate(v)
                If TypeOf d Is DateTime Then Return d
                Throw New FormatException()
            Case Else
                If TypeOf v Is DateTime Then Return TSql.Iso(CDate(v))
                If TypeOf v Is Byte() Then Return System.Text.Encoding.UTF8.GetString(CType(v, Byte()))
                Return System.Convert.ToString(v, inv)
        End Select
    End Function

End Class

''' <summary>tsql_date(x): CAST(x AS datetime); also used by the triggers that keep datetime columns ISO.</summary>
<SqliteFunction(Name:="tsql_date", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class DateFunction
    Inherits SqliteFunction

    ''' <summary>A DateTime for a date value or date string ('' is 1900-01-01, as in SQL Server); other values as they are.</summary>
    Public Shared Function ToDate(v As Object) As Object
        If TypeOf v Is DateTime Then Return v
        If TypeOf v Is String Then
            Dim d As DateTime
            If CStr(v).Trim() = "" Then Return New DateTime(1900, 1, 1)
            If TSql.ParseDate(CStr(v), d) Then Return d
        End If
        Return v
    End Function

    Public Overrides Function Invoke(args As Object()) As Object
        Dim v = ToDate(args(0))
        Return If(TypeOf v Is DateTime, TSql.Iso(CDate(v)), v)
    End Function
End Class

''' <summary>tsql_datepart(part, x): DATEPART, YEAR(), MONTH(), DAY().</summary>
<SqliteFunction(Name:="tsql_datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class DatePartFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim v = DateFunction.ToDate(args(1))
        If Not TypeOf v Is DateTime Then Return DBNull.Value
        Dim d = CDate(v)
        Select Case System.Convert.ToString(args(0)).ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return d.Year
            Case "month", "mm", "m" : Return d.Month
            Case "day", "dd", "d" : Return d.Day
            Case "hour", "hh" : Return d.Hour
            Case "minute", "mi", "n" : Return d.Minute
            Case "second", "ss", "s" : Return d.Second
            Case "millisecond", "ms" : Return d.Millisecond
            ' Sunday is always 1 here, which matches SQL Server only with DATEFIRST 7, the
            ' us_english default; SQL Server numbers weekdays by SET DATEFIRST.
            Case "weekday", "dw" : Return CInt(d.DayOfWeek) + 1
            Case "dayofyear", "dy", "y" : Return d.DayOfYear
            Case "quarter", "qq", "q" : Return (d.Month + 2) \ 3
            ' Week and iso_week, which SQL Server's DATEPART supports, give NULL here, as does any
            ' unknown part; SQL Server rejects an unrecognised datepart with an error.
            Case Else : Return DBNull.Value
        End Select
    End Function
End Class

''' <summary>tsql_dateadd(part, n, x): DATEADD.</summary>
<SqliteFunction(Name:="tsql_dateadd", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class DateAddFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim v = DateFunction.ToDate(args(2))
        If Not TypeOf v Is DateTime OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
        Dim d = CDate(v)
        Dim n = System.Convert.ToInt32(args(1), CultureInfo.InvariantCulture)
        Select Case System.Convert.ToString(args(0)).ToLowerInvariant()
            Case "year", "yy", "yyyy" : d = d.AddYears(n)
            Case "quarter", "qq", "q" : d = d.AddMonths(3 * n)
            Case "month", "mm", "m" : d = d.AddMonths(n)
            Case "day", "dd", "d", "dayofyear", "dy", "y", "weekday", "dw" : d = d.AddDays(n)
            Case "week", "wk", "ww" : d = d.AddDays(7 * n)
            Case "hour", "hh" : d = d.AddHours(n)
            Case "minute", "mi", "n" : d = d.AddMinutes(n)
            Case "second", "ss", "s" : d = d.AddSeconds(n)
            Case "millisecond", "ms" : d = d.AddMilliseconds(n)
            Case Else : Return DBNull.Value
        End Select
        Return TSql.Iso(d)
    End Function
End Class

''' <summary>tsql_datediff(part, a, b): DATEDIFF, counting the boundaries crossed as SQL Server does.</summary>
<SqliteFunction(Name:="tsql_datediff", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class DateDiffFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim va = DateFunction.ToDate(args(1)), vb = DateFunction.ToDate(args(2))
        If Not TypeOf va Is DateTime OrElse Not TypeOf vb Is DateTime Then Return DBNull.Value
        Dim a = CDate(va), b = CDate(vb)
        Select Case System.Convert.ToString(args(0)).ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return CLng(b.Year - a.Year)
            Case "quarter", "qq", "q" : Return CLng((b.Year * 12 + b.Month - 1) \ 3 - (a.Year * 12 + a.Month - 1) \ 3)
            Case "month", "mm", "m" : Return CLng((b.Year - a.Year) * 12 + b.Month - a.Month)
            Case "day", "dd", "d", "dayofyear", "dy", "y" : Return CLng((b.Date - a.Date).TotalDays)
            Case "week", "wk", "ww" : Return CLng((b.Date.AddDays(-CInt(b.DayOfWeek)) - a.Date.AddDays(-CInt(a.DayOfWeek))).TotalDays / 7)
            Case "hour", "hh" : Return Units(a, b, TimeSpan.TicksPerHour)
            Case "minute", "mi", "n" : Return Units(a, b, TimeSpan.TicksPerMinute)
            Case "second", "ss", "s" : Return Units(a, b, TimeSpan.TicksPerSecond)
            Case "millisecond", "ms" : Return Units(a, b, TimeSpan.TicksPerMillisecond)
            Case Else : Return DBNull.Value
        End Select
    End Function

    ''' <summary>
    ''' Differences come back as Long and never overflow here; SQL Server's DATEDIFF returns int and
    ''' raises an overflow error, for example for milliseconds across more than about 24.8 days.
    ''' </summary>
    Private Shared Function Units(a As DateTime, b As DateTime, size As Long) As Long
        Return b.Ticks \ size - a.Ticks \ size
    End Function
End Class
