' Stand-in for Microsoft SQL Server: the T-SQL side. Tokens of T-SQL text, their translation to
' SQLite's dialect (TOP, ISNULL, GETDATE, N'' literals, [brackets], dbo., NOLOCK, CONVERT/CAST,
' DATEADD/DATEDIFF, NEWID, LEN, + on text, ...) and the scalar functions SQLite lacks.
Imports System.Globalization
Imports System.Text.RegularExpressions

Public Class Tok
    ''' <summary>W word, Q quoted identifier, S string, N number, V variable, P punctuation.</summary>
    Public Kind As Char
    Public Text As String
    Public Pos As Integer

    Public Sub New(kind As Char, text As String, Optional pos As Integer = 0)
        Me.Kind = kind : Me.Text = text : Me.Pos = pos
    End Sub

    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> "W"c Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsP(s As String) As Boolean
        Return Kind = "P"c AndAlso Text = s
    End Function

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Public Module TSql
    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim t As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim start = i
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf(0) : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                i += 1
                Dim sb As New StringBuilder
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                i += 1
                t.Add(New Tok("S"c, sb.ToString(), start))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim e = sql.IndexOf(close, i + 1)
                If e < 0 Then e = n
                t.Add(New Tok("Q"c, sql.Substring(i + 1, e - i - 1), start))
                i = e + 1
            ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                i += 2
                While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                t.Add(New Tok("N"c, "X'" & sql.Substring(start + 2, i - start - 2) & "'", start))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                t.Add(New Tok("N"c, sql.Substring(start, i - start), start))
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c) : i += 1 : End While
                t.Add(New Tok(If(c = "@"c, "V"c, "W"c), sql.Substring(start, i - start), start))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "!<" OrElse two = "!>" OrElse two = "||" OrElse two = "+=" OrElse two = "-=" Then
                    t.Add(New Tok("P"c, two, start)) : i += 2
                Else
                    t.Add(New Tok("P"c, c.ToString(), start)) : i += 1
                End If
            End If
        End While
        Return t
    End Function

    ''' <summary>Index of the ')' that closes the '(' at open.</summary>
    Public Function CloseOf(t As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For k = open To t.Count - 1
            If t(k).IsP("(") Then d += 1
            If t(k).IsP(")") Then
                d -= 1
                If d = 0 Then Return k
            End If
        Next
        Return t.Count - 1
    End Function

    ''' <summary>Splits tokens at the commas that stand outside parentheses.</summary>
    Public Function SplitCommas(t As List(Of Tok)) As List(Of List(Of Tok))
        Dim parts As New List(Of List(Of Tok)) From {New List(Of Tok)}
        Dim d = 0
        For Each k In t
            If k.IsP("(") Then d += 1
            If k.IsP(")") Then d -= 1
            If d = 0 AndAlso k.IsP(",") Then parts.Add(New List(Of Tok)) Else parts(parts.Count - 1).Add(k)
        Next
        If parts.Count = 1 AndAlso parts(0).Count = 0 Then parts.Clear()
        Return parts
    End Function

    Public Function Quote(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Private ReadOnly TextFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTRING", "LEFT", "RIGHT", "REPLACE", "REPLICATE", "SPACE", "STR", "CHAR", "NCHAR"}
    Private ReadOnly TextTypes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname"}
    Private ReadOnly NoArgFunctions As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"GETDATE", "getdate"}, {"GETUTCDATE", "getutcdate"}, {"SYSDATETIME", "getdate"}, {"NEWID", "newid"}, {"HOST_NAME", "host_name"}}
    Private ReadOnly Renamed As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"ISNULL", "IFNULL"}, {"SUBSTRING", "substr"}}
    Private ReadOnly Dispatched As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "LEN", "CHARINDEX", "LEFT", "RIGHT", "REPLICATE", "SPACE", "STR", "FLOOR", "CEILING", "POWER", "SQRT",
        "ISNUMERIC", "YEAR", "MONTH", "DAY", "DB_NAME", "SERVERPROPERTY", "STUFF", "CONVERT", "DATEADD", "DATEDIFF", "DATEPART", "DATENAME", "DATALENGTH"}
    Private ReadOnly Hints As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "NOLOCK", "ROWLOCK", "UPDLOCK", "READPAST", "HOLDLOCK", "READUNCOMMITTED", "TABLOCK", "TABLOCKX", "PAGLOCK", "INDEX"}
    Private ReadOnly ChainEnds As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "FROM", "WHERE", "AS", "AND", "OR", "THEN", "ELSE", "WHEN", "END", "ORDER", "GROUP", "HAVING", "SELECT", "SET", "VALUES", "LIKE", "ON", "IS", "IN", "BETWEEN", "NOT", "UNION"}

    ''' <summary>(SELECT a + b FROM ... FOR XML PATH('')) joins the rows' values: group_concat.</summary>
    Private Function RewriteForXml(src As List(Of Tok)) As List(Of Tok)
        Dim t As New List(Of Tok)(src)
        Dim i = t.FindIndex(Function(x) x.IsWord("FOR"))
        While i > 0 AndAlso i + 2 < t.Count
            If t(i + 1).IsWord("XML") AndAlso t(i + 2).IsWord("PATH") Then
                Dim close = CloseOf(t, i + 3)
                t.RemoveRange(i, close - i + 1)
                Dim d = 0, open = i - 1
                While open >= 0 AndAlso Not (t(open).IsP("(") AndAlso d = 0)
                    If t(open).IsP(")") Then d += 1
                    If t(open).IsP("(") Then d -= 1
                    open -= 1
                End While
                Dim sel = open + 1
                d = 0
                Dim from = -1
                For k = sel + 1 To i - 1
                    If t(k).IsP("(") Then d += 1
                    If t(k).IsP(")") Then d -= 1
                    If d = 0 AndAlso t(k).IsWord("FROM") Then from = k : Exit For
                Next
                If from > 0 AndAlso t(sel).IsWord("SELECT") Then
                    t.InsertRange(from, {New Tok("P"c, ","), New Tok("S"c, ""), New Tok("P"c, ")")})
                    t.InsertRange(sel + 1, {New Tok("W"c, "group_concat"), New Tok("P"c, "(")})
                End If
            End If
            i = t.FindIndex(i + 1, Function(x) x.IsWord("FOR"))
        End While
        Return t
    End Function

    ''' <summary>Rewrites CAST(x AS type) as CONVERT(type, x).</summary>
    Private Function RewriteCasts(src As List(Of Tok)) As List(Of Tok)
        Dim t As New List(Of Tok)(src)
        For i = 0 To t.Count - 2
            If t(i).IsWord("CAST") AndAlso t(i + 1).IsP("(") Then
                Dim close = CloseOf(t, i + 1)
                Dim d = 0
                For a = i + 2 To close - 1
                    If t(a).IsP("(") Then d += 1
                    If t(a).IsP(")") Then d -= 1
                    If d = 0 AndAlso t(a).IsWord("AS") Then
                        Dim repl As New List(Of Tok) From {New Tok("W"c, "CONVERT"), New Tok("P"c, "(")}
                        repl.AddRange(t.GetRange(a + 1, close - a - 1))
                        repl.Add(New Tok("P"c, ","))
                        repl.AddRange(t.GetRange(i + 2, a - i - 2))
                        repl.Add(New Tok("P"c, ")"))
                        t.RemoveRange(i, close - i + 1)
                        t.InsertRange(i, repl)
                        Exit For
                    End If
                Next
            End If
        Next
        Return t
    End Function

    ''' <summary>
    ''' UPDATE x SET a.c = ... FROM T x JOIN U y ON ... WHERE ...: SQLite names the target table
    ''' after UPDATE, keeps it out of FROM and takes unqualified columns after SET.
    ''' </summary>
    Public Function RewriteUpdate(t As List(Of Tok)) As List(Of Tok)
        Dim setAt = -1, fromAt = -1, whereAt = -1, d = 0
        For i = 1 To t.Count - 1
            If t(i).IsP("(") Then d += 1
            If t(i).IsP(")") Then d -= 1
            If d <> 0 Then Continue For
            If setAt < 0 AndAlso t(i).IsWord("SET") Then setAt = i
            If setAt > 0 AndAlso fromAt < 0 AndAlso whereAt < 0 AndAlso t(i).IsWord("FROM") Then fromAt = i
            If setAt > 0 AndAlso whereAt < 0 AndAlso t(i).IsWord("WHERE") Then whereAt = i
        Next
        If setAt < 0 Then Return t
        Dim target = t.GetRange(1, setAt - 1)
        Dim assigns As New List(Of Tok)
        For Each part In SplitCommas(t.GetRange(setAt + 1, If(fromAt > 0, fromAt, If(whereAt > 0, whereAt, t.Count)) - setAt - 1))
            If part.Count > 3 AndAlso part(1).IsP(".") AndAlso part(3).IsP("=") Then part.RemoveRange(0, 2)
            If assigns.Count > 0 Then assigns.Add(New Tok("P"c, ","))
            assigns.AddRange(part)
        Next
        Dim cond = If(whereAt > 0, t.GetRange(whereAt + 1, t.Count - whereAt - 1), New List(Of Tok))
        Dim from = If(fromAt > 0, t.GetRange(fromAt + 1, If(whereAt > 0, whereAt, t.Count) - fromAt - 1), New List(Of Tok))
        If target.Count = 1 AndAlso from.Count > 0 AndAlso (from(0).Kind = "W"c OrElse from(0).Kind = "Q"c) Then
            ' When the target is the first table of FROM ("T x"), it moves after UPDATE, and the
            ' ON of the join that follows it joins the WHERE.
            Dim aliasAt = 0
            If from.Count > 1 AndAlso (from(1).Kind = "W"c OrElse from(1).Kind = "Q"c) AndAlso Not from(1).IsWord("INNER", "LEFT", "RIGHT", "JOIN", "ON", "WITH", "CROSS", "FULL", "OUTER") Then
                aliasAt = If(from(1).IsWord("AS"), 2, 1)
            End If
            If String.Equals(from(aliasAt).Text, target(0).Text, StringComparison.OrdinalIgnoreCase) Then
                target = New List(Of Tok) From {from(0), New Tok("W"c, "AS"), from(aliasAt)}
                from.RemoveRange(0, aliasAt + 1)
                If from.Count > 0 AndAlso from(0).IsP(",") Then
                    from.RemoveAt(0)
                ElseIf from.Count > 0 Then
                    While from.Count > 0 AndAlso from(0).IsWord("INNER", "LEFT", "OUTER", "JOIN") : from.RemoveAt(0) : End While
                    Dim onAt = from.FindIndex(Function(x) x.IsWord("ON"))
                    If onAt > 0 Then
                        Dim endAt = from.FindIndex(onAt, Function(x) x.IsWord("JOIN", "INNER", "LEFT", "RIGHT", "CROSS"))
                        If endAt < 0 Then endAt = from.Count
                        Dim onCond = from.GetRange(onAt + 1, endAt - onAt - 1)
                        from.RemoveRange(onAt, endAt - onAt)
                        cond = If(cond.Count = 0, onCond, Wrap(onCond).Concat({New Tok("W"c, "AND")}).Concat(Wrap(cond)).ToList())
                    End If
                End If
            End If
        End If
        Dim r As New List(Of Tok) From {t(0)}
        r.AddRange(target) : r.Add(New Tok("W"c, "SET")) : r.AddRange(assigns)
        If from.Count > 0 Then r.Add(New Tok("W"c, "FROM")) : r.AddRange(from)
        If cond.Count > 0 Then r.Add(New Tok("W"c, "WHERE")) : r.AddRange(cond)
        Return r
    End Function

    Private Function Wrap(t As List(Of Tok)) As List(Of Tok)
        Dim r As New List(Of Tok) From {New Tok("P"c, "(")}
        r.AddRange(t) : r.Add(New Tok("P"c, ")"))
        Return r
    End Function

    ''' <summary>Drops the database and schema parts of names: TouchPOS.dbo.X, master..X, dbo.X, sys.X.</summary>
    Private Function StripPrefixes(t As List(Of Tok), funcs As Dictionary(Of String, Routine)) As List(Of Tok)
        Dim o As New List(Of Tok)
        Dim i = 0
        While i < t.Count
            Dim k = t(i)
            If (k.Kind = "W"c OrElse k.Kind = "Q"c) AndAlso i + 1 < t.Count AndAlso t(i + 1).IsP(".") Then
                Dim parts As New List(Of Tok) From {k}
                Dim j = i + 1
                While j < t.Count AndAlso t(j).IsP(".")
                    If j + 1 < t.Count AndAlso (t(j + 1).Kind = "W"c OrElse t(j + 1).Kind = "Q"c OrElse t(j + 1).IsP("*")) Then
                        parts.Add(t(j + 1)) : j += 2
                    ElseIf j + 1 < t.Count AndAlso t(j + 1).IsP(".") Then
                        parts.Add(New Tok("W"c, "dbo")) : j += 1
                    Else
                        Exit While
                    End If
                End While
                Dim schema = parts(0).Text.ToLowerInvariant()
                If parts.Count >= 3 OrElse (parts.Count = 2 AndAlso (schema = "dbo" OrElse schema = "sys")) Then
                    o.Add(parts(parts.Count - 1))
                Else
                    o.AddRange(t.GetRange(i, j - i))
                End If
                i = j
            Else
                o.Add(k) : i += 1
            End If
        End While
        Return o
    End Function

    ''' <summary>
    ''' Marks the '+' tokens that join text: those of a chain with a text operand (a string, a text
    ''' column, a text function or variable) and no number operand (a number, a numeric column or
    ''' variable), since SQL Server adds when a number takes part.
    ''' </summary>
    Private Function ConcatPluses(t As List(Of Tok), vars As Dictionary(Of String, Object), kinds As Dictionary(Of String, Char)) As HashSet(Of Integer)
        Dim result As New HashSet(Of Integer)
        Dim pluses As New Stack(Of List(Of Integer))
        Dim texty As New Stack(Of Boolean)
        Dim numeric As New Stack(Of Boolean)
        Dim open = Sub()
                       pluses.Push(New List(Of Integer)) : texty.Push(False) : numeric.Push(False)
                   End Sub
        Dim finish = Sub()
                         If texty.Peek() AndAlso Not numeric.Peek() Then
                             For Each p In pluses.Peek() : result.Add(p) : Next
                         End If
                         pluses.Peek().Clear()
                         texty.Pop() : texty.Push(False)
                         numeric.Pop() : numeric.Push(False)
                     End Sub
        open()
        For i = 0 To t.Count - 1
            Dim k = t(i)
            Dim isCall = i + 1 < t.Count AndAlso t(i + 1).IsP("(")
            Dim isColumn = (k.Kind = "W"c OrElse k.Kind = "Q"c) AndAlso Not isCall AndAlso Not (i + 1 < t.Count AndAlso t(i + 1).IsP("."))
            Dim kind = If(isColumn AndAlso kinds.ContainsKey(k.Text), kinds(k.Text), " "c)
            Dim value As Object = Nothing
            If k.Kind = "V"c AndAlso vars IsNot Nothing Then vars.TryGetValue(k.Text, value)
            If k.Kind = "S"c OrElse kind = "T"c OrElse TypeOf value Is String OrElse
                (k.Kind = "W"c AndAlso isCall AndAlso (TextFunctions.Contains(k.Text) OrElse (k.IsWord("CONVERT") AndAlso i + 2 < t.Count AndAlso TextTypes.Contains(t(i + 2).Text)))) Then
                texty.Pop() : texty.Push(True)
            End If
            If k.Kind = "N"c OrElse kind = "N"c OrElse TypeOf value Is Long OrElse TypeOf value Is Double Then
                numeric.Pop() : numeric.Push(True)
            End If
            If k.IsP("(") Then
                open()
            ElseIf k.IsP(")") Then
                finish()
                If pluses.Count > 1 Then pluses.Pop() : texty.Pop() : numeric.Pop()
            ElseIf k.IsP("+") Then
                ' A unary plus (after an operator, a comma or an opening bracket) joins nothing.
                If i > 0 AndAlso Not (t(i - 1).Kind = "P"c AndAlso Not t(i - 1).IsP(")")) Then pluses.Peek().Add(i)
            ElseIf k.IsP(",") OrElse k.IsP("=") OrElse k.IsP("<") OrElse k.IsP(">") OrElse k.IsP("<>") OrElse k.IsP("!=") OrElse k.IsP("<=") OrElse k.IsP(">=") OrElse (k.Kind = "W"c AndAlso ChainEnds.Contains(k.Text)) Then
                finish()
            End If
        Next
        While pluses.Count > 0
            finish()
            pluses.Pop() : texty.Pop() : numeric.Pop()
        End While
        Return result
    End Function

    Private Function TypeText(t As List(Of Tok), ByRef i As Integer) As String
        Dim s = t(i).Text : i += 1
        If i < t.Count AndAlso t(i).IsP("(") Then
            Dim close = CloseOf(t, i)
            s &= "(" & String.Join(",", t.GetRange(i + 1, close - i - 1).Where(Function(x) Not x.IsP(",")).Select(Function(x) x.Text)) & ")"
            i = close + 1
        End If
        Return s
    End Function

    ''' <summary>Translates T-SQL tokens into SQLite text; the database's own scalar functions are expanded in place.</summary>
    Public Function Translate(src As List(Of Tok), db As Database, vars As Dictionary(Of String, Object)) As String
        Dim funcs = db.Funcs
        Dim t = StripPrefixes(RewriteForXml(RewriteCasts(src)), funcs)
        Dim concat = If(t.Any(Function(x) x.IsP("+")), ConcatPluses(t, vars, db.ColumnKinds()), New HashSet(Of Integer))
        Dim o As New List(Of String)
        Dim limits As New Dictionary(Of Integer, String)
        Dim depth = 0
        Dim createTable = t.Count > 1 AndAlso t(0).IsWord("CREATE") AndAlso t(1).IsWord("TABLE")
        Dim i = 0
        While i < t.Count
            Dim k = t(i)
            Dim nx = If(i + 1 < t.Count, t(i + 1), New Tok("P"c, ""))
            Select Case k.Kind
                Case "S"c
                    o.Add(Quote(Values.NormalizeDateLiteral(k.Text)))
                Case "N"c
                    o.Add(k.Text)
                Case "V"c
                    Select Case k.Text.ToUpperInvariant()
                        Case "@@IDENTITY" : o.Add("last_insert_rowid()")
                        ' @@SPID is always 1 here, whatever the connection. SQL Server gives each
                        ' session its own id.
                        Case "@@SPID" : o.Add("1")
                        ' SQLite's changes() counts only the rows changed by the last INSERT,
                        ' UPDATE or DELETE, so after a SELECT this does not give the rows read.
                        ' SQL Server's @@ROWCOUNT also counts the rows a SELECT returns.
                        Case "@@ROWCOUNT" : o.Add("changes()")
                        ' Both are fixed at 0 here. SQL Server gives the error number of the last
                        ' statement and the count of open transactions.
                        Case "@@ERROR", "@@TRANCOUNT" : o.Add("0")
                        ' This is a fixed text. SQL Server returns its own version, build and
                        ' operating system.
                        Case "@@VERSION" : o.Add("'SQL Server stand-in on SQLite'")
                        ' The name is fixed here. SQL Server reports the server's own name, with
                        ' the instance name added for a named instance.
                        Case "@@SERVERNAME" : o.Add("'127.0.0.1'")
                        Case "@@SERVICENAME" : o.Add("'MSSQLSERVER'")
                        Case Else : o.Add(k.Text.ToLowerInvariant())
                    End Select
                Case "P"c
                    If k.IsP("(") AndAlso nx.Kind = "W"c AndAlso Hints.Contains(nx.Text) AndAlso i > 0 AndAlso (t(i - 1).Kind = "W"c OrElse t(i - 1).Kind = "Q"c) Then
                        i = CloseOf(t, i) + 1 : Continue While
                    ElseIf k.IsP("(") Then
                        depth += 1 : o.Add("(")
                    ElseIf k.IsP(")") Then
                        If limits.ContainsKey(depth) Then o.Add("LIMIT " & limits(depth)) : limits.Remove(depth)
                        depth -= 1 : o.Add(")")
                    ElseIf k.IsP("+") AndAlso concat.Contains(i) Then
                        o.Add("||")
                    ElseIf k.IsP(";") Then
                        ' statements are run one at a time
                    Else
                        o.Add(k.Text)
                    End If
                Case "W"c, "Q"c
                    If k.Kind = "Q"c AndAlso createTable AndAlso depth = 1 AndAlso i > 0 AndAlso (t(i - 1).Kind = "W"c OrElse t(i - 1).Kind = "Q"c) Then
                        k = New Tok("W"c, k.Text) : t(i) = k
                    End If
                    If k.Kind = "Q"c Then o.Add(Name(k)) : i += 1 : Continue While
                    Dim w = k.Text.ToUpperInvariant()
                    If nx.IsP("(") AndAlso funcs.ContainsKey(k.Text) Then
                        ' The database's own scalar functions are expanded in place.
                        Dim close = CloseOf(t, i + 1)
                        Dim args = SplitCommas(t.GetRange(i + 2, close - i - 2))
                        Dim f = funcs(k.Text)
                        Dim body As New List(Of Tok)
                        For Each b In f.Body
                            Dim idx = f.Params.FindIndex(Function(p) String.Equals(p.Name, b.Text, StringComparison.OrdinalIgnoreCase))
                            If b.Kind = "V"c AndAlso idx >= 0 AndAlso idx < args.Count Then
                                body.Add(New Tok("P"c, "(")) : body.AddRange(args(idx)) : body.Add(New Tok("P"c, ")"))
                            Else
                                body.Add(b)
                            End If
                        Next
                        o.Add("(" & Translate(body, db, vars) & ")")
                        i = close + 1 : Continue While
                    End If
                    If nx.IsP("(") AndAlso (w = "OBJECT_ID" OrElse w = "OBJECTPROPERTY" OrElse w = "SCOPE_IDENTITY") Then
                        ' Objects are looked up in the view "objects" (tables, views and routines).
                        Dim close = CloseOf(t, i + 1)
                        Dim args = SplitCommas(t.GetRange(i + 2, close - i - 2)).Select(Function(a) Translate(a, db, vars)).ToList()
                        If w = "SCOPE_IDENTITY" Then
                            o.Add("last_insert_rowid()")
                        ElseIf w = "OBJECT_ID" Then
                            o.Add("(SELECT object_id FROM objects WHERE name = tsql('basename', " & args(0) & "))")
                        Else
                            o.Add("(SELECT CASE lower(" & args(1) & ") WHEN 'isusertable' THEN type = 'U' WHEN 'isprocedure' THEN type = 'P' WHEN 'isview' THEN type = 'V' END FROM objects WHERE object_id = " & args(0) & ")")
                        End If
                        i = close + 1 : Continue While
                    End If
                    If nx.IsP("(") AndAlso NoArgFunctions.ContainsKey(w) Then
                        o.Add("tsql('" & NoArgFunctions(w) & "')") : i = CloseOf(t, i + 1) + 1 : Continue While
                    End If
                    If w = "CURRENT_TIMESTAMP" Then o.Add("tsql('getdate')") : i += 1 : Continue While
                    If nx.IsP("(") AndAlso Renamed.ContainsKey(w) Then o.Add(Renamed(w)) : i += 1 : Continue While
                    If nx.IsP("(") AndAlso Dispatched.Contains(w) Then
                        o.Add("tsql(") : o.Add(Quote(w.ToLowerInvariant())) : depth += 1
                        i += 2
                        If w = "CONVERT" OrElse w.StartsWith("DATE") AndAlso w <> "DATALENGTH" Then
                            o.Add(",") : o.Add(Quote(TypeText(t, i)))
                            If i < t.Count AndAlso t(i).IsP(",") Then o.Add(",") : i += 1
                        ElseIf Not t(i).IsP(")") Then
                            o.Add(",")
                        End If
                        Continue While
                    End If
                    If createTable AndAlso w = "DEFAULT" AndAlso (nx.IsWord("CURRENT_TIMESTAMP") OrElse (nx.Kind = "W"c AndAlso i + 2 < t.Count AndAlso t(i + 2).IsP("("))) Then
                        ' SQLite takes a function as a column's default only in parentheses: DEFAULT GETDATE().
                        Dim last = If(nx.IsWord("CURRENT_TIMESTAMP"), i + 1, CloseOf(t, i + 2))
                        o.Add("DEFAULT (" & Translate(t.GetRange(i + 1, last - i), db, vars) & ")")
                        i = last + 1 : Continue While
                    End If
                    Select Case w
                        Case "TOP"
                            i += 1
                            Dim n As String
                            If t(i).IsP("(") Then
                                Dim close = CloseOf(t, i)
                                n = Translate(t.GetRange(i + 1, close - i - 1), db, vars) : i = close + 1
                            Else
                                n = t(i).Text.ToLowerInvariant() : i += 1
                            End If
                            ' TOP n PERCENT sets no LIMIT at all, so every row comes back. SQL
                            ' Server returns that percentage of the rows.
                            If i < t.Count AndAlso t(i).IsWord("PERCENT") Then i += 1 Else limits(depth) = n
                            Continue While
                        Case "WITH"
                            If nx.IsP("(") AndAlso i + 2 < t.Count AndAlso t(i + 2).Kind = "W"c AndAlso Hints.Contains(t(i + 2).Text) Then
                                i = CloseOf(t, i + 1) + 1 : Continue While
                            End If
                        Case "DELETE"
                            If Not nx.IsWord("FROM") Then o.Add("DELETE FROM") : i += 1 : Continue While
                        Case "INSERT"
                            If Not nx.IsWord("INTO") Then o.Add("INSERT INTO") : i += 1 : Continue While
                        Case "CLUSTERED", "NONCLUSTERED"
                            i += 1 : Continue While
                        Case "ON"
                            If createTable AndAlso depth = 0 Then Exit While
                        Case "INT", "BIGINT"
                            If nx.IsWord("IDENTITY") Then
                                ' The seed and increment of IDENTITY(seed, increment) are skipped
                                ' on the next line. SQL Server starts the values at the seed and
                                ' steps them by the increment.
                                o.Add("INTEGER PRIMARY KEY AUTOINCREMENT")
                                i += 2
                                If i < t.Count AndAlso t(i).IsP("(") Then i = CloseOf(t, i) + 1
                                Continue While
                            End If
                    End Select
                    If createTable AndAlso depth = 1 AndAlso TextTypes.Contains(k.Text) AndAlso i > 0 AndAlso (t(i - 1).Kind = "W"c OrElse t(i - 1).Kind = "Q"c) Then
                        Dim typ = TypeText(t, i)
                        o.Add(typ.Replace("(max)", "").Replace("(MAX)", "") & " COLLATE NOCASE")
                        Continue While
                    End If
                    If createTable AndAlso k.IsWord("max") AndAlso i > 0 AndAlso t(i - 1).IsP("(") Then
                        o.Add("8000") : i += 1 : Continue While
                    End If
                    o.Add(k.Text)
            End Select
            i += 1
        End While
        If limits.ContainsKey(0) Then o.Add("LIMIT " & limits(0))
        Return String.Join(" ", o)
    End Function

    Private Function Name(k As Tok) As String
        If k.Kind = "Q"c Then Return """" & k.Text.Replace("""", """""") & """"
        Return k.Text
    End Function
End Module

''' <summary>T-SQL's scalar functions that SQLite lacks, called as tsql('name', args...).</summary>
<SqliteFunction(Name:="tsql", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class TsqlFunction
    Inherits SqliteFunction

    <ThreadStatic> Public Shared CurrentDatabase As String

    Public Overrides Function Invoke(args As Object()) As Object
        Dim a = args.Skip(1).ToArray()
        Dim isNull = Function(k As Integer) k >= a.Length OrElse a(k) Is Nothing OrElse TypeOf a(k) Is DBNull
        Dim inv = CultureInfo.InvariantCulture
        Select Case CStr(args(0))
            Case "getdate" : Return Values.Canon(DateTime.Now)
            Case "getutcdate" : Return Values.Canon(DateTime.UtcNow)
            Case "newid" : Return Guid.NewGuid().ToString().ToUpperInvariant()
            Case "db_name" : Return CurrentDatabase
            ' This gives the machine name of this process. SQL Server's HOST_NAME gives the
            ' workstation name that the client sent when it connected.
            Case "host_name" : Return Environment.MachineName
            Case "serverproperty"
                ' These product properties answer fixed values, not those of the server actually
                ' running.
                Select Case CStr(a(0)).ToLowerInvariant()
                    Case "productversion" : Return "15.0.2000.5"
                    Case "productlevel" : Return "RTM"
                    Case "edition" : Return "Express Edition (64-bit)"
                    Case "machinename", "servername" : Return Environment.MachineName
                End Select
                Return DBNull.Value
        End Select
        If isNull(0) Then Return DBNull.Value
        Select Case CStr(args(0))
            Case "basename" : Return CStr(a(0)).Split("."c).Last().Trim("["c, "]"c)
            Case "objid" : Return CStr(a(0)).ToLowerInvariant().Aggregate(17L, Function(h, ch) (h * 31 + AscW(ch)) Mod 1000000007L)
            Case "len" : Return CStr(a(0)).TrimEnd(" "c).Length
            ' All text counts two bytes per character here, varchar as well as nvarchar. SQL
            ' Server's DATALENGTH counts one byte per character for varchar in a single-byte code
            ' page.
            Case "datalength" : Return If(TypeOf a(0) Is Byte(), DirectCast(a(0), Byte()).Length, CStr(a(0)).Length * 2)
            Case "charindex"
                If isNull(1) Then Return DBNull.Value
                Dim start = If(isNull(2), 0, Math.Max(0, CInt(a(2)) - 1))
                Dim s = CStr(a(1))
                Return If(start > s.Length, 0, s.IndexOf(CStr(a(0)), start, StringComparison.OrdinalIgnoreCase) + 1)
            Case "stuff"
                Dim s = CStr(a(0))
                Dim start = CInt(a(1)) - 1
                If start < 0 OrElse start > s.Length Then Return DBNull.Value
                Return s.Remove(start, Math.Min(CInt(a(2)), s.Length - start)).Insert(start, If(isNull(3), "", CStr(a(3))))
            ' A negative length gives an empty string here. SQL Server's LEFT and RIGHT raise an
            ' error for a negative length.
            Case "left" : Dim s = CStr(a(0)) : Return s.Substring(0, Math.Max(0, Math.Min(s.Length, CInt(a(1)))))
            Case "right" : Dim s = CStr(a(0)) : Dim n = Math.Max(0, Math.Min(s.Length, CInt(a(1)))) : Return s.Substring(s.Length - n)
            ' A negative count gives an empty string here. SQL Server's REPLICATE returns NULL for
            ' it.
            Case "replicate" : Return String.Concat(Enumerable.Repeat(CStr(a(0)), Math.Max(0, CInt(a(1)))))
            ' A negative count gives an empty string here. SQL Server's SPACE returns NULL for it.
            Case "space" : Return New String(" "c, Math.Max(0, CInt(a(0))))
            Case "str"
                Dim s = Math.Round(Convert.ToDouble(a(0), inv), If(isNull(2), 0, CInt(a(2)))).ToString("F" & If(isNull(2), 0, CInt(a(2))), inv)
                ' PadLeft never shortens the text, so a number wider than the length comes back
                ' whole. SQL Server's STR returns asterisks instead: STR(12345, 3) gives '12345'
                ' here but '***' on SQL Server.
                Return s.PadLeft(If(isNull(1), 10, CInt(a(1))))
            Case "floor" : Return Math.Floor(Convert.ToDouble(a(0), inv))
            Case "ceiling" : Return Math.Ceiling(Convert.ToDouble(a(0), inv))
            Case "power" : Return Math.Pow(Convert.ToDouble(a(0), inv), Convert.ToDouble(a(1), inv))
            Case "sqrt" : Return Math.Sqrt(Convert.ToDouble(a(0), inv))
            Case "isnumeric" : Dim d As Double : Return If(Double.TryParse(Convert.ToString(a(0), inv), NumberStyles.Any, inv, d), 1, 0)
            Case "year" : Return Values.ToDate(a(0)).Year
            Case "month" : Return Values.ToDate(a(0)).Month
            Case "day" : Return Values.ToDate(a(0)).Day
            Case "convert" : Return If(isNull(1), DBNull.Value, Values.ConvertTo(CStr(a(0)), a(1), If(isNull(2), -1, CInt(a(2)))))
            Case "dateadd"
                If isNull(1) OrElse isNull(2) Then Return DBNull.Value
                Return Values.Canon(Values.DateAdd(CStr(a(0)), Convert.ToDouble(a(1), inv), Values.ToDate(a(2))))
            Case "datediff"
                If isNull(1) OrElse isNull(2) Then Return DBNull.Value
                Return Values.DateDiff(CStr(a(0)), Values.ToDate(a(1)), Values.ToDate(a(2)))
            Case "datepart", "datename"
                If isNull(1) Then Return DBNull.Value
                Return Values.DatePart(CStr(a(0)), Values.ToDate(a(1)), CStr(args(0)) = "datename")
        End Select
        Throw New NotSupportedException("function " & CStr(args(0)))
    End Function
End Class

''' <summary>Conversions between SQL Server's values and the ones stored in SQLite.</summary>
Public Module Values
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly DateLiteral As New Regex("^\s*\d{4}-\d{1,2}-\d{1,2}(\s+|T)?(\d{1,2}:\d{1,2}(:\d{1,2}(\.\d{1,7})?)?)?\s*$")
    Private ReadOnly CanonDate As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}\.\d{3}$")
    Private ReadOnly DateFormats As String() = {"yyyy-M-d H:m:s.FFFFFFF", "yyyy-M-d H:m:s", "yyyy-M-d H:m", "yyyy-M-d", "yyyy-M-dTH:m:s.FFFFFFF", "yyyy-M-dTH:m:s", "yyyyMMdd", "yyyyMMdd H:m:s", "M/d/yyyy", "M/d/yyyy H:m:s", "M/d/yyyy h:m:s tt", "MMM d yyyy h:mmtt", "H:m:s"}

    ''' <summary>Dates are stored as text in one form, so that they compare and sort as text.</summary>
    Public Function Canon(d As DateTime) As String
        ' SQL Server keeps a datetime to 1/300 s. Kept the same way, a value read back and sent
        ' again (as TableAdapters do for their original values) finds its row.
        Dim n = Math.Round(d.TimeOfDay.Ticks / (TimeSpan.TicksPerSecond / 300.0))
        Return d.Date.AddTicks(CLng(Math.Floor(n * TimeSpan.TicksPerSecond / 300.0))).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Public Function NormalizeDateLiteral(s As String) As String
        If Not DateLiteral.IsMatch(s) Then Return s
        Dim d As DateTime
        If DateTime.TryParseExact(s.Trim(), DateFormats, Inv, DateTimeStyles.AllowInnerWhite, d) Then Return Canon(d)
        Return s
    End Function

    Public Function IsCanonDate(s As String) As Boolean
        Return CanonDate.IsMatch(s)
    End Function

    Public Function ToDate(v As Object, Optional style As Integer = -1) As DateTime
        If TypeOf v Is DateTime Then Return DirectCast(v, DateTime)
        If TypeOf v Is Double OrElse TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Decimal Then Return New DateTime(1900, 1, 1).AddDays(Convert.ToDouble(v, Inv))
        Dim s = CStr(v).Trim()
        Dim d As DateTime
        If (style = 103 OrElse style = 104 OrElse style = 105) AndAlso DateTime.TryParseExact(s.Replace("."c, "/"c).Replace("-"c, "/"c), {"d/M/yyyy", "d/M/yyyy H:m:s"}, Inv, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowInnerWhite, d) Then Return d
        Return DateTime.Parse(s, Inv)
    End Function

    Public Function ToBool(v As Object) As Boolean
        If TypeOf v Is Boolean Then Return DirectCast(v, Boolean)
        If TypeOf v Is String Then
            Dim s = DirectCast(v, String).Trim()
            If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
            If s.Equals("false", StringComparison.OrdinalIgnoreCase) OrElse s = "" Then Return False
        End If
        Return Convert.ToDouble(v, Inv) <> 0
    End Function

    Public Function ToGuid(v As Object) As Guid
        If TypeOf v Is Guid Then Return DirectCast(v, Guid)
        If TypeOf v Is Byte() Then Return New Guid(DirectCast(v, Byte()))
        Return New Guid(CStr(v))
    End Function

    ''' <summary>A .NET value as SQLite stores it.</summary>
    Public Function ToStored(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is DateTime Then Return Canon(DirectCast(v, DateTime))
        If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), 1L, 0L)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v, Inv)
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v, Inv)
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        If TypeOf v Is TimeSpan Then Return DirectCast(v, TimeSpan).ToString("hh\:mm\:ss")
        Return v
    End Function

    ''' <summary>CONVERT(type, value, style).</summary>
    Public Function ConvertTo(type As String, v As Object, style As Integer) As Object
        Dim t = type.ToLowerInvariant()
        Dim size = -1
        Dim scale = 0
        Dim p = t.IndexOf("("c)
        If p >= 0 Then
            Dim nums = t.Substring(p + 1).TrimEnd(")"c).Split(","c)
            Integer.TryParse(nums(0), size)
            If nums.Length > 1 Then Integer.TryParse(nums(1), scale)
            t = t.Substring(0, p)
        End If
        Select Case t
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname"
                Dim s As String
                Dim isDate = TypeOf v Is DateTime OrElse (TypeOf v Is String AndAlso IsCanonDate(CStr(v)))
                If isDate AndAlso style >= 0 Then
                    s = FormatDate(ToDate(v), style)
                ElseIf isDate Then
                    s = ToDate(v).ToString("MMM d yyyy h:mmtt", Inv)
                ElseIf TypeOf v Is Byte() Then
                    s = Encoding.Default.GetString(DirectCast(v, Byte()))
                Else
                    s = Convert.ToString(v, Inv)
                End If
                ' With no size given (size stays -1), the text keeps its full length. SQL Server's
                ' CONVERT to char or varchar with no length uses a length of 30.
                If size > 0 AndAlso s.Length > size Then s = s.Substring(0, size)
                If (t = "char" OrElse t = "nchar") AndAlso size > 0 Then s = s.PadRight(size)
                Return s
            Case "date" : Return Canon(ToDate(v, style).Date)
            Case "datetime", "smalldatetime", "datetime2" : Return Canon(ToDate(v, style))
            Case "time" : Return ToDate(v, style).ToString("HH:mm:ss", Inv)
            Case "int", "bigint", "smallint", "tinyint"
                If TypeOf v Is String AndAlso IsCanonDate(CStr(v)) Then Return CLng(Math.Floor((ToDate(v) - New DateTime(1900, 1, 1)).TotalDays))
                ' A string such as '1.5' is truncated to 1 here. SQL Server raises a conversion
                ' error for that string and truncates only values that are already numbers.
                Return CLng(Math.Truncate(Convert.ToDouble(v, Inv)))
            Case "bit" : Return If(ToBool(v), 1L, 0L)
            Case "decimal", "numeric" : Return Math.Round(Convert.ToDouble(v, Inv), scale, MidpointRounding.AwayFromZero)
            Case "money", "smallmoney" : Return Math.Round(Convert.ToDouble(v, Inv), 4, MidpointRounding.AwayFromZero)
            Case "float", "real"
                If TypeOf v Is String AndAlso IsCanonDate(CStr(v)) Then Return (ToDate(v) - New DateTime(1900, 1, 1)).TotalDays
                Return Convert.ToDouble(v, Inv)
            Case "uniqueidentifier" : Return ToGuid(v).ToString().ToUpperInvariant()
            Case "varbinary", "binary", "image" : Return If(TypeOf v Is Byte(), v, Encoding.Default.GetBytes(Convert.ToString(v, Inv)))
        End Select
        Throw New NotSupportedException("CONVERT to " & type)
    End Function

    Private Function FormatDate(d As DateTime, style As Integer) As String
        Select Case style
            Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
            Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
            Case 104 : Return d.ToString("dd.MM.yyyy", Inv)
            Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
            Case 106 : Return d.ToString("dd MMM yyyy", Inv)
            Case 108, 8 : Return d.ToString("HH:mm:ss", Inv)
            Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
            Case 112 : Return d.ToString("yyyyMMdd", Inv)
            Case 120, 20 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            Case 121, 21 : Return Canon(d)
            Case 126 : Return d.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv)
            Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
            Case 114 : Return d.ToString("HH:mm:ss:fff", Inv)
        End Select
        Return d.ToString("MMM d yyyy h:mmtt", Inv)
    End Function

    Private Function Part(p As String) As String
        Select Case p.ToLowerInvariant()
            Case "yy", "yyyy", "year" : Return "year"
            Case "qq", "q", "quarter" : Return "quarter"
            Case "mm", "m", "month" : Return "month"
            Case "dd", "d", "day", "dy", "y", "dayofyear" : Return If(p.ToLowerInvariant().StartsWith("dy") OrElse p.ToLowerInvariant() = "y" OrElse p.ToLowerInvariant() = "dayofyear", "dayofyear", "day")
            Case "wk", "ww", "week" : Return "week"
            Case "dw", "weekday" : Return "weekday"
            Case "hh", "hour" : Return "hour"
            Case "mi", "n", "minute" : Return "minute"
            Case "ss", "s", "second" : Return "second"
            Case "ms", "millisecond" : Return "millisecond"
        End Select
        Throw New NotSupportedException("date part " & p)
    End Function

    Public Function DateAdd(p As String, n As Double, d As DateTime) As DateTime
        Dim k = CInt(Math.Truncate(n))
        Select Case Part(p)
            Case "year" : Return d.AddYears(k)
            Case "quarter" : Return d.AddMonths(3 * k)
            Case "month" : Return d.AddMonths(k)
            Case "week" : Return d.AddDays(7 * k)
            Case "hour" : Return d.AddHours(k)
            Case "minute" : Return d.AddMinutes(k)
            Case "second" : Return d.AddSeconds(k)
            Case "millisecond" : Return d.AddMilliseconds(k)
        End Select
        Return d.AddDays(k)
    End Function

    ''' <summary>DATEDIFF counts the boundaries crossed between a and b.</summary>
    Public Function DateDiff(p As String, a As DateTime, b As DateTime) As Long
        Select Case Part(p)
            Case "year" : Return b.Year - a.Year
            Case "quarter" : Return (b.Year - a.Year) * 4 + (b.Month - 1) \ 3 - (a.Month - 1) \ 3
            Case "month" : Return (b.Year - a.Year) * 12 + b.Month - a.Month
            Case "week" : Return CLng(Math.Floor((b.Date.AddDays(-CInt(b.DayOfWeek)) - a.Date.AddDays(-CInt(a.DayOfWeek))).TotalDays / 7))
            Case "hour" : Return CLng((Trunc(b, TimeSpan.TicksPerHour) - Trunc(a, TimeSpan.TicksPerHour)) / TimeSpan.TicksPerHour)
            Case "minute" : Return CLng((Trunc(b, TimeSpan.TicksPerMinute) - Trunc(a, TimeSpan.TicksPerMinute)) / TimeSpan.TicksPerMinute)
            Case "second" : Return CLng((Trunc(b, TimeSpan.TicksPerSecond) - Trunc(a, TimeSpan.TicksPerSecond)) / TimeSpan.TicksPerSecond)
            Case "millisecond" : Return CLng((b - a).TotalMilliseconds)
        End Select
        Return CLng((b.Date - a.Date).TotalDays)
    End Function

    Private Function Trunc(d As DateTime, unit As Long) As Long
        Return d.Ticks - d.Ticks Mod unit
    End Function

    Public Function DatePart(p As String, d As DateTime, asName As Boolean) As Object
        Select Case Part(p)
            Case "year" : Return CLng(d.Year)
            Case "quarter" : Return CLng((d.Month - 1) \ 3 + 1)
            Case "month" : Return If(asName, CObj(d.ToString("MMMM", Inv)), CLng(d.Month))
            Case "dayofyear" : Return CLng(d.DayOfYear)
            ' Weeks and weekdays always start on Sunday here, so Sunday is weekday 1. SQL Server
            ' counts from the day that SET DATEFIRST names, which the session's language or a SET
            ' statement can move.
            Case "week" : Return CLng(Inv.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday))
            Case "weekday" : Return If(asName, CObj(d.DayOfWeek.ToString()), CLng(d.DayOfWeek) + 1)
            Case "hour" : Return CLng(d.Hour)
            Case "minute" : Return CLng(d.Minute)
            Case "second" : Return CLng(d.Second)
            Case "millisecond" : Return CLng(d.Millisecond)
        End Select
        Return CLng(d.Day)
    End Function
End Module
