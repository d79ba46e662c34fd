' Stands in for Microsoft SQL Server (the database server of the program): rewrites the T-SQL that
' the program, its TableAdapters and sql/*.sql send into SQLite's dialect.
Imports System.Text

Class Tok
    Public Kind As Char   ' S string, N number, I identifier, P @parameter, O operator
    Public Text As String
    Public Quoted As Boolean

    Function Iz(word As String) As Boolean
        Return Kind = "I"c AndAlso Not Quoted AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Function Out() As String
        Select Case Kind
            Case "S"c : Return "'" & Text.Replace("'", "''") & "'"
            Case "I"c : Return If(Quoted, """" & Text & """", Text)
            Case "P"c : Return Text.ToLowerInvariant()
            Case Else : Return Text
        End Select
    End Function
End Class

Module Translate

    ' ---------- tokens and statements ----------

    Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, sql.Length, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder
                i += 1
                ' An unclosed string runs to the end of the text without error, where SQL Server
                ' reports an unclosed quotation mark; an N prefix is dropped, so N'x' and 'x' give
                ' the same token.
                While i < sql.Length
                    If sql(i) = "'"c Then
                        If i + 1 < sql.Length AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2 : Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                i += 1
                r.Add(New Tok With {.Kind = "S"c, .Text = sb.ToString()})
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                ' The first closing bracket or quote ends the name, so a doubled "]]" inside
                ' brackets, which SQL Server reads as one "]", is not handled.
                Dim e = sql.IndexOf(close, i + 1)
                If e < 0 Then e = sql.Length
                r.Add(New Tok With {.Kind = "I"c, .Text = sql.Substring(i + 1, e - i - 1), .Quoted = True})
                i = e + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < sql.Length AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                While i < sql.Length AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                r.Add(New Tok With {.Kind = "N"c, .Text = sql.Substring(s, i - s)})
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c Then
                ' "#" does not start a name here, so a temporary table name such as #t, valid in
                ' SQL Server, becomes an operator followed by a name.
                Dim s = i
                i += 1
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c) : i += 1 : End While
                Dim w = sql.Substring(s, i - s)
                r.Add(New Tok With {.Kind = If(c = "@"c, "P"c, "I"c), .Text = w})
            Else
                Dim two = If(i + 1 < sql.Length, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" Then
                    r.Add(New Tok With {.Kind = "O"c, .Text = two}) : i += 2
                Else
                    r.Add(New Tok With {.Kind = "O"c, .Text = c.ToString()}) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    ' Splits a batch into statements: at ";" and where a new statement starts without one.
    Function Statements(t As List(Of Tok)) As List(Of List(Of Tok))
        Dim res As New List(Of List(Of Tok))
        If t.Count > 2 AndAlso t(0).Iz("CREATE") AndAlso (t(1).Iz("VIEW") OrElse t(1).Iz("TRIGGER")) Then
            While t.Count > 0 AndAlso IsOp(t(t.Count - 1), ";") : t.RemoveAt(t.Count - 1) : End While
            res.Add(t)
            Return res
        End If
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For i = 0 To t.Count - 1
            Dim x = t(i)
            If x.Kind = "O"c AndAlso x.Text = "(" Then depth += 1
            If x.Kind = "O"c AndAlso x.Text = ")" Then depth -= 1
            If depth = 0 AndAlso x.Kind = "O"c AndAlso x.Text = ";" Then
                If cur.Count > 0 Then res.Add(cur)
                cur = New List(Of Tok)
                Continue For
            End If
            If depth = 0 AndAlso cur.Count > 0 AndAlso (x.Iz("INSERT") OrElse x.Iz("UPDATE") OrElse x.Iz("DELETE") OrElse x.Iz("CREATE")) Then
                res.Add(cur)
                cur = New List(Of Tok)
            End If
            cur.Add(x)
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Function IsOp(t As Tok, s As String) As Boolean
        Return t IsNot Nothing AndAlso t.Kind = "O"c AndAlso t.Text = s
    End Function

    Function Match(t As List(Of Tok), openAt As Integer) As Integer
        Dim d = 0
        For i = openAt To t.Count - 1
            If IsOp(t(i), "(") Then d += 1
            If IsOp(t(i), ")") Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Return t.Count
    End Function

    Function MatchBack(t As List(Of Tok), closeAt As Integer) As Integer
        Dim d = 0
        For i = closeAt To 0 Step -1
            If IsOp(t(i), ")") Then d += 1
            If IsOp(t(i), "(") Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Return 0
    End Function

    ' Ranges [start, end) of the comma-separated items between a and b at the top level.
    Function SplitCommas(t As List(Of Tok), a As Integer, b As Integer) As List(Of Integer())
        Dim r As New List(Of Integer())
        Dim d = 0, s = a
        For i = a To b - 1
            If IsOp(t(i), "(") Then d += 1
            If IsOp(t(i), ")") Then d -= 1
            If d = 0 AndAlso IsOp(t(i), ",") Then r.Add({s, i}) : s = i + 1
        Next
        r.Add({s, b})
        Return r
    End Function

    Function Plain(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim sb As New StringBuilder
        For i = a To b - 1
            sb.Append(t(i).Text)
        Next
        Return sb.ToString()
    End Function

    ' ---------- one statement ----------

    ' Returns the SQLite text of one T-SQL statement.
    Function Statement(t As List(Of Tok), prms As Dictionary(Of String, Object)) As String
        If t(0).Iz("CREATE") AndAlso t.Count > 1 Then
            If t(1).Iz("TABLE") Then Return CreateTable(t, prms)
            If t(1).Iz("TRIGGER") Then Return CreateTrigger(t, prms)
        End If
        If t(0).Iz("INSERT") Then Return Insert(t, prms)
        If t(0).Iz("UPDATE") Then Return Update(t, prms)
        Return Emit(t, 0, t.Count, prms)
    End Function

    ' Skips an optional "dbo." and returns the table name at i, leaving i after it.
    Function TableName(t As List(Of Tok), ByRef i As Integer) As String
        If i + 1 < t.Count AndAlso t(i).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso IsOp(t(i + 1), ".") Then i += 2
        i += 1
        Return t(i - 1).Text
    End Function

    Function Insert(t As List(Of Tok), prms As Dictionary(Of String, Object)) As String
        Dim i = 1
        If t(i).Iz("INTO") Then i += 1
        Dim table = TableName(t, i)
        Dim cols As New List(Of String)
        If IsOp(t(i), "(") Then
            Dim e = Match(t, i)
            For Each r In SplitCommas(t, i + 1, e)
                cols.Add(t(r(1) - 1).Text)
            Next
            i = e + 1
        Else
            cols = Db.Columns(table).Where(Function(c) Not c.Identity).Select(Function(c) c.Name).ToList()
        End If
        Dim sb As New StringBuilder("INSERT INTO """ & table & """ (" & String.Join(", ", cols.Select(Function(c) """" & c & """")) & ") VALUES (")
        i += 1 ' VALUES
        Dim vals = SplitCommas(t, i + 1, Match(t, i))
        For k = 0 To vals.Count - 1
            If k > 0 Then sb.Append(", ")
            Dim v = Emit(t, vals(k)(0), vals(k)(1), prms)
            sb.Append(If(k < cols.Count, Coerce(table, cols(k), v), v))
        Next
        Return sb.Append(")").ToString()
    End Function

    Function Update(t As List(Of Tok), prms As Dictionary(Of String, Object)) As String
        Dim i = 1
        Dim table = TableName(t, i)
        Dim sb As New StringBuilder("UPDATE """ & table & """ SET ")
        i += 1
        Dim e = i, d = 0
        While e < t.Count AndAlso Not (d = 0 AndAlso t(e).Iz("WHERE"))
            If IsOp(t(e), "(") Then d += 1
            If IsOp(t(e), ")") Then d -= 1
            e += 1
        End While
        Dim first = True
        For Each r In SplitCommas(t, i, e)
            Dim eq = r(0)
            While eq < r(1) AndAlso Not IsOp(t(eq), "=") : eq += 1 : End While
            If Not first Then sb.Append(", ")
            first = False
            Dim col = t(eq - 1).Text
            sb.Append("""" & col & """ = " & Coerce(table, col, Emit(t, eq + 1, r(1), prms)))
        Next
        Return sb.ToString() & " " & Emit(t, e, t.Count, prms)
    End Function

    ' Wraps a value written into a date or numeric column so it is stored as SQL Server would convert it.
    Function Coerce(table As String, col As String, v As String) As String
        Dim c = Db.Columns(table).FirstOrDefault(Function(x) x.Name.Equals(col, StringComparison.OrdinalIgnoreCase))
        If c Is Nothing Then Return v
        Select Case Db.TypeClass(c.Type)
            Case "D"c : Return "tdate(" & v & ")"
            Case "T"c : Return "tdatetime(" & v & ")"
            Case "N"c : Return "tnum(" & v & ", '" & c.Type.ToUpperInvariant() & "')"
            Case Else : Return v
        End Select
    End Function

    Function CreateTable(t As List(Of Tok), prms As Dictionary(Of String, Object)) As String
        Dim i = 2
        Dim table = TableName(t, i)
        Dim e = Match(t, i)
        Dim defs = SplitCommas(t, i + 1, e)
        Dim identity As String = Nothing
        For Each r In defs
            For k = r(0) To r(1) - 1
                If t(k).Iz("IDENTITY") Then identity = t(r(0)).Text
            Next
        Next
        Dim parts As New List(Of String)
        For Each r In defs
            Dim keep = t.GetRange(r(0), r(1) - r(0))
            ' column: name, type [(n[,m]) | (max)], then its options
            Dim name = keep(0).Text
            Dim typ = keep(1).Text.ToUpperInvariant()
            Dim k2 = 2
            If k2 < keep.Count AndAlso IsOp(keep(k2), "(") Then
                Dim ce = Match(keep, k2)
                Dim inner = Plain(keep, k2 + 1, ce)
                If Not inner.Equals("max", StringComparison.OrdinalIgnoreCase) Then typ &= "(" & inner & ")"
                k2 = ce + 1
            End If
            Dim sb As New StringBuilder("""" & name & """ ")
            If name.Equals(identity, StringComparison.OrdinalIgnoreCase) Then
                ' Every identity column becomes INTEGER PRIMARY KEY AUTOINCREMENT whatever its
                ' declared type, and the seed and increment of IDENTITY(seed, increment) are
                ' skipped below, so numbering starts at 1 and steps by 1 even where SQL Server
                ' would use other values.
                sb.Append("INTEGER PRIMARY KEY AUTOINCREMENT")
            Else
                ' A length such as nvarchar(50) is kept in the type text, but SQLite does not
                ' enforce it, so an overlong value is stored whole rather than failing as in SQL
                ' Server.
                sb.Append(typ)
                Select Case Db.TypeClass(typ)
                    Case "S"c : sb.Append(" COLLATE CI")
                    Case "D"c, "T"c : sb.Append(" COLLATE SQLDATE")
                End Select
            End If
            Dim opts As New List(Of Tok)
            Dim k = k2
            While k < keep.Count
                If keep(k).Iz("IDENTITY") Then
                    k += 1
                    If k < keep.Count AndAlso IsOp(keep(k), "(") Then k = Match(keep, k) + 1
                    Continue While
                End If
                If name.Equals(identity, StringComparison.OrdinalIgnoreCase) AndAlso keep(k).Iz("PRIMARY") Then k += 2 : Continue While
                opts.Add(keep(k))
                k += 1
            End While
            If opts.Count > 0 Then sb.Append(" " & Emit(opts, 0, opts.Count, prms))
            parts.Add(sb.ToString())
        Next
        Return "CREATE TABLE """ & table & """ (" & String.Join(", ", parts) & ")"
    End Function

    ' CREATE TRIGGER name ON table AFTER INSERT AS statement
    Function CreateTrigger(t As List(Of Tok), prms As Dictionary(Of String, Object)) As String
        Dim i = 2
        Dim name = TableName(t, i)
        i += 1 ' ON
        Dim table = TableName(t, i)
        Dim asAt = i
        While Not t(asAt).Iz("AS") : asAt += 1 : End While
        Dim evt = String.Join(" ", t.GetRange(i, asAt - i).Select(Function(x) x.Text.ToUpperInvariant()))
        ' "FROM inserted" becomes a one-row table of the new row's columns
        Dim newRow = "(SELECT " & String.Join(", ", Db.Columns(table).Select(Function(c) "NEW.""" & c.Name & """ AS """ & c.Name & """")) & ") AS inserted"
        Dim b As New List(Of Tok)
        For k = asAt + 1 To t.Count - 1
            If t(k).Iz("inserted") AndAlso t(k - 1).Iz("FROM") Then b.AddRange(Tokenize(newRow)) Else b.Add(t(k))
        Next
        ' The trigger fires once per row, with "FROM inserted" turned into a one-row table of NEW
        ' values. A SQL Server AFTER trigger fires once per statement with all affected rows in
        ' inserted.
        Return "CREATE TRIGGER """ & name & """ " & evt & " ON """ & table & """ FOR EACH ROW BEGIN " & Statement(b, prms) & "; END"
    End Function

    ' ---------- expressions ----------

    Function Emit(t As List(Of Tok), a As Integer, b As Integer, prms As Dictionary(Of String, Object)) As String
        Dim sb As New StringBuilder
        Dim depth = 0
        Dim limits As New Dictionary(Of Integer, String)
        Dim i = a
        While i < b
            Dim x = t(i)
            Dim nxt = If(i + 1 < b, t(i + 1), Nothing)
            Dim prev = If(i > a, t(i - 1), Nothing)
            If x.Kind = "I"c AndAlso x.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso IsOp(nxt, ".") Then
                i += 2 : Continue While
            End If
            If x.Iz("TOP") AndAlso prev IsNot Nothing AndAlso prev.Iz("SELECT") Then
                limits(depth) = nxt.Text : i += 2
                Continue While
            End If
            If x.Kind = "I"c AndAlso Not x.Quoted AndAlso IsOp(nxt, "(") Then
                Dim e = Match(t, i + 1)
                Dim fn = x.Text.ToUpperInvariant()
                If fn = "CONVERT" Then
                    Dim args = SplitCommas(t, i + 2, e)
                    sb.Append("tconvert('" & Plain(t, args(0)(0), args(0)(1)) & "'")
                    For k = 1 To args.Count - 1
                        sb.Append(", " & Emit(t, args(k)(0), args(k)(1), prms))
                    Next
                    sb.Append(") ")
                    i = e + 1 : Continue While
                ElseIf fn = "DATEDIFF" Then
                    sb.Append("datediff('" & t(i + 2).Text & "', " & Emit(t, i + 4, e, prms) & ") ")
                    i = e + 1 : Continue While
                ElseIf fn = "ISNULL" Then
                    ' SQLite's ifnull returns whichever argument it picks with its own type,
                    ' whereas SQL Server's ISNULL converts the result to the type of the first
                    ' argument.
                    sb.Append("ifnull") : i += 1 : Continue While
                ElseIf fn = "SCOPE_IDENTITY" Then
                    sb.Append("last_insert_rowid() ") : i = e + 1 : Continue While
                End If
            End If
            If IsOp(x, "+") AndAlso prev IsNot Nothing Then
                sb.Append(If(IsConcat(t, i, a, b, prms), "|| ", "+ ")) : i += 1 : Continue While
            End If
            If IsOp(x, "(") Then depth += 1
            If IsOp(x, ")") Then
                If limits.ContainsKey(depth) Then sb.Append("LIMIT " & limits(depth) & " ") : limits.Remove(depth)
                depth -= 1
            End If
            sb.Append(x.Out())
            sb.Append(If(IsOp(nxt, ".") OrElse IsOp(x, "."), "", " "))
            i += 1
        End While
        If limits.ContainsKey(depth) Then sb.Append("LIMIT " & limits(depth))
        Return sb.ToString().TrimEnd()
    End Function

    ' A "+" concatenates when one operand is text and the other is text or unknown (SQL Server's rule
    ' is that both must be character types; a number on either side makes it an addition).
    Function IsConcat(t As List(Of Tok), i As Integer, a As Integer, b As Integer, prms As Dictionary(Of String, Object)) As Boolean
        Dim l = LeftKind(t, i - 1, a, prms)
        Dim r = If(i + 1 < b, RightKind(t, i + 1, b, prms), "?"c)
        ' If neither operand is known to be text, such as two columns Db.ColumnKind does not
        ' report, the result is an addition, while SQL Server decides from the operands' real
        ' types.
        Return (l = "S"c AndAlso r <> "N"c) OrElse (r = "S"c AndAlso l <> "N"c)
    End Function

    Function LeftKind(t As List(Of Tok), k As Integer, a As Integer, prms As Dictionary(Of String, Object)) As Char
        If k < a Then Return "?"c
        Dim x = t(k)
        If IsOp(x, ")") Then
            Dim o = MatchBack(t, k)
            If o > a AndAlso t(o - 1).Kind = "I"c Then Return FuncKind(t, o - 1)
            Return "?"c
        End If
        Return AtomKind(x, prms)
    End Function

    Function RightKind(t As List(Of Tok), k As Integer, b As Integer, prms As Dictionary(Of String, Object)) As Char
        Dim x = t(k)
        If IsOp(x, "-") Then Return "N"c
        If x.Kind = "I"c AndAlso k + 1 < b AndAlso IsOp(t(k + 1), "(") Then Return FuncKind(t, k)
        While x.Kind = "I"c AndAlso k + 2 < b AndAlso IsOp(t(k + 1), ".")
            k += 2 : x = t(k)
        End While
        Return AtomKind(x, prms)
    End Function

    Function FuncKind(t As List(Of Tok), k As Integer) As Char
        Select Case t(k).Text.ToUpperInvariant()
            Case "CONVERT" : Return If(t(k + 2).Text.ToUpperInvariant().Contains("CHAR"), "S"c, "N"c)
            Case "SUBSTRING", "FORMAT" : Return "S"c
            Case "SUM", "COUNT", "MAX", "MIN", "AVG", "YEAR", "MONTH", "DAY", "DATEDIFF" : Return "N"c
            Case Else : Return "?"c
        End Select
    End Function

    Function AtomKind(x As Tok, prms As Dictionary(Of String, Object)) As Char
        Select Case x.Kind
            Case "S"c : Return "S"c
            Case "N"c : Return "N"c
            Case "P"c
                Dim v As Object = Nothing
                If prms IsNot Nothing AndAlso prms.TryGetValue(x.Text.ToLowerInvariant(), v) Then
                    Return If(TypeOf v Is String, "S"c, If(v Is Nothing OrElse TypeOf v Is DBNull, "?"c, "N"c))
                End If
                Return "?"c
            Case "I"c
                Dim c = Db.ColumnKind(x.Text)
                Return If(c = "S"c, "S"c, If(c = "N"c, "N"c, "?"c))
        End Select
        Return "?"c
    End Function
End Module
