' Stands in for SQL Server: translates the T-SQL forms this project sends into SQLite SQL and
' runs them on one shared SQLite connection. Dates and datetimes are kept in SQLite as sortable
' text 'yyyy-MM-dd HH:mm:ss' (with '.fff' only when there are milliseconds).

''' <summary>One column of a result set, with the TDS type it is sent as.</summary>
Public Class ResultColumn
    Public Name As String
    ''' <summary>int, bigint, bit, float, decimal, datetime, date, datetime2, nvarchar or varbinary.</summary>
    Public Kind As String
    Public Scale As Integer
    Public IsMax As Boolean
End Class

''' <summary>What one statement gave: rows (Columns set), a count, or an error.</summary>
Public Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public Affected As Integer = -1
    Public ErrorText As String
    Public ErrorNumber As Integer
End Class

Public Module Sql
    Private Conn As SqliteConnection
    Private ReadOnly Gate As New Object
    Private Const Lq As Char = ChrW(1), Rq As Char = ChrW(2)
    Private ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd",
        "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm", "yyyyMMdd", "yyyyMMdd HH:mm:ss"}

    Sub Open(path As String)
        Dim cs As String
        If String.IsNullOrEmpty(path) OrElse path.Trim(":"c).ToLowerInvariant() = "memory" Then
            cs = "Data Source=:memory:"
        Else
            If File.Exists(path) Then File.Delete(path)
            cs = New SqliteConnectionStringBuilder With {.DataSource = path}.ToString()
        End If
        ' No collation is registered on this connection, so unless a column declares one, SQLite
        ' compares text with BINARY, case-sensitively, while the login announces a
        ' case-insensitive Turkish collation; 'abc' = 'ABC' is false here and true in SQL Server.
        Conn = New SqliteConnection(cs)
        Conn.Open()
    End Sub

    ''' <summary>Runs a T-SQL script split at GO lines; the first failing statement throws.</summary>
    Sub RunScript(text As String, name As String)
        For Each batch In Regex.Split(text, "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            For Each r In Execute(batch, Nothing)
                If r.ErrorText IsNot Nothing Then Throw New Exception(name & ": " & r.ErrorText)
            Next
        Next
    End Sub

    ''' <summary>Canonical text of a date or datetime as stored in SQLite.</summary>
    Function DateText(d As DateTime) As String
        If d.Ticks Mod TimeSpan.TicksPerSecond = 0 Then Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        ' The fff specifier truncates, so ticks below a millisecond are dropped: a datetime2 value
        ' that SQL Server keeps to 100 ns comes back here cut to whole milliseconds.
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    Function ParseDate(s As String, ByRef d As DateTime) As Boolean
        s = s.Trim()
        Return DateTime.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse
               DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d)
    End Function

    ' ---------------------------------------------------------------- translation

    ''' <summary>Translates a T-SQL batch and splits it into SQLite statements.</summary>
    Function Translate(tsql As String) As List(Of String)
        Dim lits As New List(Of String)
        Dim code = Protect(tsql, lits)
        ' Table hints: WITH(NOLOCK) / WITH (NOLOCK).
        code = Regex.Replace(code, "\bWITH\s*\(\s*NOLOCK\s*\)", " ", RegexOptions.IgnoreCase)
        ' database..TABLE: the company database is the one SQLite database.
        code = Regex.Replace(code, "(?<![\w\].])(?:\[[^\]]+\]|[A-Za-z_]\w*)\.\.(?=[\[A-Za-z_])", "")
        code = AliasEquals(code, lits)
        code = DateAdd(code)
        Dim result As New List(Of String)
        For Each s In SplitStatements(code)
            result.Add(Regex.Replace(s, Lq & "(\d+)" & Rq, Function(m) lits(Integer.Parse(m.Groups(1).Value))))
        Next
        Return result
    End Function

    ''' <summary>Replaces string literals by numbered placeholders and drops comments, so the
    ''' rewrites below never touch literal text.</summary>
    Private Function Protect(s As String, lits As List(Of String)) As String
        Dim sb As New StringBuilder
        Dim i = 0
        While i < s.Length
            Dim c = s(i)
            If c = "'"c Then
                Dim j = i + 1
                While j < s.Length
                    If s(j) = "'"c Then
                        If j + 1 < s.Length AndAlso s(j + 1) = "'"c Then j += 2 : Continue While
                        Exit While
                    End If
                    j += 1
                End While
                lits.Add(s.Substring(i, Math.Min(j + 1, s.Length) - i))
                sb.Append(Lq).Append(lits.Count - 1).Append(Rq)
                i = j + 1
            ElseIf c = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
                While i < s.Length AndAlso s(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "*"c Then
                Dim j = s.IndexOf("*/", i + 2)
                i = If(j < 0, s.Length, j + 2)
                sb.Append(" "c)
            ElseIf c = "["c OrElse c = """"c Then
                Dim j = s.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If j < 0 Then j = s.Length - 1
                sb.Append(s, i, j - i + 1)
                i = j + 1
            Else
                sb.Append(c)
                i += 1
            End If
        End While
        Return sb.ToString()
    End Function

    ''' <summary>Index of the end of the expression starting at i: the first comma, ')' or ';'
    ''' at depth 0, or a clause keyword at depth 0.</summary>
    Private Function ExpressionEnd(code As String, i As Integer) As Integer
        Dim depth = 0
        While i < code.Length
            Dim c = code(i)
            If c = "("c Then
                depth += 1
            ElseIf c = ")"c Then
                If depth = 0 Then Return i
                depth -= 1
            ElseIf depth = 0 AndAlso (c = ","c OrElse c = ";"c) Then
                Return i
            ElseIf depth = 0 AndAlso Char.IsLetter(c) AndAlso (i = 0 OrElse Not (Char.IsLetterOrDigit(code(i - 1)) OrElse code(i - 1) = "_"c)) Then
                Dim m = Regex.Match(code.Substring(i), "^(FROM|INTO|WHERE|ORDER|GROUP|HAVING|UNION)\b", RegexOptions.IgnoreCase)
                If m.Success Then Return i
            End If
            i += 1
        End While
        Return i
    End Function

    ''' <summary>'ALIAS' = expression in a select list becomes expression AS "ALIAS".</summary>
    Private Function AliasEquals(code As String, lits As List(Of String)) As String
        Dim re As New Regex("(\bSELECT(?:\s+DISTINCT)?\s+|,\s*)" & Lq & "(\d+)" & Rq & "\s*=(?![=<>])", RegexOptions.IgnoreCase)
        Dim start = 0
        Do
            Dim m = re.Match(code, start)
            If Not m.Success Then Return code
            Dim lit = lits(Integer.Parse(m.Groups(2).Value))
            Dim name = lit.Substring(1, lit.Length - 2).Replace("''", "'").Replace("""", """""")
            Dim exprStart = m.Index + m.Length
            Dim exprEnd = ExpressionEnd(code, exprStart)
            Dim expr = code.Substring(exprStart, exprEnd - exprStart).Trim()
            Dim repl = m.Groups(1).Value & expr & " AS """ & name & """ "
            code = code.Substring(0, m.Index) & repl & code.Substring(exprEnd)
            start = m.Index + m.Groups(1).Length
        Loop
    End Function

    ''' <summary>DATEADD(DAY, n, date) becomes datetime(date, (n) || ' days').</summary>
    Private Function DateAdd(code As String) As String
        Do
            Dim ms = Regex.Matches(code, "\bDATEADD\s*\(", RegexOptions.IgnoreCase)
            If ms.Count = 0 Then Return code
            Dim m = ms(ms.Count - 1)     ' the last one first, so nested calls are done inside out
            Dim args As New List(Of String)
            Dim p = m.Index + m.Length
            Do
                Dim e = ExpressionEnd(code, p)
                args.Add(code.Substring(p, e - p).Trim())
                p = e + 1
                If e >= code.Length OrElse code(e) <> ","c Then Exit Do
            Loop
            ' Every other datepart, such as MONTH, YEAR or HOUR, throws here, and Execute then
            ' fails the whole batch with error 102, though SQL Server accepts them all.
            If args.Count <> 3 OrElse Not args(0).Equals("DAY", StringComparison.OrdinalIgnoreCase) Then Throw New Exception("only DATEADD(DAY, n, date) is supported")
            code = code.Substring(0, m.Index) & "datetime(" & args(2) & ", (" & args(1) & ") || ' days')" & code.Substring(Math.Min(p, code.Length))
        Loop
    End Function

    ''' <summary>Splits at ';' and, as T-SQL needs no ';', before INSERT/UPDATE/DELETE/CREATE/
    ''' DROP/ALTER that start a line outside parentheses.</summary>
    Private Function SplitStatements(code As String) As List(Of String)
        Dim list As New List(Of String)
        Dim sb As New StringBuilder
        Dim depth = 0
        Dim lineStart = True
        For i = 0 To code.Length - 1
            Dim c = code(i)
            If c = ";"c AndAlso depth = 0 Then
                list.Add(sb.ToString()) : sb.Clear() : lineStart = False : Continue For
            End If
            If lineStart AndAlso depth = 0 AndAlso Char.IsLetter(c) AndAlso sb.ToString().Trim().Length > 0 AndAlso
               Regex.IsMatch(code.Substring(i, Math.Min(10, code.Length - i)), "^(INSERT|UPDATE|DELETE|CREATE|DROP|ALTER)\b", RegexOptions.IgnoreCase) Then
                list.Add(sb.ToString()) : sb.Clear()
            End If
            If c = "("c Then depth += 1
            If c = ")"c Then depth -= 1
            If c = vbLf Then
                lineStart = True
            ElseIf Not Char.IsWhiteSpace(c) Then
                lineStart = False
            End If
            sb.Append(c)
        Next
        list.Add(sb.ToString())
        Return list.Where(Function(s) s.Trim().Length > 0).ToList()
    End Function

    ' ---------------------------------------------------------------- execution

    ''' <summary>Runs a T-SQL batch with the given parameters; stops at the first failing
    ''' statement, whose result then carries the error.</summary>
    Function Execute(tsql As String, params As List(Of KeyValuePair(Of String, Object)), Optional db As String = Nothing) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        ' master holds no user table: a session on it reaches one only as database..TABLE.
        If String.Equals(db, "master", StringComparison.OrdinalIgnoreCase) Then
            Dim bare = Regex.Match(tsql, "\b(?:FROM|JOIN|INTO|UPDATE)\s+(?![\w\[\]]+\.\.)([A-Za-z_]\w*)", RegexOptions.IgnoreCase)
            If bare.Success Then
                results.Add(New StatementResult With {.ErrorText = "Invalid object name '" & bare.Groups(1).Value & "'.", .ErrorNumber = 208})
                Return results
            End If
        End If
        ' One lock serializes every session's batch, so two connections never run statements at
        ' the same time, unlike SQL Server, where they run concurrently and can block or deadlock
        ' on each other's locks.
        SyncLock Gate
            Dim statements As List(Of String)
            Try
                statements = Translate(tsql)
            Catch ex As Exception
                results.Add(New StatementResult With {.ErrorText = ex.Message, .ErrorNumber = 102})
                Return results
            End Try
            For Each stmt In statements
                Dim r As New StatementResult
                results.Add(r)
                Try
                    Run(stmt, params, r)
                    Dim ct = Regex.Match(stmt, "^\s*CREATE\s+TABLE\s+(?:IF\s+NOT\s+EXISTS\s+)?([\[""]?)(\w+)", RegexOptions.IgnoreCase)
                    If ct.Success Then AddDateTriggers(ct.Groups(2).Value)
                Catch ex As SqliteException
                    r.ErrorText = ex.Message
                    ' Only a missing table (208), a missing column (207) and a syntax error (102)
                    ' map to SQL Server numbers; every other failure, including a unique key
                    ' violation that SQL Server reports as 2627, comes back as 50000.
                    r.ErrorNumber = If(ex.Message.Contains("no such table"), 208, If(ex.Message.Contains("no such column"), 207,
                                    If(ex.Message.Contains("syntax error"), 102, 50000)))
                Catch ex As Exception
                    r.ErrorText = ex.Message
                    r.ErrorNumber = 50000
                End Try
                ' The batch stops at the first error here, while SQL Server goes on to the next
                ' statement after statement-level errors such as a constraint violation unless
                ' XACT_ABORT is on.
                If r.ErrorText IsNot Nothing Then Exit For
            Next
        End SyncLock
        Return results
    End Function

    Private Sub Run(stmt As String, params As List(Of KeyValuePair(Of String, Object)), r As StatementResult)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = stmt
            If params IsNot Nothing Then
                For Each p In params
                    cmd.Parameters.AddWithValue(p.Key, If(p.Value, DBNull.Value))
                Next
            End If
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount = 0 Then
                    r.Affected = rd.RecordsAffected
                    Return
                End If
                Dim n = rd.FieldCount
                Dim decl(n - 1) As String
                Dim first = True
                While rd.Read()
                    If first Then
                        For i = 0 To n - 1 : decl(i) = DeclaredType(rd, i) : Next
                        first = False
                    End If
                    Dim row(n - 1) As Object
                    For i = 0 To n - 1 : row(i) = rd.GetValue(i) : Next
                    r.Rows.Add(row)
                End While
                If first Then
                    For i = 0 To n - 1 : decl(i) = DeclaredType(rd, i) : Next
                End If
                r.Columns = New List(Of ResultColumn)
                For i = 0 To n - 1
                    r.Columns.Add(MakeColumn(rd.GetName(i), decl(i), r.Rows, i))
                Next
            End Using
        End Using
    End Sub

    ''' <summary>The column's declared type, or Nothing for an expression (Microsoft.Data.Sqlite
    ''' then names the storage class of the value, which is ignored here).</summary>
    Private Function DeclaredType(rd As SqliteDataReader, i As Integer) As String
        Try
            Dim t = rd.GetDataTypeName(i)
            If t Is Nothing Then Return Nothing
            Select Case t.ToUpperInvariant()
                Case "INTEGER", "REAL", "TEXT", "BLOB", "" : Return Nothing
            End Select
            Return t.ToUpperInvariant()
        Catch
            Return Nothing
        End Try
    End Function

    Private Function MakeColumn(name As String, decl As String, rows As List(Of Object()), i As Integer) As ResultColumn
        Dim col As New ResultColumn With {.Name = name, .Kind = Nothing}
        If decl IsNot Nothing Then
            If decl.Contains("DATETIME2") Then
                col.Kind = "datetime2"
            ElseIf decl.Contains("DATETIME") OrElse decl.Contains("TIMESTAMP") Then
                col.Kind = "datetime"
            ElseIf decl = "DATE" Then
                col.Kind = "date"
            ElseIf decl.Contains("BIGINT") Then
                col.Kind = "bigint"
            ElseIf decl.Contains("INT") Then
                col.Kind = "int"
            ElseIf decl = "BIT" Then
                col.Kind = "bit"
            ElseIf decl.Contains("DEC") OrElse decl.Contains("NUMERIC") OrElse decl.Contains("MONEY") Then
                col.Kind = "decimal"
                ' Microsoft.Data.Sqlite names the type without "(p,s)", so the scale is the
                ' largest the values need (at least 2, or 4 for MONEY).
                col.Scale = If(decl.Contains("MONEY"), 4, 2)
                For Each r In rows
                    Dim d As Decimal
                    If r(i) IsNot DBNull.Value AndAlso Decimal.TryParse(System.Convert.ToString(r(i), CultureInfo.InvariantCulture), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then
                        col.Scale = Math.Max(col.Scale, Math.Min((Decimal.GetBits(d)(3) >> 16) And &HFF, 10))
                    End If
                Next
            ElseIf decl.Contains("FLOAT") OrElse decl.Contains("REAL") OrElse decl.Contains("DOUBLE") Then
                col.Kind = "float"
            ElseIf decl.Contains("CHAR") OrElse decl.Contains("TEXT") OrElse decl.Contains("CLOB") Then
                col.Kind = "nvarchar"
            ElseIf decl.Contains("BINARY") OrElse decl.Contains("IMAGE") Then
                col.Kind = "varbinary"
            End If
        End If
        ' A declared type that a stored value does not fit gives way to the values' own type.
        If col.Kind IsNot Nothing AndAlso Not rows.All(Function(r) Convertible(col, r(i))) Then col.Kind = Nothing
        If col.Kind Is Nothing Then
            Dim values = rows.Select(Function(r) r(i)).Where(Function(v) v IsNot DBNull.Value).ToList()
            If values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is String AndAlso IsDateText(CStr(v))) Then
                col.Kind = "datetime"
            ElseIf values.Count = 0 OrElse values.Any(Function(v) TypeOf v Is String) Then
                col.Kind = "nvarchar"
            ElseIf values.All(Function(v) TypeOf v Is Long) Then
                col.Kind = If(values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), "int", "bigint")
            ElseIf values.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then
                col.Kind = "float"
            ElseIf values.All(Function(v) TypeOf v Is Byte()) Then
                col.Kind = "varbinary"
            Else
                col.Kind = "nvarchar"
            End If
        End If
        For Each r In rows
            r(i) = Convert(col, r(i))
        Next
        ' IsMax follows the values: a column declared nvarchar(max) whose values are all 4000
        ' characters or fewer is sent as a plain nvarchar, where SQL Server sends the declared
        ' type.
        If col.Kind = "nvarchar" Then col.IsMax = rows.Any(Function(r) r(i) IsNot DBNull.Value AndAlso CStr(r(i)).Length > 4000)
        If col.Kind = "varbinary" Then col.IsMax = rows.Any(Function(r) r(i) IsNot DBNull.Value AndAlso CType(r(i), Byte()).Length > 8000)
        Return col
    End Function

    ''' <summary>Text in the stored datetime form, as MAX(date column) gives it.</summary>
    Private Function IsDateText(s As String) As Boolean
        Return Regex.IsMatch(s, "^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}(\.\d{1,7})?$")
    End Function

    Private Function Convertible(col As ResultColumn, v As Object) As Boolean
        Try
            Convert(col, v)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>The SQLite value as the .NET value sent for the column's kind; throws if it does not fit.</summary>
    Private Function Convert(col As ResultColumn, v As Object) As Object
        If v Is DBNull.Value OrElse v Is Nothing Then Return DBNull.Value
        Dim inv = CultureInfo.InvariantCulture
        Select Case col.Kind
            Case "int", "bigint", "bit"
                Dim l As Long
                If TypeOf v Is Long Then
                    l = CLng(v)
                ElseIf TypeOf v Is Double AndAlso Math.Floor(CDbl(v)) = CDbl(v) Then
                    l = CLng(v)
                ElseIf TypeOf v Is String AndAlso Long.TryParse(CStr(v).Trim(), NumberStyles.Integer, inv, l) Then
                Else
                    Throw New FormatException()
                End If
                If col.Kind = "int" Then Return CInt(l)
                If col.Kind = "bit" Then Return l <> 0
                Return l
            Case "float"
                If TypeOf v Is String Then Return Double.Parse(CStr(v), NumberStyles.Float, inv)
                If TypeOf v Is Byte() Then Throw New FormatException()
                Return CDbl(v)
            Case "decimal"
                Dim d As Decimal
                If TypeOf v Is String Then
                    d = Decimal.Parse(CStr(v), NumberStyles.Float, inv)
                ElseIf TypeOf v Is Byte() Then
                    Throw New FormatException()
                Else
                    d = CDec(v)
                End If
                Return Math.Round(d, col.Scale, MidpointRounding.AwayFromZero)
            Case "datetime", "date", "datetime2"
                Dim d As DateTime
                If Not (TypeOf v Is String AndAlso ParseDate(CStr(v), d)) Then Throw New FormatException()
                If col.Kind = "datetime" AndAlso d.Year < 1753 Then Throw New FormatException()
                Return If(col.Kind = "date", d.Date, d)
            Case "varbinary"
                If TypeOf v Is Byte() Then Return v
                Throw New FormatException()
            Case Else
                If TypeOf v Is Double Then Return CDbl(v).ToString("R", inv)
                If TypeOf v Is Byte() Then Return BitConverter.ToString(CType(v, Byte())).Replace("-", "")
                Return System.Convert.ToString(v, inv)
        End Select
    End Function

    ''' <summary>Triggers that rewrite text put into DATE/DATETIME columns to the sortable
    ''' 'yyyy-MM-dd HH:mm:ss', so '2024-03-15' compares like a datetime.</summary>
    Private Sub AddDateTriggers(table As String)
        Dim cols As New List(Of String)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT name, type FROM pragma_table_info($t)"
            cmd.Parameters.AddWithValue("$t", table)
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    Dim t = rd.GetString(1).ToUpperInvariant()
                    If t = "DATE" OrElse t.Contains("DATETIME") OrElse t.Contains("TIMESTAMP") Then cols.Add(rd.GetString(0))
                End While
            End Using
        End Using
        If cols.Count = 0 Then Return
        ' Text that datetime() cannot read is left as it was, whereas SQL Server rejects it on
        ' insert with a conversion error; readable text is rewritten, e.g.
        ' '2024-03-15T10:20:30.500' has strftime %f '30.500', not ending in .000, so it becomes
        ' '2024-03-15 10:20:30.500'.
        Dim sets = String.Join(", ", cols.Select(Function(c) $"""{c}"" = CASE WHEN typeof(""{c}"") = 'text' AND datetime(""{c}"") IS NOT NULL THEN " &
            $"(CASE WHEN strftime('%f', ""{c}"") LIKE '%.000' THEN datetime(""{c}"") ELSE strftime('%Y-%m-%d %H:%M:%f', ""{c}"") END) ELSE ""{c}"" END"))
        Dim body = $"BEGIN UPDATE ""{table}"" SET {sets} WHERE rowid = NEW.rowid; END"
        Dim colList = String.Join(", ", cols.Select(Function(c) """" & c & """"))
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = $"CREATE TRIGGER IF NOT EXISTS ""{table}_dates_ins"" AFTER INSERT ON ""{table}"" {body};" &
                              $"CREATE TRIGGER IF NOT EXISTS ""{table}_dates_upd"" AFTER UPDATE OF {colList} ON ""{table}"" {body};"
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
