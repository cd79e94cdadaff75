' A stand-in for Microsoft SQL Server written for this project: T-SQL tokens, the split of a batch
' into statements and blocks, and the rewrite of one statement into SQLite's dialect.
Namespace SqlServer

    Public Enum TokKind
        Word
        Ident
        Str
        Num
        Var
        Op
    End Enum

    Public Class Tok
        Public Kind As TokKind
        Public Text As String
        Sub New(k As TokKind, t As String)
            Kind = k : Text = t
        End Sub
        Function IsWord(w As String) As Boolean
            Return Kind = TokKind.Word AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
        End Function
        Function IsOp(o As String) As Boolean
            Return Kind = TokKind.Op AndAlso Text = o
        End Function
        ReadOnly Property IsName As Boolean
            Get
                Return Kind = TokKind.Word OrElse Kind = TokKind.Ident
            End Get
        End Property
        Function Sql() As String
            Select Case Kind
                Case TokKind.Ident : Return """" & Text.Replace("""", """""") & """"
                Case TokKind.Str : Return "'" & Text.Replace("'", "''") & "'"
                Case TokKind.Var
                    If Text.StartsWith("@@") Then
                        ' @@IDENTITY, like SCOPE_IDENTITY() further on, becomes SQLite's
                        ' last_insert_rowid(). That gives 0 rather than NULL when the connection
                        ' has inserted no row. It also changes after an insert into any table,
                        ' whereas SQL Server's @@IDENTITY changes only for tables with an identity
                        ' column.
                        If Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then Return "last_insert_rowid()"
                        Return "@__" & Text.Substring(2).ToLowerInvariant()
                    End If
                    Return Text.ToLowerInvariant()
                Case Else : Return Text
            End Select
        End Function
        Public Overrides Function ToString() As String
            Return Sql()
        End Function
    End Class

    ' One statement or a block of them: S (simple), IF, WHILE, BLOCK.
    Public Class Node
        Public Kind As String
        Public Toks As List(Of Tok)
        Public A, B As Node
        Public Items As New List(Of Node)
    End Class

    Public Module TSql
        Private ReadOnly StartWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "USE", "EXEC", "EXECUTE", "DECLARE", "IF", "ELSE",
            "BEGIN", "END", "RETURN", "CREATE", "DROP", "ALTER", "TRUNCATE", "PRINT", "COMMIT", "ROLLBACK", "WHILE"}

        Public Function Tokenize(sql As String, ByRef quotedOff As Boolean) As List(Of Tok)
            Dim r As New List(Of Tok)
            Dim i = 0, n = sql.Length
            While i < n
                Dim c = sql(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                    While i < n AndAlso sql(i) <> ControlChars.Lf : i += 1 : End While
                ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                    Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                    i = If(e < 0, n, e + 2)
                ElseIf c = "'"c Then
                    r.Add(New Tok(TokKind.Str, ReadQuoted(sql, i, "'"c)))
                ElseIf (c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c Then
                    i += 1
                    r.Add(New Tok(TokKind.Str, ReadQuoted(sql, i, "'"c)))
                ElseIf c = """"c Then
                    Dim v = ReadQuoted(sql, i, """"c)
                    r.Add(New Tok(If(quotedOff, TokKind.Str, TokKind.Ident), v))
                ElseIf c = "["c Then
                    ' A bracketed name ends at the first ], so the ]] escape that SQL Server
                    ' allows inside brackets is not read as one ].
                    Dim e = sql.IndexOf("]"c, i + 1)
                    If e < 0 Then e = n
                    r.Add(New Tok(TokKind.Ident, sql.Substring(i + 1, e - i - 1)))
                    i = e + 1
                ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                    Dim s = i + 2
                    i = s
                    While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                    r.Add(New Tok(TokKind.Num, "X'" & sql.Substring(s, i - s) & If((i - s) Mod 2 = 1, "0", "") & "'"))
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                    Dim s = i
                    While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                    If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse sql(i + 1) = "-"c) Then
                        i += 2
                        While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                    End If
                    r.Add(New Tok(TokKind.Num, sql.Substring(s, i - s)))
                ElseIf c = "@"c Then
                    Dim s = i
                    i += 1
                    If i < n AndAlso sql(i) = "@"c Then i += 1
                    While i < n AndAlso IsWordChar(sql(i)) : i += 1 : End While
                    r.Add(New Tok(TokKind.Var, sql.Substring(s, i - s)))
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                    Dim s = i
                    While i < n AndAlso IsWordChar(sql(i)) : i += 1 : End While
                    r.Add(New Tok(TokKind.Word, sql.Substring(s, i - s)))
                    Dim k = r.Count
                    If k >= 3 AndAlso r(k - 3).IsWord("SET") AndAlso r(k - 2).IsWord("QUOTED_IDENTIFIER") Then
                        If r(k - 1).IsWord("OFF") Then quotedOff = True
                        If r(k - 1).IsWord("ON") Then quotedOff = False
                    End If
                Else
                    Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                    If two = "<>" OrElse two = ">=" OrElse two = "<=" OrElse two = "!=" OrElse two = "||" OrElse two = "+=" OrElse two = "-=" Then
                        r.Add(New Tok(TokKind.Op, two)) : i += 2
                    Else
                        r.Add(New Tok(TokKind.Op, c.ToString())) : i += 1
                    End If
                End If
            End While
            Return r
        End Function

        Private Function IsWordChar(c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
        End Function

        Private Function ReadQuoted(sql As String, ByRef i As Integer, q As Char) As String
            Dim sb As New StringBuilder
            i += 1
            While i < sql.Length
                If sql(i) = q Then
                    If i + 1 < sql.Length AndAlso sql(i + 1) = q Then
                        sb.Append(q) : i += 2 : Continue While
                    End If
                    i += 1
                    Return sb.ToString()
                End If
                sb.Append(sql(i)) : i += 1
            End While
            Return sb.ToString()
        End Function

        ' Splits a batch into statements: T-SQL needs no semicolons, a statement starts at a keyword.
        Public Function Split(toks As List(Of Tok)) As List(Of List(Of Tok))
            Dim res As New List(Of List(Of Tok))
            Dim cur As New List(Of Tok)
            Dim depth = 0, caseDepth = 0
            For Each t In toks
                If t.IsOp(";") AndAlso depth = 0 Then
                    If cur.Count > 0 Then res.Add(cur) : cur = New List(Of Tok)
                    caseDepth = 0
                    Continue For
                End If
                If depth = 0 AndAlso cur.Count > 0 AndAlso t.Kind = TokKind.Word AndAlso StartsStatement(cur, t, caseDepth) Then
                    res.Add(cur) : cur = New List(Of Tok) : caseDepth = 0
                End If
                If t.IsOp("(") Then depth += 1
                If t.IsOp(")") Then depth -= 1
                If t.IsWord("CASE") Then caseDepth += 1
                If t.IsWord("END") AndAlso caseDepth > 0 Then caseDepth -= 1
                cur.Add(t)
            Next
            If cur.Count > 0 Then res.Add(cur)
            Return res
        End Function

        Private Function StartsStatement(cur As List(Of Tok), t As Tok, caseDepth As Integer) As Boolean
            If Not StartWords.Contains(t.Text) Then Return False
            Dim first = cur(0), prev = cur(cur.Count - 1)
            If prev.IsWord("BEGIN") AndAlso cur.Count = 1 AndAlso (t.IsWord("TRAN") OrElse t.IsWord("TRANSACTION")) Then Return False
            Select Case t.Text.ToUpperInvariant()
                Case "END", "ELSE"
                    Return caseDepth = 0
                Case "SELECT"
                    If prev.IsWord("UNION") OrElse prev.IsWord("ALL") OrElse prev.IsWord("EXCEPT") OrElse prev.IsWord("INTERSECT") Then Return False
                    If first.IsWord("INSERT") AndAlso Not cur.Any(Function(x) x.IsWord("VALUES") OrElse x.IsWord("SELECT")) Then Return False
                    If first.IsWord("CREATE") AndAlso prev.IsWord("AS") Then Return False
                Case "SET"
                    If first.IsWord("UPDATE") AndAlso Not cur.Any(Function(x) x.IsWord("SET")) Then Return False
                Case "INSERT", "UPDATE", "DELETE"
                    If (prev.IsWord("ON") AndAlso Not first.IsWord("SET")) OrElse prev.IsWord("FOR") OrElse prev.IsWord("AFTER") OrElse prev.IsWord("OF") OrElse prev.IsOp(",") Then Return False
            End Select
            Return True
        End Function

        Public Function ParseNodes(stmts As List(Of List(Of Tok))) As List(Of Node)
            Dim res As New List(Of Node)
            Dim i = 0
            While i < stmts.Count
                res.Add(ParseOne(stmts, i))
            End While
            Return res
        End Function

        Private Function ParseOne(stmts As List(Of List(Of Tok)), ByRef i As Integer) As Node
            If i >= stmts.Count Then Throw New SqlError(102, "Incorrect syntax near the end of the batch.", 15)
            Dim s = stmts(i)
            i += 1
            If s(0).IsWord("BEGIN") AndAlso (s.Count = 1 OrElse s(1).IsWord("TRY") OrElse s(1).IsWord("CATCH")) Then
                Dim blk As New Node With {.Kind = "BLOCK"}
                While i < stmts.Count AndAlso Not stmts(i)(0).IsWord("END")
                    blk.Items.Add(ParseOne(stmts, i))
                End While
                i += 1
                If s.Count > 1 AndAlso s(1).IsWord("CATCH") Then blk.Kind = "CATCH"
                If s.Count > 1 AndAlso s(1).IsWord("TRY") Then blk.Kind = "TRY"
                Return blk
            End If
            If s(0).IsWord("IF") OrElse s(0).IsWord("WHILE") Then
                Dim nd As New Node With {.Kind = s(0).Text.ToUpperInvariant(), .Toks = s.GetRange(1, s.Count - 1)}
                nd.A = ParseOne(stmts, i)
                If nd.Kind = "IF" AndAlso i < stmts.Count AndAlso stmts(i)(0).IsWord("ELSE") Then
                    Dim e = stmts(i)
                    If e.Count = 1 Then
                        i += 1
                        nd.B = ParseOne(stmts, i)
                    Else
                        i += 1
                        nd.B = New Node With {.Kind = "S", .Toks = e.GetRange(1, e.Count - 1)}
                    End If
                End If
                Return nd
            End If
            Return New Node With {.Kind = "S", .Toks = s}
        End Function

        ' Matching close paren of the "(" at index p.
        Public Function CloseOf(t As List(Of Tok), p As Integer) As Integer
            Dim d = 0
            For j = p To t.Count - 1
                If t(j).IsOp("(") Then d += 1
                If t(j).IsOp(")") Then
                    d -= 1
                    If d = 0 Then Return j
                End If
            Next
            Return t.Count - 1
        End Function

        ' Splits tokens on commas at depth 0.
        Public Function SplitCommas(t As List(Of Tok)) As List(Of List(Of Tok))
            Dim res As New List(Of List(Of Tok))
            Dim cur As New List(Of Tok)
            Dim d = 0
            For Each k In t
                If k.IsOp("(") Then d += 1
                If k.IsOp(")") Then d -= 1
                If d = 0 AndAlso k.IsOp(",") Then
                    res.Add(cur) : cur = New List(Of Tok)
                Else
                    cur.Add(k)
                End If
            Next
            If cur.Count > 0 OrElse res.Count > 0 Then res.Add(cur)
            Return res
        End Function

        Private Function IsDbo(t As Tok) As Boolean
            Return t.IsName AndAlso String.Equals(t.Text, "dbo", StringComparison.OrdinalIgnoreCase)
        End Function

        ' Rewrites one statement for SQLite. mapCat turns a catalog name into its SQLite schema name.
        Public Function Rewrite(src As List(Of Tok), mapCat As Func(Of String, String), Optional strVar As Func(Of String, Boolean) = Nothing) As String
            Dim r As New List(Of Tok)
            Dim i = 0
            While i < src.Count
                Dim k = src(i)
                If k.IsName AndAlso i + 2 < src.Count AndAlso src(i + 1).IsOp(".") AndAlso (i = 0 OrElse Not src(i - 1).IsOp(".")) Then
                    If IsDbo(src(i + 2)) AndAlso i + 4 < src.Count AndAlso src(i + 3).IsOp(".") Then
                        r.Add(New Tok(TokKind.Ident, mapCat(k.Text))) : r.Add(src(i + 1)) : i += 4 : Continue While
                    ElseIf src(i + 2).IsOp(".") Then
                        r.Add(New Tok(TokKind.Ident, mapCat(k.Text))) : r.Add(src(i + 1)) : i += 3 : Continue While
                    ElseIf IsDbo(k) Then
                        i += 2 : Continue While
                    End If
                End If
                r.Add(k) : i += 1
            End While
            Dim outl = RewriteLevel(AliasEquals(r))
            Concat(outl, strVar)
            Dim sb As New StringBuilder
            For j = 0 To outl.Count - 1
                If j > 0 AndAlso Not outl(j).IsOp(".") AndAlso Not outl(j - 1).IsOp(".") Then sb.Append(" "c)
                sb.Append(outl(j).Sql())
            Next
            Return sb.ToString()
        End Function

        ' A select list's "[alias] = expression" becomes "expression AS [alias]", at any depth.
        Private Function AliasEquals(t As List(Of Tok)) As List(Of Tok)
            Dim o As New List(Of Tok)
            Dim i = 0
            While i < t.Count
                o.Add(t(i))
                If Not t(i).IsWord("SELECT") Then i += 1 : Continue While
                Dim e = i + 1, d = 0
                While e < t.Count
                    If t(e).IsOp("(") Then d += 1
                    If t(e).IsOp(")") Then d -= 1
                    If d < 0 OrElse (d = 0 AndAlso (t(e).IsWord("FROM") OrElse t(e).IsWord("WHERE") OrElse t(e).IsWord("UNION") OrElse t(e).IsWord("ORDER") OrElse t(e).IsWord("GROUP"))) Then Exit While
                    e += 1
                End While
                Dim items = SplitCommas(t.GetRange(i + 1, e - i - 1))
                For n = 0 To items.Count - 1
                    Dim it = items(n)
                    If n > 0 Then o.Add(New Tok(TokKind.Op, ","))
                    If it.Count > 2 AndAlso it(0).IsName AndAlso it(1).IsOp("=") Then
                        o.AddRange(AliasEquals(it.GetRange(2, it.Count - 2))) : o.Add(W("AS")) : o.Add(New Tok(TokKind.Ident, it(0).Text))
                    Else
                        o.AddRange(AliasEquals(it))
                    End If
                Next
                i = e
            End While
            Return o
        End Function

        Private Function W(s As String) As Tok
            Return New Tok(TokKind.Word, s)
        End Function

        ''' <summary>
        ''' Only the first token of the type is read, so length, precision and scale are lost.
        ''' CONVERT(varchar(10), d, 120) keeps all nineteen characters where SQL Server cuts it to
        ''' ten. Decimal and money become SQLite REAL, which is not rounded to the declared scale as
        ''' SQL Server rounds it.
        ''' </summary>
        Private Function MapType(t As List(Of Tok)) As String
            If t.Count = 0 Then Return "TEXT"
            Dim b = t(0).Text.ToLowerInvariant()
            If b.Contains("int") OrElse b = "bit" Then Return "INTEGER"
            If b = "money" OrElse b = "smallmoney" OrElse b = "decimal" OrElse b = "numeric" OrElse b = "float" OrElse b = "real" Then Return "REAL"
            If b.Contains("date") OrElse b = "time" Then Return ""
            If b.Contains("binary") OrElse b = "image" Then Return "BLOB"
            Return "TEXT"
        End Function

        ' Rewrites functions, TOP and nested parentheses of one level.
        Private Function RewriteLevel(t As List(Of Tok)) As List(Of Tok)
            Dim o As New List(Of Tok)
            Dim limit As Tok = Nothing
            Dim i = 0
            While i < t.Count
                Dim k = t(i)
                Dim isCall = k.Kind = TokKind.Word AndAlso i + 1 < t.Count AndAlso t(i + 1).IsOp("(")
                If isCall Then
                    Dim c = CloseOf(t, i + 1)
                    Dim args = SplitCommas(t.GetRange(i + 2, c - i - 2)).Select(Function(a) RewriteLevel(a)).ToList()
                    Dim name = k.Text.ToUpperInvariant()
                    Dim done = True
                    Select Case name
                        ' datetime('now','localtime') is text to the whole second, so GETDATE,
                        ' SYSDATETIME and CURRENT_TIMESTAMP lose the fractional seconds that SQL
                        ' Server returns.
                        Case "GETDATE", "SYSDATETIME" : o.Add(W("datetime('now','localtime')"))
                        Case "SCOPE_IDENTITY" : o.Add(W("last_insert_rowid()"))
                        Case "YEAR", "MONTH", "DAY"
                            o.Add(W("CAST(strftime('" & If(name = "YEAR", "%Y", If(name = "MONTH", "%m", "%d")) & "',"))
                            o.AddRange(args(0)) : o.Add(W(") AS INTEGER)"))
                        Case "LEN" : o.Add(W("LENGTH(RTRIM(")) : o.AddRange(args(0)) : o.Add(W("))"))
                        Case "CHARINDEX"
                            ' Only the first two arguments are passed on. A third CHARINDEX
                            ' argument, the position where SQL Server starts searching, is
                            ' dropped, and INSTR always searches from the first character.
                            o.Add(W("INSTR(")) : o.AddRange(args(1)) : o.Add(W(",")) : o.AddRange(args(0)) : o.Add(W(")"))
                        Case "CAST"
                            Dim a = args(0)
                            Dim asAt = a.FindLastIndex(Function(x) x.IsWord("AS"))
                            Dim ty = MapType(a.GetRange(asAt + 1, a.Count - asAt - 1))
                            If ty = "" Then
                                o.Add(W("tsql_date(")) : o.AddRange(a.GetRange(0, asAt)) : o.Add(W(")"))
                            Else
                                o.Add(W("CAST(")) : o.AddRange(a.GetRange(0, asAt)) : o.Add(W("AS " & ty & ")"))
                            End If
                        Case "CONVERT"
                            Dim ty = MapType(args(0))
                            Dim fmt = ""
                            If args.Count > 2 Then
                                Select Case args(2)(0).Text
                                    Case "112" : fmt = "%Y%m%d"
                                    Case "101" : fmt = "%m/%d/%Y"
                                    Case "103" : fmt = "%d/%m/%Y"
                                    Case "111" : fmt = "%Y/%m/%d"
                                    Case "120", "121" : fmt = "%Y-%m-%d %H:%M:%S"
                                End Select
                            End If
                            ' A style outside these five, or no style, ends in a plain cast.
                            ' Converting a datetime to varchar then keeps SQLite's stored text
                            ' instead of the "mon dd yyyy hh:miAM" layout that SQL Server uses for
                            ' style 0.
                            If ty = "TEXT" AndAlso fmt <> "" Then
                                o.Add(W("strftime('" & fmt & "',")) : o.AddRange(args(1)) : o.Add(W(")"))
                            ElseIf ty = "" Then
                                o.Add(W("tsql_date(")) : o.AddRange(args(1)) : o.Add(W(")"))
                            Else
                                o.Add(W("CAST(")) : o.AddRange(args(1)) : o.Add(W("AS " & ty & ")"))
                            End If
                        Case Else
                            done = False
                    End Select
                    If Not done Then
                        Dim nm = k.Text
                        Select Case name
                            ' IFNULL returns the replacement as it is, whereas SQL Server's ISNULL
                            ' converts the replacement to the first argument's type, which can cut
                            ' a longer string to that column's length.
                            Case "ISNULL" : nm = "IFNULL"
                            Case "SUBSTRING" : nm = "SUBSTR"
                        End Select
                        ' text compared with a number converts to the number (T-SQL's implicit conversion)
                        Dim num = StrFuncs.Contains(name) AndAlso (IsNumCmp(t, c + 1, c + 2) OrElse IsNumCmp(t, i - 1, i - 2))
                        If num Then o.Add(W("CAST("))
                        o.Add(W(nm)) : o.Add(t(i + 1))
                        For a = 0 To args.Count - 1
                            If a > 0 Then o.Add(New Tok(TokKind.Op, ","))
                            o.AddRange(args(a))
                        Next
                        o.Add(t(c))
                        If num Then o.Add(W("AS NUMERIC)"))
                    End If
                    i = c + 1
                    Continue While
                End If
                If k.IsOp("(") Then
                    Dim c = CloseOf(t, i)
                    o.Add(k) : o.AddRange(RewriteLevel(t.GetRange(i + 1, c - i - 1))) : o.Add(t(c))
                    i = c + 1
                    Continue While
                End If
                If k.IsWord("TOP") AndAlso i > 0 AndAlso (t(i - 1).IsWord("SELECT") OrElse t(i - 1).IsWord("DISTINCT")) AndAlso i + 1 < t.Count Then
                    If t(i + 1).IsOp("(") Then
                        limit = t(i + 2) : i += 4
                    Else
                        limit = t(i + 1) : i += 2
                    End If
                    ' PERCENT is skipped and its number is kept as a row count, so TOP 10 PERCENT
                    ' returns at most ten rows rather than ten percent of them.
                    If i < t.Count AndAlso t(i).IsWord("PERCENT") Then i += 1
                    Continue While
                End If
                If k.IsWord("WITH") AndAlso i + 2 < t.Count AndAlso t(i + 1).IsOp("(") AndAlso t(i + 2).IsWord("NOLOCK") Then
                    i = CloseOf(t, i + 1) + 1
                    Continue While
                End If
                If k.IsWord("CURRENT_TIMESTAMP") Then k = W("datetime('now','localtime')")
                o.Add(k)
                i += 1
            End While
            DateCase(o)
            If limit IsNot Nothing Then o.Add(W("LIMIT")) : o.Add(limit)
            If o.Count > 0 AndAlso o(0).IsWord("DELETE") AndAlso o.Count > 1 AndAlso Not o(1).IsWord("FROM") Then o.Insert(1, W("FROM"))
            If o.Count > 0 AndAlso o(0).IsWord("INSERT") AndAlso o.Count > 1 AndAlso Not o(1).IsWord("INTO") Then o.Insert(1, W("INTO"))
            ' TRUNCATE TABLE becomes DELETE FROM. In SQLite that leaves an AUTOINCREMENT counter
            ' where it was, whereas SQL Server's TRUNCATE resets the identity to its seed.
            If o.Count > 1 AndAlso o(0).IsWord("TRUNCATE") AndAlso o(1).IsWord("TABLE") Then o(0) = W("DELETE") : o(1) = W("FROM")
            Return o
        End Function

        Private ReadOnly StrFuncs As New HashSet(Of String) From {"SUBSTRING", "SUBSTR", "LEFT", "RIGHT", "LTRIM", "RTRIM", "REPLACE", "UPPER", "LOWER", "TRIM"}

        Private Function IsNumCmp(t As List(Of Tok), op As Integer, num As Integer) As Boolean
            If op < 0 OrElse num < 0 OrElse num >= t.Count OrElse op >= t.Count Then Return False
            Return {"=", "<>", "!=", "<", ">", "<=", ">="}.Contains(t(op).Text) AndAlso t(op).Kind = TokKind.Op AndAlso t(num).Kind = TokKind.Num AndAlso Not t(num).Text.StartsWith("X")
        End Function

        ' A CASE with a datetime branch is datetime (T-SQL's type precedence): its text branches convert too.
        Private Sub DateCase(o As List(Of Tok))
            For i = o.Count - 1 To 0 Step -1
                If Not o(i).IsWord("CASE") Then Continue For
                Dim d = 0, e = i, isDate = False
                While e < o.Count
                    If o(e).IsWord("CASE") Then d += 1
                    If o(e).IsWord("END") Then d -= 1
                    If d = 0 Then Exit While
                    If d = 1 AndAlso o(e).Text = "tsql_date(" AndAlso (o(e - 1).IsWord("THEN") OrElse o(e - 1).IsWord("ELSE")) Then isDate = True
                    e += 1
                End While
                If isDate AndAlso e < o.Count Then o.Insert(e + 1, W(")")) : o.Insert(i, W("tsql_date("))
            Next
        End Sub

        ' T-SQL '+' joins strings: where a chain of '+' holds a string literal, it becomes '||'.
        Private Sub Concat(t As List(Of Tok), strVar As Func(Of String, Boolean))
            Dim i = 0
            While i < t.Count
                If t(i).IsOp("+") Then
                    Dim chain As New List(Of Integer)
                    Dim hasStr = False
                    Dim j = i
                    Dim ls = OperandStart(t, i - 1)
                    If ls >= 0 AndAlso ls <= i - 1 Then hasStr = hasStr OrElse IsStrOperand(t, ls, i - 1, strVar)
                    While j < t.Count AndAlso t(j).IsOp("+")
                        chain.Add(j)
                        Dim e = OperandEnd(t, j + 1)
                        hasStr = hasStr OrElse IsStrOperand(t, j + 1, e, strVar)
                        j = e + 1
                    End While
                    If hasStr Then
                        For Each p In chain : t(p) = New Tok(TokKind.Op, "||") : Next
                    ElseIf ls >= 0 AndAlso i > 0 AndAlso (t(i - 1).Kind <> TokKind.Op OrElse t(i - 1).IsOp(")")) AndAlso j <= t.Count AndAlso
                            Not IsHigh(t, ls - 1) AndAlso Not IsHigh(t, j) AndAlso Clean(t, ls, j) Then
                        ' no literal tells the type: tsql_add joins strings and adds numbers
                        Dim expr = t.GetRange(ls, chain(0) - ls)
                        For c = 0 To chain.Count - 1
                            Dim e = If(c + 1 < chain.Count, chain(c + 1), j) - 1
                            Dim nx As New List(Of Tok) From {W("tsql_add(")}
                            nx.AddRange(expr) : nx.Add(W(",")) : nx.AddRange(t.GetRange(chain(c) + 1, e - chain(c))) : nx.Add(W(")"))
                            expr = nx
                        Next
                        t.RemoveRange(ls, j - ls)
                        t.InsertRange(ls, expr)
                        j = ls + expr.Count
                    End If
                    i = j
                Else
                    i += 1
                End If
            End While
        End Sub

        ' Operands made only of plain tokens (no rewritten function pieces), each after a '+'.
        Private Function Clean(t As List(Of Tok), s As Integer, e As Integer) As Boolean
            For k = s To e - 1
                If t(k).Kind = TokKind.Word AndAlso (t(k).Text.Contains("(") OrElse t(k).Text.Contains(")")) Then Return False
                If t(k).IsOp("+") AndAlso (k + 1 >= e OrElse (t(k + 1).Kind = TokKind.Op AndAlso Not t(k + 1).IsOp("(") AndAlso Not t(k + 1).IsOp("-"))) Then Return False
            Next
            Return True
        End Function

        ' An operator that binds tighter than '+' (or a '-' before the chain) next to it.
        Private Function IsHigh(t As List(Of Tok), k As Integer) As Boolean
            If k < 0 OrElse k >= t.Count Then Return False
            Return t(k).IsOp("*") OrElse t(k).IsOp("/") OrElse t(k).IsOp("%") OrElse t(k).IsOp("-")
        End Function

        Private Function IsStrOperand(t As List(Of Tok), s As Integer, e As Integer, strVar As Func(Of String, Boolean)) As Boolean
            If s < 0 OrElse s >= t.Count Then Return False
            If t(s).Kind = TokKind.Str Then Return True
            If t(s).Kind = TokKind.Var AndAlso strVar IsNot Nothing AndAlso strVar(t(s).Text) Then Return True
            If s < e AndAlso t(s).Kind = TokKind.Word Then
                Dim n = t(s).Text.ToUpperInvariant()
                Return n = "LTRIM" OrElse n = "RTRIM" OrElse n = "UPPER" OrElse n = "LOWER" OrElse n = "SUBSTR" OrElse n = "REPLACE" OrElse n = "TRIM" OrElse
                    (n = "CAST(" AndAlso t(e - 1).Text.StartsWith("AS TEXT"))
            End If
            Return False
        End Function

        Private Function OperandEnd(t As List(Of Tok), s As Integer) As Integer
            If s >= t.Count Then Return t.Count - 1
            Dim j = s
            If t(j).IsOp("-") Then j += 1
            If j + 1 < t.Count AndAlso t(j).Kind = TokKind.Word AndAlso t(j + 1).IsOp("(") Then Return CloseOf(t, j + 1)
            If t(j).IsOp("(") Then Return CloseOf(t, j)
            While j + 2 < t.Count AndAlso t(j + 1).IsOp(".") : j += 2 : End While
            Return j
        End Function

        Private Function OperandStart(t As List(Of Tok), e As Integer) As Integer
            If e < 0 Then Return -1
            Dim j = e
            If t(j).IsOp(")") Then
                Dim d = 0
                For j = e To 0 Step -1
                    If t(j).IsOp(")") Then d += 1
                    If t(j).IsOp("(") Then d -= 1
                    If d = 0 Then Exit For
                Next
                If j > 0 AndAlso t(j - 1).Kind = TokKind.Word Then j -= 1
                Return j
            End If
            While j - 2 >= 0 AndAlso t(j - 1).IsOp(".") : j -= 2 : End While
            Return j
        End Function

        ' CREATE TABLE for SQLite: IDENTITY becomes INTEGER PRIMARY KEY AUTOINCREMENT, strings compare
        ' without case and trailing spaces (SQL Server's default collation), storage options are dropped.
        Public Function CreateTable(t As List(Of Tok)) As List(Of Tok)
            Dim p = t.FindIndex(Function(x) x.IsOp("("))
            If p < 0 Then Return t
            Dim c = CloseOf(t, p)
            Dim defs = SplitCommas(t.GetRange(p + 1, c - p - 1))
            Dim ident As String = Nothing
            Dim outDefs As New List(Of List(Of Tok))
            For Each d In defs
                Dim x As New List(Of Tok)
                Dim j = 0
                While j < d.Count
                    Dim k = d(j)
                    If k.IsWord("CLUSTERED") OrElse k.IsWord("NONCLUSTERED") OrElse k.IsWord("ROWGUIDCOL") Then
                        j += 1
                    ElseIf k.IsWord("COLLATE") Then
                        ' An explicit COLLATE and its name are dropped, and every char, text or
                        ' sysname column then gets COLLATE TSQL below. A column declared with a
                        ' case-sensitive collation therefore compares like every other string
                        ' column.
                        j += 2
                    ElseIf k.IsWord("WITH") AndAlso j + 1 < d.Count AndAlso d(j + 1).IsOp("(") Then
                        j = CloseOf(d, j + 1) + 1
                    ElseIf k.IsWord("ON") AndAlso j + 1 < d.Count AndAlso d(j + 1).Text.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase) Then
                        j += 2
                    ElseIf k.IsWord("max") Then
                        x.Add(New Tok(TokKind.Num, "-1")) : j += 1
                    Else
                        x.Add(k) : j += 1
                    End If
                End While
                If x.Count = 0 Then Continue For
                Dim idAt = x.FindIndex(Function(y) y.IsWord("IDENTITY"))
                If idAt > 0 Then
                    ident = x(0).Text
                    ' The whole definition collapses to INTEGER PRIMARY KEY AUTOINCREMENT, so
                    ' IDENTITY(seed, increment) is ignored. SQLite numbers rows by one from one
                    ' past the largest rowid used, whereas SQL Server starts at the seed and steps
                    ' by the increment. The declared type and any NOT NULL or DEFAULT are dropped
                    ' as well.
                    x = New List(Of Tok) From {x(0), W("INTEGER PRIMARY KEY AUTOINCREMENT")}
                ElseIf (x(0).IsWord("PRIMARY") OrElse x(0).IsWord("CONSTRAINT")) AndAlso ident IsNot Nothing Then
                    Dim kp = x.FindIndex(Function(y) y.IsOp("("))
                    If x.Any(Function(y) y.IsWord("PRIMARY")) AndAlso kp > 0 Then
                        Dim cols = x.GetRange(kp + 1, CloseOf(x, kp) - kp - 1).Where(Function(y) y.IsName AndAlso Not y.IsWord("ASC") AndAlso Not y.IsWord("DESC")).ToList()
                        If cols.Count = 1 AndAlso cols(0).Text.Equals(ident, StringComparison.OrdinalIgnoreCase) Then Continue For
                    End If
                ElseIf x.Count > 1 AndAlso x(0).IsName AndAlso Not x(0).IsWord("CONSTRAINT") AndAlso Not x(0).IsWord("PRIMARY") AndAlso Not x(0).IsWord("UNIQUE") AndAlso Not x(0).IsWord("FOREIGN") AndAlso Not x(0).IsWord("CHECK") Then
                    Dim ty = x(1).Text.ToLowerInvariant()
                    If ty.Contains("char") OrElse ty.Contains("text") OrElse ty = "sysname" Then x.Add(W("COLLATE TSQL"))
                End If
                outDefs.Add(x)
            Next
            Dim r As New List(Of Tok)(t.GetRange(0, p + 1))
            For d = 0 To outDefs.Count - 1
                If d > 0 Then r.Add(New Tok(TokKind.Op, ","))
                r.AddRange(outDefs(d))
            Next
            r.Add(t(c))
            Return r
        End Function
    End Module
End Namespace
