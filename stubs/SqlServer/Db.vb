' Stands in for Microsoft SQL Server (the database server of the program): keeps the data in one
' SQLite file and adds the T-SQL functions, comparisons and conversions SQLite lacks.
Imports System.Globalization
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>
''' Unlike SQL Server, every statement runs under one lock on a single SQLite connection, so clients
''' are served one statement at a time, and an open transaction makes every other client wait until
''' it ends.
''' </summary>
Class ColDef
    Public Name As String
    Public Type As String
    Public Identity As Boolean
End Class

' One result column as the client sees it: Type is INT, BIGINT, BIT, FLOAT, DECIMAL, DATE, DATETIME,
' NVARCHAR or VARBINARY.
Class Col
    Public Name As String
    Public Type As String
    Public Prec As Byte = 18
    Public Scale As Byte = 0
End Class

Class Result
    Public Cols As List(Of Col)            ' Nothing when the statement returns no rows
    Public Rows As New List(Of Object())
    Public Count As Long = -1              ' rows affected (-1: no count)
    Public Cmd As Integer                  ' TDS current-command code
    Public Err As String
End Class

Module Db
    Public Conn As SqliteConnection
    Private ReadOnly Tables As New Dictionary(Of String, List(Of ColDef))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Kinds As New Dictionary(Of String, Char)(StringComparer.OrdinalIgnoreCase)
    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Sub Open(folder As String)
        Directory.CreateDirectory(folder)
        Dim file = Path.Combine(folder, "braretecVentas.db")
        Dim isNew = Not IO.File.Exists(file)
        Conn = New SqliteConnection("Data Source=" & file)
        Conn.Open()
        Register()
        Exec("PRAGMA journal_mode=WAL", Nothing, "")
        Reload()
        If Not isNew Then Return
        Dim dir = SqlFolder()
        RunScript(Path.Combine(dir, "braretecVentas.sql"))
        RunScript(Path.Combine(dir, "datos.sql"))
    End Sub

    ' The sql/ folder: walks up from the current directory and from the program's own folder.
    Function SqlFolder() As String
        For Each start In {Directory.GetCurrentDirectory(), AppContext.BaseDirectory}
            Dim d = New DirectoryInfo(start)
            While d IsNot Nothing
                If IO.File.Exists(Path.Combine(d.FullName, "sql", "braretecVentas.sql")) Then Return Path.Combine(d.FullName, "sql")
                d = d.Parent
            End While
        Next
        Throw New Exception("sql/braretecVentas.sql not found")
    End Function

    Sub RunScript(file As String)
        For Each batch In Regex.Split(IO.File.ReadAllText(file), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim bad = Run(batch, New Dictionary(Of String, Object)).FirstOrDefault(Function(r) r.Err IsNot Nothing)
            If bad IsNot Nothing Then Throw New Exception(Path.GetFileName(file) & ": " & bad.Err & vbLf & batch.Trim())
        Next
    End Sub

    ' A client's transaction holds the database for that client's thread until it ends.
    Sub BeginTran()
        Threading.Monitor.Enter(Conn)
        Exec("BEGIN", Nothing, "")
    End Sub

    Sub EndTran(commit As Boolean)
        Try
            Exec(If(commit, "COMMIT", "ROLLBACK"), Nothing, "")
        Finally
            Threading.Monitor.Exit(Conn)
        End Try
    End Sub

    ' Runs a T-SQL batch; prms are keyed by lower-case name with the "@".
    Function Run(sql As String, prms As Dictionary(Of String, Object)) As List(Of Result)
        Dim res As New List(Of Result)
        SyncLock Conn
            Try
                For Each st In Translate.Statements(Translate.Tokenize(sql))
                    res.Add(Exec(Translate.Statement(st, prms), prms, st(0).Text.ToUpperInvariant()))
                    If st(0).Iz("CREATE") Then Reload()
                Next
            Catch ex As Exception
                ' Only missing tables and missing columns get SQL Server's wording; any other
                ' SQLite error reaches the client in SQLite's own text.
                Dim m = Regex.Match(ex.Message, "^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
                Dim msg = If(m.Success, m.Groups(1).Value, ex.Message)
                msg = Regex.Replace(msg, "^no such table: (.*)$", "Invalid object name '$1'.")
                msg = Regex.Replace(msg, "^no such column: (.*)$", "Invalid column name '$1'.")
                res.Add(New Result With {.Err = msg})
            End Try
        End SyncLock
        Return res
    End Function

    Function Exec(text As String, prms As Dictionary(Of String, Object), verb As String) As Result
        Dim r As New Result
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = text
            If prms IsNot Nothing Then
                For Each kv In prms
                    cmd.Parameters.AddWithValue(kv.Key, ToSqlite(kv.Value))
                Next
            End If
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount = 0 Then
                    r.Cmd = If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, If(verb = "UPDATE", &HC5, 0)))
                    If r.Cmd <> 0 Then r.Count = rd.RecordsAffected
                    Return r
                End If
                Dim schema = rd.GetSchemaTable()
                While rd.Read()
                    Dim row(rd.FieldCount - 1) As Object
                    rd.GetValues(row)
                    r.Rows.Add(row)
                End While
                r.Cols = New List(Of Col)
                For i = 0 To rd.FieldCount - 1
                    Dim decl As String = Nothing
                    Dim bt = schema.Rows(i)("BaseTableName").ToString(), bc = schema.Rows(i)("BaseColumnName").ToString()
                    If Tables.ContainsKey(bt) Then
                        decl = Tables(bt).Where(Function(c) c.Name.Equals(bc, StringComparison.OrdinalIgnoreCase)).Select(Function(c) c.Type).FirstOrDefault()
                    End If
                    Dim col = If(decl IsNot Nothing, ColFor(decl), Infer(r.Rows, i))
                    Dim n = rd.GetName(i)
                    col.Name = If(n.IndexOfAny("()*+-/'|=<>".ToCharArray()) >= 0 OrElse Regex.IsMatch(n, "^[\d@]"), "", n)
                    r.Cols.Add(col)
                Next
                r.Cmd = &HC1
                r.Count = r.Rows.Count
            End Using
        End Using
        Return r
    End Function

    Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        Return v
    End Function

    ' ---------- schema ----------

    Sub Reload()
        Tables.Clear()
        Kinds.Clear()
        Dim list As New List(Of String())
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT name, sql FROM sqlite_master WHERE type = 'table'"
            Using rd = cmd.ExecuteReader()
                While rd.Read() : list.Add({rd.GetString(0), If(rd.IsDBNull(1), "", rd.GetString(1))}) : End While
            End Using
        End Using
        For Each t In list
            Dim cols As New List(Of ColDef)
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(""" & t(0) & """)"
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        cols.Add(New ColDef With {.Name = rd.GetString(1), .Type = rd.GetString(2),
                                 .Identity = rd.GetInt32(5) = 1 AndAlso t(1).Contains("AUTOINCREMENT")})
                    End While
                End Using
            End Using
            Tables(t(0)) = cols
            For Each c In cols
                Dim k = TypeClass(c.Type)
                k = If(k = "S"c, "S"c, If(k = "B"c, "?"c, "N"c))
                Kinds(c.Name) = If(Kinds.ContainsKey(c.Name) AndAlso Kinds(c.Name) <> k, "?"c, k)
            Next
        Next
    End Sub

    Function Columns(table As String) As List(Of ColDef)
        If Not Tables.ContainsKey(table) Then Throw New Exception("Invalid object name '" & table & "'.")
        Return Tables(table)
    End Function

    Function ColumnKind(name As String) As Char
        Return If(Kinds.ContainsKey(name), Kinds(name), "?"c)
    End Function

    ' S text, D date, T date and time, N number, B binary, ? other
    Function TypeClass(decl As String) As Char
        Dim d = decl.ToUpperInvariant()
        If d.Contains("CHAR") Then Return "S"c
        If d.Contains("DATETIME") Then Return "T"c
        If d.Contains("DATE") Then Return "D"c
        If d.Contains("BINARY") Then Return "B"c
        If d.Contains("INT") OrElse d.Contains("DEC") OrElse d.Contains("NUM") OrElse d.Contains("FLOAT") OrElse d.Contains("BIT") Then Return "N"c
        Return "?"c
    End Function

    Function ColFor(decl As String) As Col
        Dim d = decl.ToUpperInvariant()
        ' Text columns of every kind, CHAR and VARCHAR included, are reported as NVARCHAR.
        ' SMALLINT and TINYINT come out as INT and DATETIME2 as DATETIME, where SQL Server would
        ' report each declared type.
        Dim c As New Col With {.Type = "NVARCHAR"}
        If d.Contains("BIGINT") Then
            c.Type = "BIGINT"
        ElseIf d.Contains("INT") Then
            c.Type = "INT"
        ElseIf d.Contains("BIT") Then
            c.Type = "BIT"
        ElseIf d.Contains("DEC") OrElse d.Contains("NUMERIC") Then
            c.Type = "DECIMAL"
            Dim m = Regex.Match(d, "\(\s*(\d+)\s*(?:,\s*(\d+))?")
            If m.Success Then c.Prec = CByte(m.Groups(1).Value) : c.Scale = If(m.Groups(2).Success, CByte(m.Groups(2).Value), 0)
        ElseIf d.Contains("FLOAT") Then
            c.Type = "FLOAT"
        ElseIf TypeClass(d) = "T"c Then
            c.Type = "DATETIME"
        ElseIf TypeClass(d) = "D"c Then
            c.Type = "DATE"
        ElseIf TypeClass(d) = "B"c Then
            c.Type = "VARBINARY"
        End If
        Return c
    End Function

    ' The type of a computed column, from its values.
    Function Infer(rows As List(Of Object()), i As Integer) As Col
        Dim hasLong = False, big = False, hasDbl = False, hasStr = False, hasBlob = False
        For Each r In rows
            Dim v = r(i)
            If TypeOf v Is Long Then
                hasLong = True
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then big = True
            End If
            If TypeOf v Is Double Then hasDbl = True
            If TypeOf v Is String Then hasStr = True
            If TypeOf v Is Byte() Then hasBlob = True
        Next
        Dim t = If(hasBlob, "VARBINARY", If(hasStr OrElse Not (hasLong OrElse hasDbl), "NVARCHAR", If(hasDbl, "FLOAT", If(big, "BIGINT", "INT"))))
        Return New Col With {.Type = t}
    End Function

    ' ---------- functions and collations ----------

    Sub Register()
        Conn.CreateCollation("CI", Function(a As String, b As String) String.Compare(a, b, Inv, CompareOptions.IgnoreCase))
        Conn.CreateCollation("SQLDATE", Function(a As String, b As String) String.CompareOrdinal(DateKey(a), DateKey(b)))
        Conn.CreateFunction(Of Object)("sysdatetime", Function() DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fffffff", Inv), False)
        Conn.CreateFunction(Of Object, Object)("tdate", Function(v) ToDateText(v, "yyyy-MM-dd"), True)
        Conn.CreateFunction(Of Object, Object)("tdatetime", Function(v) ToDateText(v, "yyyy-MM-dd HH:mm:ss.fff"), True)
        Conn.CreateFunction(Of Object, String, Object)("tnum", AddressOf ToNumber, True)
        Conn.CreateFunction(Of String, Object, Object)("tconvert", Function(t, v) Convert(t, v, Nothing), True)
        Conn.CreateFunction(Of String, Object, Object, Object)("tconvert", Function(t, v, s) Convert(t, v, s), True)
        Conn.CreateFunction(Of String, Object, Object, Object)("datediff", AddressOf DateDiff, True)
        Conn.CreateFunction(Of Object, Object)("year", Function(v) DatePart(v, "y"), True)
        Conn.CreateFunction(Of Object, Object)("month", Function(v) DatePart(v, "m"), True)
        Conn.CreateFunction(Of Object, Object)("day", Function(v) DatePart(v, "d"), True)
        Conn.CreateFunction(Of Object, String, Object)("format", AddressOf Format, True)
        Conn.CreateFunction(Of String, Object, Object)("like", AddressOf SqlLike, True)
        Conn.CreateFunction(Of Object, Object)("pwdencrypt", AddressOf PwdEncrypt, False)
        Conn.CreateFunction(Of Object, Object, Object)("pwdcompare", AddressOf PwdCompare, True)
    End Sub

    Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    ' Reads ISO (yyyy-mm-dd[ hh:mi:ss[.f]]), day-first dd-mm-yyyy / dd/mm/yyyy (the server's
    ' language is Spanish) and yyyymmdd text.
    Function ParseDate(v As Object, ByRef d As DateTime) As Boolean
        If TypeOf v Is DateTime Then d = CDate(v) : Return True
        If Not TypeOf v Is String Then Return False
        Dim s = CStr(v).Trim()
        ' Text in yyyy-mm-dd form is always read as year, month, day; SQL Server under a day-first
        ' date format reads it as year, day, month when converting to datetime.
        Dim m = Regex.Match(s, "^(\d{4})-(\d{1,2})-(\d{1,2})(?:[ T](\d{1,2}):(\d{2})(?::(\d{2})(?:\.(\d+))?)?)?$")
        Dim y = 1, mo = 2, dd = 3
        If Not m.Success Then
            m = Regex.Match(s, "^(\d{1,2})[-/.](\d{1,2})[-/.](\d{4})(?:\s+(\d{1,2}):(\d{2})(?::(\d{2})(?:\.(\d+))?)?)?$")
            y = 3 : mo = 2 : dd = 1
        End If
        If Not m.Success Then
            m = Regex.Match(s, "^(\d{4})(\d{2})(\d{2})$")
            y = 1 : mo = 2 : dd = 3
        End If
        If Not m.Success Then Return False
        Try
            d = New DateTime(CInt(m.Groups(y).Value), CInt(m.Groups(mo).Value), CInt(m.Groups(dd).Value))
            If m.Groups.Count > 4 AndAlso m.Groups(4).Success Then
                d = d.AddHours(CInt(m.Groups(4).Value)).AddMinutes(CInt(m.Groups(5).Value))
                If m.Groups(6).Success Then d = d.AddSeconds(CInt(m.Groups(6).Value))
                If m.Groups(7).Success Then d = d.AddTicks(CLng((m.Groups(7).Value & "0000000").Substring(0, 7)))
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    Function DateKey(s As String) As String
        Dim d As DateTime
        Return If(ParseDate(s, d), d.ToString("yyyy-MM-dd HH:mm:ss.fffffff", Inv), s)
    End Function

    Function ToDateText(v As Object, fmt As String) As Object
        If IsNull(v) OrElse Not TypeOf v Is String Then Return v
        If CStr(v).Trim() = "" Then Return New DateTime(1900, 1, 1).ToString(fmt, Inv)
        Dim d As DateTime
        If Not ParseDate(v, d) Then Throw New Exception("Conversion failed when converting date and/or time from character string.")
        Return d.ToString(fmt, Inv)
    End Function

    ' Text written into a numeric column (or converted to a number) as SQL Server converts it.
    Function ToNumber(v As Object, typ As String) As Object
        If TypeOf v Is Double Then Return If(typ.Contains("INT"), CObj(CLng(Math.Truncate(CDbl(v)))), Scaled(CDbl(v), typ))
        If Not TypeOf v Is String Then Return v
        Dim s = CStr(v).Trim()
        Dim whole = typ.Contains("INT") OrElse typ = "BIT"
        If s = "" AndAlso Not typ.Contains("DEC") AndAlso Not typ.Contains("NUM") Then Return 0L
        Dim l As Long, d As Double
        If Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, l) Then Return l
        ' Only a sign and a decimal point are accepted, so text with an exponent such as 1e3,
        ' which SQL Server converts to float, fails here with a conversion error.
        If Not whole AndAlso Double.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, Inv, d) Then Return Scaled(d, typ)
        If typ = "BIT" AndAlso (s.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse s.Equals("false", StringComparison.OrdinalIgnoreCase)) Then
            Return If(s.Equals("true", StringComparison.OrdinalIgnoreCase), 1L, 0L)
        End If
        If whole Then Throw New Exception("Conversion failed when converting the nvarchar value '" & s & "' to data type " & typ.ToLowerInvariant() & ".")
        Throw New Exception("Error converting data type nvarchar to numeric.")
    End Function

    ' A decimal(p,s) column keeps s decimals, rounded.
    Function Scaled(d As Double, typ As String) As Object
        Dim m = Regex.Match(typ, "(?:DEC|NUMERIC)\w*\(\s*\d+\s*(?:,\s*(\d+))?")
        If Not m.Success Then Return d
        Return CDbl(Math.Round(CDec(d), If(m.Groups(1).Success, CInt(m.Groups(1).Value), 0), MidpointRounding.AwayFromZero))
    End Function

    ' CONVERT(VARCHAR, date, 103|105) and CONVERT(date, v)
    Function Convert(typ As String, v As Object, style As Object) As Object
        ' A target type that is not a date gives back the value as text. Styles other than 103 and
        ' 105, and dates given no style, come back as the value's own text rather than in SQL
        ' Server's style.
        If IsNull(v) Then Return Nothing
        Dim d As DateTime
        If TypeClass(typ) = "D"c Then Return ToDateText(v, "yyyy-MM-dd")
        If Not IsNull(style) AndAlso ParseDate(v, d) Then
            Select Case CInt(style)
                Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
                Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
            End Select
        End If
        Return v.ToString()
    End Function

    ''' <summary>
    ''' The datepart argument is ignored and whole calendar days are always counted, so asking for
    ''' months still returns days; text that is no date gives NULL, where SQL Server raises a
    ''' conversion error.
    ''' </summary>
    Function DateDiff(part As String, a As Object, b As Object) As Object
        Dim da, dbb As DateTime
        If Not ParseDate(a, da) OrElse Not ParseDate(b, dbb) Then Return Nothing
        Return CLng((dbb.Date - da.Date).TotalDays)
    End Function

    ''' <summary>
    ''' Text that is no date gives NULL here, where SQL Server's YEAR, MONTH and DAY raise a
    ''' conversion error.
    ''' </summary>
    Function DatePart(v As Object, p As String) As Object
        Dim d As DateTime
        If Not ParseDate(v, d) Then Return Nothing
        Return CLng(If(p = "y", d.Year, If(p = "m", d.Month, d.Day)))
    End Function

    ' FORMAT(x, 'N') as the program's es-PY screens show numbers: dot groups, decimals only when needed.
    Function Format(v As Object, fmt As String) As Object
        If IsNull(v) Then Return Nothing
        Dim nf As New NumberFormatInfo With {.NumberGroupSeparator = ".", .NumberDecimalSeparator = ","}
        Dim x = CDec(ToNumber(v, "FLOAT"))
        ' SQL Server's 'N' always shows two decimals; here 1500 gives 1.500, while 1500.5 gives
        ' 1.500,50.
        If fmt.ToUpperInvariant() = "N" Then fmt = If(x = Math.Truncate(x), "N0", "N2")
        Return x.ToString(fmt, nf)
    End Function

    ' LIKE without regard to case (accented letters too), with T-SQL's % _ and [...] wildcards.
    Private ReadOnly Patterns As New Dictionary(Of String, Regex)

    Function SqlLike(pattern As String, v As Object) As Object
        If pattern Is Nothing OrElse IsNull(v) Then Return Nothing
        Dim re As Regex = Nothing
        If Not Patterns.TryGetValue(pattern, re) Then
            Dim sb As New StringBuilder("^")
            Dim i = 0
            While i < pattern.Length
                Dim c = pattern(i)
                If c = "%"c Then
                    sb.Append(".*")
                ElseIf c = "_"c Then
                    sb.Append(".")
                ElseIf c = "["c AndAlso pattern.IndexOf("]"c, i + 1) > i + 1 Then
                    Dim e = pattern.IndexOf("]"c, i + 1)
                    Dim body = pattern.Substring(i + 1, e - i - 1)
                    sb.Append("[" & If(body.StartsWith("^"), "^" & Regex.Escape(body.Substring(1)), Regex.Escape(body)) & "]")
                    i = e
                Else
                    sb.Append(Regex.Escape(c.ToString()))
                End If
                i += 1
            End While
            re = New Regex(sb.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
            Patterns(pattern) = re
        End If
        Return If(re.IsMatch(If(TypeOf v Is Double, CDbl(v).ToString(Inv), v.ToString())), 1L, 0L)
    End Function

    ' PWDENCRYPT: version bytes, 4-byte salt, SHA-512 of the UTF-16 password and the salt.
    Function PwdEncrypt(v As Object) As Object
        If IsNull(v) Then Return Nothing
        Return PwdHash(v.ToString(), RandomNumberGenerator.GetBytes(4))
    End Function

    Function PwdHash(pwd As String, salt As Byte()) As Byte()
        Dim data = Encoding.Unicode.GetBytes(pwd).Concat(salt).ToArray()
        Return New Byte() {2, 0}.Concat(salt).Concat(SHA512.HashData(data)).ToArray()
    End Function

    Function PwdCompare(clear As Object, hash As Object) As Object
        If IsNull(clear) OrElse Not TypeOf hash Is Byte() Then Return 0L
        Dim h = CType(hash, Byte())
        If h.Length < 6 Then Return 0L
        Return If(PwdHash(clear.ToString(), h.Skip(2).Take(4).ToArray()).SequenceEqual(h), 1L, 0L)
    End Function
End Module
