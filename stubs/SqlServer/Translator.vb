' Stand-in for Microsoft SQL Server: translates the T-SQL that the program sends into MariaDB SQL.
' The text is split into tokens and parenthesised groups; each level is rewritten: functions (CONVERT, CAST,
' ISNULL, GETDATE, STR, LEN, DATEADD, DATEDIFF, ...), string + into CONCAT, [names] and reserved names into
' `names`, db.dbo.table into `db`.table, TOP n into LIMIT n, DELETE t into DELETE FROM t, and the old outer
' joins *= / =* into LEFT JOIN ... ON. Comments are dropped. Session statements come back as "#..." markers.
Imports System.Text

Public Module Translator
    Public Class Node
        Public Kind As Char ' w word, q [quoted], s 'string', n number, v @var, o operator, g (group), r raw, m a.b name, "," ";"
        Public Text As String
        Public Kids As New List(Of Node)
        Public Str As Boolean
        Public Quals As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Public Function Is_(ParamArray words As String()) As Boolean
            Return Kind = "w"c AndAlso words.Contains(Text.ToUpperInvariant())
        End Function
        Public Function IsOp(ParamArray ops As String()) As Boolean
            Return Kind = "o"c AndAlso ops.Contains(Text)
        End Function
    End Class

    ' Names that MariaDB reserves but T-SQL does not; quoted when used as names.
    Private ReadOnly Reserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "CONDITION", "POSITION", "LIMIT", "RANGE", "ROWS", "READ", "READS", "REPEAT", "SIGNAL", "SPATIAL", "DIV", "MOD",
        "XOR", "DUAL", "LEAVE", "LOOP", "ITERATE", "LONG", "LINES", "KEYS", "INTERVAL", "RELEASE", "REQUIRE", "USAGE",
        "WRITE", "SEPARATOR", "LEADING", "TRAILING", "BOTH", "FORCE", "IGNORE", "SCHEMA", "SCHEMAS", "DATABASES",
        "CHANGE", "DESCRIBE", "ESCAPED", "EXIT", "INOUT", "OUT", "OUTFILE", "REGEXP", "RLIKE", "SENSITIVE", "SQLSTATE",
        "STARTING", "UNDO", "UNLOCK", "UNSIGNED", "ZEROFILL", "ACCESSIBLE", "BEFORE", "DELAYED", "ELSEIF", "MATCH",
        "OPTIMIZE", "PURGE", "RENAME", "SPECIFIC", "SQL", "TERMINATED", "DAY_HOUR", "YEAR_MONTH", "HOUR_MINUTE",
        "GROUP", "SELECT", "ORDER", "KEY", "INDEX", "RANK", "OFFSET", "RECURSIVE", "RETURNING", "ROW_NUMBER", "WINDOW"}

    ' Words that end an operand (everything else that is a word is a column or value).
    Private ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "ON", "AS", "JOIN", "LEFT", "RIGHT", "INNER", "OUTER", "CROSS",
        "FULL", "GROUP", "BY", "ORDER", "HAVING", "UNION", "ALL", "DISTINCT", "TOP", "CASE", "WHEN", "THEN", "ELSE",
        "END", "IS", "IN", "LIKE", "BETWEEN", "EXISTS", "INTO", "VALUES", "SET", "UPDATE", "DELETE", "INSERT", "ASC",
        "DESC", "WITH", "ESCAPE", "LIMIT"}

    ' Reserved words above that are also T-SQL keywords: left unquoted when bare.
    Private ReadOnly Keep As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"SELECT", "GROUP", "ORDER", "LIMIT"}

    Public Function Translate(text As String) As List(Of String)
        Dim nodes = Parse(Tokenize(text), 0, False)
        Dim result As New List(Of String)
        Dim stmt As New List(Of Node)
        For Each n In nodes.Concat({New Node With {.Kind = ";"c, .Text = ";"}})
            ' T-SQL needs no ';' between statements: SET ... starts a new one, and so does anything after SET ...
            If stmt.Count > 0 AndAlso ((n.Is_("SET", "USE", "BEGIN", "COMMIT", "ROLLBACK") AndAlso Not (stmt(0).Is_("UPDATE") AndAlso Not stmt.Any(Function(x) x.Is_("SET")))) OrElse
                    (n.Is_("SELECT", "INSERT", "UPDATE", "DELETE") AndAlso stmt(0).Is_("SET", "USE"))) Then
                result.AddRange(Statement(stmt))
                stmt = New List(Of Node)
            End If
            If n.Kind <> ";"c Then stmt.Add(n) : Continue For
            If stmt.Count > 0 Then result.AddRange(Statement(stmt))
            stmt = New List(Of Node)
        Next
        If result.Count = 0 Then result.Add("#NOOP")
        Return result
    End Function

    Private Function Statement(s As List(Of Node)) As List(Of String)
        If s(0).Is_("SET") AndAlso s.Count >= 2 AndAlso s(1).Kind = "w"c Then
            If s(1).Is_("FMTONLY", "NO_BROWSETABLE") Then Return New List(Of String) From {"#" & s(1).Text.ToUpperInvariant() & If(s.Count > 2 AndAlso s(2).Is_("ON"), " ON", " OFF")}
            ' Any other SET, such as SET NOCOUNT, SET DATEFORMAT or SET LANGUAGE, becomes a no-op
            ' here and has none of its effect on SQL Server. For example, date text is still read
            ' as m/d/y by DateText after SET DATEFORMAT dmy.
            Return New List(Of String) From {"#NOOP"}
        End If
        If s(0).Is_("BEGIN") AndAlso s.Count >= 2 AndAlso s(1).Is_("TRAN", "TRANSACTION") Then Return New List(Of String) From {"#BEGIN"}
        If s(0).Is_("COMMIT") Then Return New List(Of String) From {"#COMMIT"}
        If s(0).Is_("ROLLBACK") Then Return New List(Of String) From {"#ROLLBACK"}
        Dim L = TranslateLevel(s)
        If L(0).Is_("SELECT") Then NameUnnamed(L)
        Return New List(Of String) From {Emit(L)}
    End Function

    ' SQL Server gives a result column without alias and without a column under it no name; MariaDB would name it
    ' after its text. So those get AS '' in the statement's first SELECT list.
    Private Sub NameUnnamed(L As List(Of Node))
        Dim e = L.FindIndex(1, Function(x) x.Is_("FROM", "WHERE", "GROUP", "ORDER", "UNION", "INTO") OrElse (x.Kind = "r"c AndAlso x.Text.StartsWith("LIMIT ")))
        If e < 0 Then e = L.Count
        Dim start = 1
        While start < e AndAlso L(start).Is_("DISTINCT", "ALL")
            start += 1
        End While
        Dim inserts As New List(Of Integer)
        Dim itemStart = start
        For i = start To e
            If i < e AndAlso L(i).Kind <> ","c Then Continue For
            Dim item = L.GetRange(itemStart, i - itemStart)
            itemStart = i + 1
            If item.Count = 0 Then Continue For
            Dim last = item.Last()
            If item.Count = 1 AndAlso (last.Kind = "w"c OrElse last.Kind = "q"c OrElse last.Kind = "m"c OrElse last.IsOp("*") OrElse (last.Kind = "r"c AndAlso last.Text.EndsWith(".*"))) Then Continue For
            If item.Count >= 2 AndAlso (last.Kind = "w"c OrElse last.Kind = "q"c) AndAlso item(item.Count - 2).Kind <> "o"c AndAlso Not item(item.Count - 2).Is_("IS", "NOT", "AND", "OR", "LIKE", "IN") Then Continue For
            inserts.Add(i)
        Next
        For Each i In inserts.OrderByDescending(Function(x) x)
            L.Insert(i, New Node With {.Kind = "r"c, .Text = "AS ''"})
        Next
    End Sub

    ' Date text as SQL Server reads it under us_english (m/d/y, then d/m/y when the month would be over 12), and
    ' the style-113 text "dd mon yyyy hh:mi:ss:mmm", as yyyy-MM-dd HH:mm:ss.fff for MariaDB; else Nothing.
    Public Function DateText(s As String) As String
        Dim m = RegularExpressions.Regex.Match(s, "^\s*(\d{1,2})/(\d{1,2})/(\d{4})(?:\s+(\d{1,2}):(\d{2})(?::(\d{2}))?(?:[.:](\d{1,3}))?)?\s*$")
        Dim d As DateTime
        If m.Success Then
            Dim a = CInt(m.Groups(1).Value), b = CInt(m.Groups(2).Value), y = CInt(m.Groups(3).Value)
            If a > 12 Then Dim t = a : a = b : b = t
            If a > 12 OrElse a < 1 OrElse b < 1 OrElse b > DateTime.DaysInMonth(y, a) Then Return Nothing
            d = New DateTime(y, a, b)
        Else
            m = RegularExpressions.Regex.Match(s, "^\s*(\d{1,2}) ([A-Za-z]{3}) (\d{4})(?:\s+(\d{1,2}):(\d{2})(?::(\d{2}))?(?:[.:](\d{1,3}))?)?\s*$")
            If Not m.Success OrElse Not DateTime.TryParseExact(m.Groups(1).Value.PadLeft(2, "0"c) & " " & m.Groups(2).Value & " " & m.Groups(3).Value,
                    "dd MMM yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return Nothing
        End If
        If m.Groups(4).Success Then
            If CInt(m.Groups(4).Value) > 23 OrElse CInt(m.Groups(5).Value) > 59 Then Return Nothing
            d = d.AddHours(CInt(m.Groups(4).Value)).AddMinutes(CInt(m.Groups(5).Value))
            If m.Groups(6).Success Then d = d.AddSeconds(Math.Min(59, CInt(m.Groups(6).Value)))
            If m.Groups(7).Success Then d = d.AddMilliseconds(CInt(m.Groups(7).Value.PadRight(3, "0"c)))
        End If
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
    End Function

    ' ---- tokens ----
    Private Function Tokenize(t As String) As List(Of Node)
        Dim r As New List(Of Node)
        Dim i = 0
        While i < t.Length
            Dim c = t(i)
            Dim st = i
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < t.Length AndAlso t(i + 1) = "-"c Then
                While i < t.Length AndAlso t(i) <> vbLf
                    i += 1
                End While
            ElseIf c = "/"c AndAlso i + 1 < t.Length AndAlso t(i + 1) = "*"c Then
                Dim e = t.IndexOf("*/", i + 2)
                i = If(e < 0, t.Length, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < t.Length AndAlso t(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1 : st = i
                i += 1
                Do
                    While i < t.Length AndAlso t(i) <> "'"c
                        i += 1
                    End While
                    If i + 1 < t.Length AndAlso t(i + 1) = "'"c Then i += 2 Else Exit Do
                Loop
                i += 1
                r.Add(New Node With {.Kind = "s"c, .Text = t.Substring(st, Math.Min(i, t.Length) - st), .Str = True})
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder
                i += 1
                While i < t.Length
                    If t(i) = close Then
                        If i + 1 < t.Length AndAlso t(i + 1) = close Then sb.Append(close) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(t(i)) : i += 1
                End While
                i += 1
                r.Add(New Node With {.Kind = "q"c, .Text = sb.ToString()})
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                i += 1
                While i < t.Length AndAlso (Char.IsLetterOrDigit(t(i)) OrElse "_@#$".Contains(t(i)))
                    i += 1
                End While
                r.Add(New Node With {.Kind = If(c = "@"c, "v"c, "w"c), .Text = t.Substring(st, i - st)})
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < t.Length AndAlso Char.IsDigit(t(i + 1))) Then
                While i < t.Length AndAlso (Char.IsLetterOrDigit(t(i)) OrElse t(i) = "."c OrElse
                      ((t(i) = "+"c OrElse t(i) = "-"c) AndAlso (t(i - 1) = "e"c OrElse t(i - 1) = "E"c) AndAlso Not t.Substring(st, i - st).StartsWith("0x")))
                    i += 1
                End While
                r.Add(New Node With {.Kind = "n"c, .Text = t.Substring(st, i - st)})
            ElseIf "(),.;".Contains(c) Then
                i += 1
                r.Add(New Node With {.Kind = c, .Text = c})
            Else
                Dim two = If(i + 1 < t.Length, t.Substring(i, 2), "")
                If {"*=", "=*", "<=", ">=", "<>", "!=", "!<", "!>", "||"}.Contains(two) Then i += 2 Else i += 1
                r.Add(New Node With {.Kind = "o"c, .Text = t.Substring(st, i - st)})
            End If
        End While
        Return r
    End Function

    ' Groups parentheses and joins dotted names (a.b, db.dbo.t, db..t, a.*) into "m" nodes.
    Private Function Parse(toks As List(Of Node), ByRef pos As Integer, inGroup As Boolean) As List(Of Node)
        Dim r As New List(Of Node)
        While pos < toks.Count
            Dim t = toks(pos)
            pos += 1
            If t.Kind = "("c Then
                Dim g As New Node With {.Kind = "g"c}
                g.Kids = Parse(toks, pos, True)
                r.Add(g)
            ElseIf t.Kind = ")"c Then
                ' A ')' with no matching '(' at the top level is dropped silently, where SQL
                ' Server reports a syntax error.
                If inGroup Then Return r
            ElseIf (t.Kind = "w"c OrElse t.Kind = "q"c) AndAlso pos < toks.Count AndAlso toks(pos).Kind = "."c Then
                Dim m As New Node With {.Kind = "m"c}
                m.Kids.Add(t)
                While pos < toks.Count AndAlso toks(pos).Kind = "."c
                    pos += 1
                    If pos < toks.Count AndAlso (toks(pos).Kind = "w"c OrElse toks(pos).Kind = "q"c OrElse toks(pos).IsOp("*")) Then
                        m.Kids.Add(toks(pos)) : pos += 1
                    Else
                        m.Kids.Add(New Node With {.Kind = "w"c, .Text = ""})
                    End If
                End While
                If m.Kids.Count = 2 Then m.Quals.Add(m.Kids(0).Text)
                r.Add(m)
            Else
                r.Add(t)
            End If
        End While
        Return r
    End Function

    ' ---- output ----
    Private Function Ident(n As Node) As String
        If n.Kind = "q"c OrElse (n.Kind = "w"c AndAlso Reserved.Contains(n.Text)) Then Return "`" & n.Text.Replace("`", "``") & "`"
        Return n.Text
    End Function

    Private Function NameText(m As Node) As String
        Dim parts = m.Kids
        If parts.Count >= 3 Then parts = {parts(0)}.Concat(parts.Skip(2)).ToList()
        If parts.Count = 2 AndAlso parts(0).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso m.Kids.Count = 2 Then parts = parts.Skip(1).ToList()
        Dim s = String.Join(".", parts.Where(Function(p) p.Text <> "").Select(Function(p) If(p.IsOp("*"), "*", Ident(p))))
        If m.Kids.Count >= 3 AndAlso m.Kids(0).Kind = "w"c Then s = "`" & m.Kids(0).Text & "`" & s.Substring(m.Kids(0).Text.Length)
        Return s
    End Function

    Private Function EmitNode(n As Node) As String
        Select Case n.Kind
            Case "w"c
                Select Case n.Text.ToUpperInvariant()
                    Case "CURRENT_TIMESTAMP" : Return "NOW()"
                End Select
                Return If(Keep.Contains(n.Text), n.Text, Ident(n))
            Case "q"c : Return Ident(n)
            Case "m"c : Return NameText(n)
            Case "v"c
                Select Case n.Text.ToUpperInvariant()
                    Case "@@IDENTITY" : Return "LAST_INSERT_ID()"
                    Case "@@ROWCOUNT" : Return "ROW_COUNT()"
                    ' @@ERROR is always 0 here, where SQL Server gives the error number of the
                    ' last statement.
                    Case "@@ERROR" : Return "0"
                End Select
                Return n.Text
            Case "o"c
                Select Case n.Text
                    Case "*=", "=*" : Return "="
                    Case "!<" : Return ">="
                    Case "!>" : Return "<="
                End Select
                Return n.Text
            Case "g"c : Return "(" & Emit(TranslateLevel(n.Kids)) & ")"
            Case "s"c
                Dim d = DateText(n.Text.Substring(1, n.Text.Length - 2))
                If d IsNot Nothing Then Return "'" & d & "'"
                Return n.Text.Replace("\", "\\") ' a backslash is plain text in T-SQL
        End Select
        Return n.Text
    End Function

    Private Function Emit(nodes As IEnumerable(Of Node)) As String
        Return String.Join(" ", nodes.Select(AddressOf EmitNode))
    End Function

    Private Function Raw(text As String, str As Boolean, from As IEnumerable(Of Node)) As Node
        Dim r As New Node With {.Kind = "r"c, .Text = text, .Str = str}
        For Each n In from
            r.Quals.UnionWith(n.Quals)
        Next
        Return r
    End Function

    Private Function Split(nodes As List(Of Node), sep As Func(Of Node, Boolean)) As List(Of List(Of Node))
        Dim r As New List(Of List(Of Node)) From {New List(Of Node)}
        For Each n In nodes
            If sep(n) Then r.Add(New List(Of Node)) Else r.Last().Add(n)
        Next
        Return r
    End Function

    ' ---- one level: functions, groups and CASE first, then + chains, then statement shapes ----
    Private Function TranslateLevel(nodes As List(Of Node)) As List(Of Node)
        Dim L As New List(Of Node)
        Dim i = 0
        While i < nodes.Count
            Dim n = nodes(i)
            If (n.Kind = "w"c OrElse n.Kind = "m"c) AndAlso i + 1 < nodes.Count AndAlso nodes(i + 1).Kind = "g"c AndAlso Not (n.Kind = "w"c AndAlso Keywords.Contains(n.Text) AndAlso Not n.Is_("LEFT", "RIGHT")) Then
                L.Add(Func(n, nodes(i + 1).Kids))
                i += 2
            ElseIf n.Kind = "g"c Then
                Dim inner = TranslateLevel(n.Kids)
                L.Add(Raw("(" & Emit(inner) & ")", inner.Count = 1 AndAlso inner(0).Str, inner))
                i += 1
            ElseIf n.Is_("CASE") Then
                Dim depth = 0, j = i
                Do
                    If nodes(j).Is_("CASE") Then depth += 1
                    If nodes(j).Is_("END") Then depth -= 1
                    If depth = 0 Then Exit Do
                    j += 1
                Loop While j < nodes.Count
                Dim inner = TranslateLevel(nodes.GetRange(i + 1, Math.Min(j, nodes.Count) - i - 1))
                Dim str = False
                For k = 1 To inner.Count - 1
                    If inner(k - 1).Is_("THEN", "ELSE") AndAlso inner(k).Str Then str = True
                Next
                L.Add(Raw("CASE " & Emit(inner) & " END", str, inner))
                i = j + 1
            Else
                L.Add(n)
                i += 1
            End If
        End While
        Concat(L)
        Shapes(L)
        Return L
    End Function

    Private Function IsAtom(n As Node) As Boolean
        Select Case n.Kind
            Case "s"c, "n"c, "v"c, "q"c, "m"c, "r"c : Return True
            Case "w"c : Return Not Keywords.Contains(n.Text)
        End Select
        Return False
    End Function

    ' a + 'x' + b  ->  CONCAT(a, 'x', b) when one term yields a string.
    Private Sub Concat(L As List(Of Node))
        Dim i = 1
        While i < L.Count
            If Not L(i).IsOp("+") OrElse Not IsAtom(L(i - 1)) Then i += 1 : Continue While
            Dim s = i - 1
            While s >= 2 AndAlso L(s - 1).IsOp("*", "/", "%", "-") AndAlso IsAtom(L(s - 2))
                s -= 2
            End While
            Dim terms As New List(Of List(Of Node)) From {L.GetRange(s, i - s)}
            Dim j = i
            While j < L.Count AndAlso L(j).IsOp("+") AndAlso j + 1 < L.Count AndAlso IsAtom(L(j + 1))
                Dim e = j + 1
                While e + 2 < L.Count AndAlso L(e + 1).IsOp("*", "/", "%", "-") AndAlso IsAtom(L(e + 2))
                    e += 2
                End While
                terms.Add(L.GetRange(j + 1, e - j))
                j = e + 1
            End While
            If terms.Count >= 2 AndAlso terms.Any(Function(t) t.Count = 1 AndAlso t(0).Str) Then
                Dim c = Raw("CONCAT(" & String.Join(", ", terms.Select(Function(t) Emit(t))) & ")", True, L.GetRange(s, j - s))
                L.RemoveRange(s, j - s)
                L.Insert(s, c)
                i = s + 1
            Else
                i = j + 1
            End If
        End While
    End Sub

    ' DELETE t, TOP n, WITH (NOLOCK) and the old outer joins.
    Private Sub Shapes(L As List(Of Node))
        For i = L.Count - 1 To 0 Step -1
            If L(i).Kind = "r"c AndAlso L(i).Text.Replace(" ", "").ToUpperInvariant() = "(NOLOCK)" Then
                L.RemoveAt(i)
                If i > 0 AndAlso L(i - 1).Is_("WITH") Then L.RemoveAt(i - 1)
            End If
        Next
        If L.Count >= 2 AndAlso L(0).Is_("DELETE") AndAlso Not L(1).Is_("FROM") AndAlso (L.Count < 3 OrElse Not L(2).Is_("FROM")) Then
            L.Insert(1, New Node With {.Kind = "w"c, .Text = "FROM"})
        End If
        UnionOrderBy(L)
        Dim k = 0
        While k < L.Count
            If L(k).Is_("SELECT") Then StarAfterColumns(L, k)
            If L(k).Is_("SELECT") Then
                Dim e = k + 1
                While e < L.Count AndAlso Not L(e).Is_("UNION")
                    e += 1
                End While
                Dim j = k + 1
                If j < L.Count AndAlso L(j).Is_("DISTINCT", "ALL") Then j += 1
                If j + 1 < L.Count AndAlso L(j).Is_("TOP") Then
                    Dim n = L(j + 1)
                    L.RemoveRange(j, 2)
                    e -= 2
                    L.Insert(e, New Node With {.Kind = "r"c, .Text = "LIMIT " & EmitNode(n).Trim("("c, ")"c, " "c)})
                    e += 1
                    If e < L.Count Then ' SELECT TOP n ... UNION: MariaDB wants that SELECT in parentheses
                        L.Insert(e, New Node With {.Kind = "r"c, .Text = ")"})
                        L.Insert(k, New Node With {.Kind = "r"c, .Text = "("})
                        k += 1 : e += 2
                    End If
                End If
                If L.Skip(k).Take(e - k).Any(Function(x) x.IsOp("*=", "=*")) Then
                    Dim seg = OuterJoins(L.GetRange(k, e - k))
                    L.RemoveRange(k, e - k)
                    L.InsertRange(k, seg)
                    e = k + seg.Count
                End If
                k = e
            End If
            k += 1
        End While
    End Sub

    ' SELECT a, * FROM t1 x, t2 y  ->  SELECT a, x.*, y.* (MariaDB takes a bare * only first).
    Private Sub StarAfterColumns(L As List(Of Node), sel As Integer)
        Dim f = L.FindIndex(sel, Function(x) x.Is_("FROM"))
        If f < 0 Then Return
        Dim star = L.FindIndex(sel, f - sel, Function(x) x.IsOp("*"))
        If star < 0 OrElse L(star - 1).Kind <> ","c Then Return
        Dim e = L.FindIndex(f, Function(x) x.Is_("WHERE", "GROUP", "ORDER", "HAVING", "UNION"))
        If e < 0 Then e = L.Count
        Dim names As New List(Of String)
        For Each item In Split(L.GetRange(f + 1, e - f - 1), Function(x) x.Kind = ","c)
            For Each piece In Split(item, Function(x) x.Is_("JOIN"))
                Dim on_ = piece.FindIndex(Function(x) x.Is_("ON"))
                Dim t = If(on_ < 0, piece, piece.GetRange(0, on_))
                While t.Count > 0 AndAlso t.Last().Is_("LEFT", "RIGHT", "INNER", "OUTER", "CROSS", "FULL")
                    t = t.GetRange(0, t.Count - 1)
                End While
                Dim a = AliasOf(t)
                If a IsNot Nothing Then names.Add("`" & a & "`.*")
            Next
        Next
        L(star) = New Node With {.Kind = "r"c, .Text = String.Join(", ", names)}
    End Sub

    ' ... UNION ... ORDER BY x.col: MariaDB wants the column's name or alias from the first SELECT.
    Private Sub UnionOrderBy(L As List(Of Node))
        Dim u = L.FindLastIndex(Function(x) x.Is_("UNION"))
        If u < 0 Then Return
        Dim ob = L.FindIndex(u, Function(x) x.Is_("ORDER"))
        Dim sel = L.FindIndex(Function(x) x.Is_("SELECT"))
        If ob < 0 OrElse sel < 0 Then Return
        Dim f = L.FindIndex(sel, Function(x) x.Is_("FROM"))
        Dim items = Split(L.GetRange(sel + 1, If(f < 0, u, f) - sel - 1), Function(x) x.Kind = ","c)
        For i = ob + 1 To L.Count - 1
            If L(i).Kind <> "m"c OrElse L(i).Kids.Count <> 2 Then Continue For
            Dim text = EmitNode(L(i))
            Dim name = L(i).Kids(1)
            For Each it In items
                If it.Count > 0 AndAlso it(0).Kind = "m"c AndAlso EmitNode(it(0)).Equals(text, StringComparison.OrdinalIgnoreCase) AndAlso it.Count > 1 Then name = it.Last()
            Next
            L(i) = New Node With {.Kind = "q"c, .Text = name.Text}
        Next
    End Sub

    Private Function AliasOf(item As List(Of Node)) As String
        If item.Any(Function(x) x.Is_("JOIN")) OrElse item.Count = 0 Then Return Nothing
        Dim last = item.Last()
        If item.Count = 1 Then
            If last.Kind = "m"c Then Return last.Kids.Last().Text
            Return last.Text
        End If
        Return last.Text
    End Function

    Private Function QualsOf(nodes As IEnumerable(Of Node)) As HashSet(Of String)
        Dim q As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each n In nodes
            q.UnionWith(n.Quals)
        Next
        Return q
    End Function

    ' SELECT ... FROM a, b WHERE a.x *= b.y AND b.z = 1  ->  FROM a LEFT JOIN b ON a.x = b.y AND b.z = 1
    Private Function OuterJoins(seg As List(Of Node)) As List(Of Node)
        Dim f = seg.FindIndex(Function(x) x.Is_("FROM"))
        Dim w = seg.FindIndex(Function(x) x.Is_("WHERE"))
        If f < 0 OrElse w < f Then Return seg
        Dim we = seg.FindIndex(w, Function(x) x.Is_("GROUP", "ORDER", "HAVING") OrElse (x.Kind = "r"c AndAlso x.Text.StartsWith("LIMIT ")))
        If we < 0 Then we = seg.Count
        Dim items = Split(seg.GetRange(f + 1, w - f - 1), Function(x) x.Kind = ","c)
        Dim conj As New List(Of List(Of Node)) From {New List(Of Node)}
        Dim between = False
        For Each n In seg.GetRange(w + 1, we - w - 1)
            If n.Is_("BETWEEN") Then between = True
            If n.Is_("AND") AndAlso Not between Then conj.Add(New List(Of Node)) : Continue For
            If n.Is_("AND") Then between = False
            conj.Last().Add(n)
        Next
        Dim aliases = items.Select(Function(it) AliasOf(it)).ToList()
        Dim ons As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
        Dim rest As New List(Of List(Of Node))
        For Each c In conj
            Dim op = c.FindIndex(Function(x) x.IsOp("*=", "=*"))
            If op < 0 Then rest.Add(c) : Continue For
            Dim nullSide = If(c(op).Text = "*=", c.Skip(op + 1), c.Take(op))
            Dim q = QualsOf(nullSide).FirstOrDefault(Function(a) aliases.Contains(a, StringComparer.OrdinalIgnoreCase))
            If q Is Nothing Then rest.Add(c) : Continue For
            If Not ons.ContainsKey(q) Then ons(q) = New List(Of String)
            ons(q).Add(Emit(c))
        Next
        For Each c In rest.ToList()
            Dim qs = QualsOf(c)
            If qs.Count = 1 AndAlso ons.ContainsKey(qs.First()) AndAlso Not c.Any(Function(x) x.Is_("OR")) Then
                ons(qs.First()).Add(Emit(c))
                rest.Remove(c)
            End If
        Next
        Dim sb As New StringBuilder
        Dim first = True
        For i = 0 To items.Count - 1
            If aliases(i) IsNot Nothing AndAlso ons.ContainsKey(aliases(i)) Then Continue For
            If Not first Then sb.Append(" CROSS JOIN ")
            sb.Append(Emit(items(i)))
            first = False
        Next
        For i = 0 To items.Count - 1
            If aliases(i) Is Nothing OrElse Not ons.ContainsKey(aliases(i)) Then Continue For
            sb.Append(" LEFT JOIN ").Append(Emit(items(i))).Append(" ON ").Append(String.Join(" AND ", ons(aliases(i))))
        Next
        Dim r = seg.GetRange(0, f + 1)
        r.Add(New Node With {.Kind = "r"c, .Text = sb.ToString()})
        If rest.Count > 0 Then
            r.Add(New Node With {.Kind = "w"c, .Text = "WHERE"})
            r.Add(New Node With {.Kind = "r"c, .Text = String.Join(" AND ", rest.Select(Function(c) Emit(c)))})
        End If
        r.AddRange(seg.Skip(we))
        Return r
    End Function

    ' ---- functions ----
    Private Function TypeOf_(nodes As List(Of Node), ByRef len As String, ByRef scale As String) As String
        len = Nothing : scale = Nothing
        Dim name = nodes(0).Text.ToUpperInvariant()
        If nodes.Count > 1 AndAlso nodes(1).Kind = "g"c Then
            Dim a = Split(nodes(1).Kids, Function(x) x.Kind = ","c)
            len = Emit(a(0))
            If a.Count > 1 Then scale = Emit(a(1))
            If len.ToUpperInvariant() = "MAX" Then len = Nothing
        End If
        Return name
    End Function

    Private Function CastTo(expr As String, typeNodes As List(Of Node), style As String) As Node
        Dim len As String = Nothing, scale As String = Nothing
        Select Case TypeOf_(typeNodes, len, scale)
            Case "VARCHAR", "NVARCHAR", "CHAR", "NCHAR", "TEXT", "NTEXT", "SYSNAME"
                Dim fmt As String = Nothing
                Select Case style
                    Case "101" : fmt = "'%m/%d/%Y'"
                    Case "103" : fmt = "'%d/%m/%Y'"
                    Case "104" : fmt = "'%d.%m.%Y'"
                    Case "105" : fmt = "'%d-%m-%Y'"
                    Case "106" : fmt = "'%d %b %Y'"
                    Case "108" : fmt = "'%H:%i:%s'"
                    Case "111" : fmt = "'%Y/%m/%d'"
                    Case "112" : fmt = "'%Y%m%d'"
                    Case "23" : fmt = "'%Y-%m-%d'"
                    Case "20", "120" : fmt = "'%Y-%m-%d %H:%i:%s'"
                End Select
                Dim r As String
                If style = "113" OrElse style = "13" Then
                    r = "CONCAT(DATE_FORMAT(" & expr & ", '%d %b %Y %H:%i:%s:'), LPAD(FLOOR(MICROSECOND(" & expr & ") / 1000), 3, '0'))"
                ElseIf style = "121" OrElse style = "21" Then
                    r = "LEFT(DATE_FORMAT(" & expr & ", '%Y-%m-%d %H:%i:%s.%f'), 23)"
                ElseIf fmt IsNot Nothing Then
                    r = "DATE_FORMAT(" & expr & ", " & fmt & ")"
                Else
                    ' For a date value with no listed style, this plain CAST gives MariaDB's
                    ' yyyy-mm-dd hh:mm:ss text. SQL Server's default style instead gives text that
                    ' reads like 'Jan  1 2000 12:00AM'.
                    Return Raw("CAST(" & expr & " AS CHAR" & If(len Is Nothing, "", "(" & len & ")") & ")", True, {})
                End If
                If len IsNot Nothing Then r = "LEFT(" & r & ", " & len & ")"
                Return Raw(r, True, {})
            Case "INT", "INTEGER", "SMALLINT", "TINYINT", "BIGINT", "BIT"
                Return Raw("CAST(" & expr & " AS SIGNED)", False, {})
            Case "DECIMAL", "NUMERIC"
                Return Raw("CAST(" & expr & " AS DECIMAL(" & If(len, "18") & ", " & If(scale, "0") & "))", False, {})
            Case "MONEY", "SMALLMONEY"
                Return Raw("CAST(" & expr & " AS DECIMAL(19, 4))", False, {})
            Case "FLOAT", "REAL"
                Return Raw("CAST(" & expr & " AS DOUBLE)", False, {})
            Case "DATE" : Return Raw("CAST(" & expr & " AS DATE)", False, {})
            Case "TIME" : Return Raw("CAST(" & expr & " AS TIME)", False, {})
            Case "DATETIME", "SMALLDATETIME", "DATETIME2"
                Select Case style
                    Case "103" : Return Raw("STR_TO_DATE(" & expr & ", '%d/%m/%Y %H:%i:%s')", False, {})
                    Case "101" : Return Raw("STR_TO_DATE(" & expr & ", '%m/%d/%Y %H:%i:%s')", False, {})
                    Case "112" : Return Raw("STR_TO_DATE(" & expr & ", '%Y%m%d')", False, {})
                    Case Nothing, "0", "100"
                        Return Raw("COALESCE(CAST(" & expr & " AS DATETIME(3)), STR_TO_DATE(" & expr & ", '%m/%d/%Y %H:%i:%s'), STR_TO_DATE(" & expr & ", '%b %d %Y %h:%i%p'), STR_TO_DATE(" & expr & ", '%d %b %Y %H:%i:%s'))", False, {})
                End Select
                Return Raw("CAST(" & expr & " AS DATETIME(3))", False, {})
        End Select
        Return Raw("CAST(" & expr & " AS CHAR)", True, {})
    End Function

    Private Function Unit(part As String) As String
        Select Case part.ToUpperInvariant().Trim("'"c)
            Case "YEAR", "YY", "YYYY" : Return "YEAR"
            Case "QUARTER", "QQ", "Q" : Return "QUARTER"
            Case "MONTH", "MM", "M" : Return "MONTH"
            Case "WEEK", "WK", "WW" : Return "WEEK"
            Case "HOUR", "HH" : Return "HOUR"
            Case "MINUTE", "MI", "N" : Return "MINUTE"
            Case "SECOND", "SS", "S" : Return "SECOND"
            ' Any other date part, such as millisecond, is taken as DAY. DATEADD(ms, 5, d)
            ' therefore adds five days here, where SQL Server adds five milliseconds.
            Case Else : Return "DAY"
        End Select
    End Function

    Private Function Func(nameNode As Node, argNodes As List(Of Node)) As Node
        Dim name = If(nameNode.Kind = "m"c, nameNode.Kids.Last().Text, nameNode.Text).ToUpperInvariant()
        Dim rawArgs = If(argNodes.Count = 0, New List(Of List(Of Node)), Split(argNodes, Function(x) x.Kind = ","c))
        Dim xs = rawArgs.Select(Function(x) TranslateLevel(x)).ToList()
        Dim a = xs.Select(Function(x) Emit(x)).ToList()
        Dim all = xs.SelectMany(Function(x) x).ToList()
        Dim anyStr = xs.Any(Function(x) x.Count = 1 AndAlso x(0).Str)
        Dim R = Function(text As String, str As Boolean) Raw(text, str, all)
        Select Case name
            Case "ISNULL" : Return R("IFNULL(" & String.Join(", ", a) & ")", anyStr)
            Case "GETDATE", "SYSDATETIME" : Return R("NOW(3)", False)
            Case "GETUTCDATE" : Return R("UTC_TIMESTAMP(3)", False)
            Case "LEN" : Return R("CHAR_LENGTH(RTRIM(" & a(0) & "))", False)
            Case "DATALENGTH" : Return R("LENGTH(" & a(0) & ")", False)
            Case "CHARINDEX" : Return R("LOCATE(" & String.Join(", ", a) & ")", False)
            Case "NEWID" : Return R("UUID()", True)
            Case "REPLICATE" : Return R("REPEAT(" & String.Join(", ", a) & ")", True)
            ' SQL Server's ISNUMERIC also accepts text such as '1e5' or '$5', and this pattern
            ' rejects both. ISNUMERIC('1e5') is 0 here and 1 on SQL Server.
            Case "ISNUMERIC" : Return R("(" & a(0) & " REGEXP '^[-+]?[0-9]*[.]?[0-9]+$')", False)
            Case "SUBSTRING", "REPLACE", "LTRIM", "RTRIM", "UPPER", "LOWER", "LEFT", "RIGHT", "SPACE", "CHAR", "NCHAR", "CONCAT", "REVERSE"
                Return R(If(name = "NCHAR", "CHAR", name) & "(" & String.Join(", ", a) & ")", True)
            Case "STR"
                Dim len = If(a.Count > 1, a(1), "10"), dec = If(a.Count > 2, a(2), "0")
                Dim v = "CAST(ROUND(" & a(0) & ", " & dec & ") AS DECIMAL(65, " & dec & "))"
                Return R("IF(CHAR_LENGTH(" & v & ") > " & len & ", REPEAT('*', " & len & "), LPAD(" & v & ", " & len & ", ' '))", True)
            Case "CONVERT"
                Dim c = CastTo(a(1), rawArgs(0), If(a.Count > 2, a(2).Trim(), Nothing))
                c.Quals.UnionWith(QualsOf(all))
                Return c
            Case "CAST"
                Dim asAt = argNodes.FindLastIndex(Function(x) x.Is_("AS"))
                Dim c = CastTo(Emit(TranslateLevel(argNodes.GetRange(0, asAt))), argNodes.Skip(asAt + 1).ToList(), Nothing)
                c.Quals.UnionWith(QualsOf(TranslateLevel(argNodes.GetRange(0, asAt))))
                Return c
            Case "DATEADD"
                Return R("DATE_ADD(CAST(" & a(2) & " AS DATETIME(3)), INTERVAL (" & a(1) & ") " & Unit(a(0)) & ")", False)
            Case "DATEDIFF"
                Select Case Unit(a(0))
                    Case "DAY" : Return R("DATEDIFF(" & a(2) & ", " & a(1) & ")", False)
                    Case "MONTH" : Return R("PERIOD_DIFF(DATE_FORMAT(" & a(2) & ", '%Y%m'), DATE_FORMAT(" & a(1) & ", '%Y%m'))", False)
                    Case "YEAR" : Return R("(YEAR(" & a(2) & ") - YEAR(" & a(1) & "))", False)
                    ' TIMESTAMPDIFF counts whole elapsed units, while SQL Server's DATEDIFF counts
                    ' unit boundaries crossed. Hours between 10:59 and 11:00 give 0 here and 1 on
                    ' SQL Server.
                    Case Else : Return R("TIMESTAMPDIFF(" & Unit(a(0)) & ", " & a(1) & ", " & a(2) & ")", False)
                End Select
            Case "DATEPART", "DATENAME"
                Select Case a(0).ToUpperInvariant()
                    Case "DW", "WEEKDAY" : Return R("DAYOFWEEK(" & a(1) & ")", False)
                    Case "DY", "DAYOFYEAR" : Return R("DAYOFYEAR(" & a(1) & ")", False)
                End Select
                ' DATENAME gives the same number as DATEPART here, for example 1 for January,
                ' where SQL Server returns the name of the month or weekday.
                Return R(Unit(a(0)) & "(" & a(1) & ")", False)
        End Select
        Dim fname = If(nameNode.Kind = "m"c, NameText(nameNode), nameNode.Text)
        Return R(fname & "(" & String.Join(", ", a) & ")", False)
    End Function
End Module
