' A stand-in for Microsoft SQL Server written for this project: catalogs as SQLite files, stored
' procedures kept in each catalog, and the interpreter that runs a T-SQL batch on SQLite.
Imports System.Globalization

Namespace SqlServer

    Public Class SqlError
        Inherits Exception
        Public Number As Integer
        Public Cls As Byte
        Sub New(num As Integer, msg As String, Optional cls As Byte = 16)
            MyBase.New(msg)
            Number = num : Me.Cls = cls
        End Sub
    End Class

    Public Class ProcParam
        Public Name, Type As String
        Public DefaultToks As List(Of Tok)
        Public IsOutput As Boolean
    End Class

    Public Class ProcDef
        Public Catalog, Name As String
        Public Params As New List(Of ProcParam)
        Public Body As List(Of Node)
    End Class

    Public Class Arg
        Public Name As String
        Public Value As Object
        Public OutVar As String
    End Class

    Public Class Ctx
        Public Vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Returned As Boolean
        Public ReturnValue As Integer
    End Class

    ' T-SQL '+' where the operand types are known only at run time: strings join, numbers add.
    <SqliteFunction(Name:="tsql_add", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class TsqlAdd
        Inherits SqliteFunction
        Public Overrides Function Invoke(args As Object()) As Object
            Dim a = args(0), b = args(1)
            If a Is Nothing OrElse TypeOf a Is DBNull OrElse b Is Nothing OrElse TypeOf b Is DBNull Then Return DBNull.Value
            If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
            If TypeOf a Is Long AndAlso TypeOf b Is Long Then Return CLng(a) + CLng(b)
            ' A string that is not a number counts as 0 here, so 'abc' + 1 gives 1, where SQL
            ' Server raises conversion error 245.
            Return Session.ToDouble(a) + Session.ToDouble(b)
        End Function
    End Class

    ' CAST/CONVERT to datetime: the value in the one text form of datetime columns.
    <SqliteFunction(Name:="tsql_date", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class TsqlDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args As Object()) As Object
            Return Session.ConvertTo("datetime", args(0))
        End Function
    End Class

    ' SQL Server compares strings without case and without trailing spaces ('A' = 'a  ').
    <SqliteFunction(Name:="TSQL", FuncType:=FunctionType.Collation)>
    Public Class TsqlCollation
        Inherits SqliteFunction
        Public Overrides Function Compare(a As String, b As String) As Integer
            Return String.CompareOrdinal(a.TrimEnd(" "c).ToLowerInvariant(), b.TrimEnd(" "c).ToLowerInvariant())
        End Function
    End Class

    Public Module Catalogs
        Public DataDir As String
        Private ReadOnly Procs As New Dictionary(Of String, ProcDef)(StringComparer.OrdinalIgnoreCase)

        Public Function PathOf(name As String) As String
            Return System.IO.Path.Combine(DataDir, name & ".db")
        End Function

        Public Function Names() As List(Of String)
            Return Directory.GetFiles(DataDir, "*.db").Select(Function(f) System.IO.Path.GetFileNameWithoutExtension(f)).ToList()
        End Function

        Public Function Find(name As String) As String
            Return Names().FirstOrDefault(Function(n) n.Equals(name.Trim(), StringComparison.OrdinalIgnoreCase))
        End Function

        Public Sub Create(name As String)
            If Find(name) IsNot Nothing Then Return
            Using c As New SqliteConnection("Data Source=" & PathOf(name) & ";Version=3;")
                c.Open()
                Using cmd = c.CreateCommand()
                    cmd.CommandText = "PRAGMA journal_mode=WAL; CREATE TABLE IF NOT EXISTS __procs(name TEXT PRIMARY KEY COLLATE NOCASE, qi INTEGER, body TEXT)"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Public Sub StoreProc(s As Session, text As String, quotedOff As Boolean)
            Dim def = ParseProc(text, quotedOff, s.CurCat)
            Using cmd = s.Conn.CreateCommand()
                cmd.CommandText = "INSERT OR REPLACE INTO """ & s.MapCat(s.CurCat) & """.__procs(name, qi, body) VALUES(@n, @q, @b)"
                cmd.Parameters.AddWithValue("@n", def.Name)
                cmd.Parameters.AddWithValue("@q", If(quotedOff, 1, 0))
                cmd.Parameters.AddWithValue("@b", text)
                cmd.ExecuteNonQuery()
            End Using
            SyncLock Procs
                Procs(s.CurCat & "." & def.Name) = def
            End SyncLock
        End Sub

        Public Sub DropProc(s As Session, name As String)
            Using cmd = s.Conn.CreateCommand()
                cmd.CommandText = "DELETE FROM """ & s.MapCat(s.CurCat) & """.__procs WHERE name = @n"
                cmd.Parameters.AddWithValue("@n", name)
                cmd.ExecuteNonQuery()
            End Using
            SyncLock Procs
                Procs.Remove(s.CurCat & "." & name)
            End SyncLock
        End Sub

        Public Function GetProc(s As Session, cat As String, name As String) As ProcDef
            Dim key = cat & "." & name
            SyncLock Procs
                If Procs.ContainsKey(key) Then Return Procs(key)
            End SyncLock
            If Find(cat) Is Nothing Then Return Nothing
            Using cmd = s.Conn.CreateCommand()
                cmd.CommandText = "SELECT body, qi FROM """ & s.MapCat(cat) & """.__procs WHERE name = @n"
                cmd.Parameters.AddWithValue("@n", name)
                Using r = cmd.ExecuteReader()
                    If Not r.Read() Then Return Nothing
                    Dim def = ParseProc(r.GetString(0), Convert.ToInt64(r.GetValue(1)) = 1, Find(cat))
                    SyncLock Procs
                        Procs(key) = def
                    End SyncLock
                    Return def
                End Using
            End Using
        End Function

        ' CREATE PROC[EDURE] name [(] @p type [= default] [OUTPUT], ... [)] AS body
        Public Function ParseProc(text As String, quotedOff As Boolean, cat As String) As ProcDef
            Dim t = Tokenize(text, quotedOff)
            Dim i = t.FindIndex(Function(x) x.IsWord("PROC") OrElse x.IsWord("PROCEDURE")) + 1
            Dim def As New ProcDef With {.Catalog = cat}
            While i < t.Count AndAlso (t(i).IsName OrElse t(i).IsOp(".")) AndAlso Not t(i).IsWord("AS")
                If t(i).IsName Then def.Name = t(i).Text
                i += 1
            End While
            Dim a = i
            Dim d = 0
            While i < t.Count
                If t(i).IsOp("(") Then d += 1
                If t(i).IsOp(")") Then d -= 1
                If d = 0 AndAlso t(i).IsWord("AS") AndAlso Not t(i - 1).Kind = TokKind.Var Then Exit While
                i += 1
            End While
            Dim head = t.GetRange(a, i - a)
            If head.Count > 0 AndAlso head(0).IsOp("(") Then head = head.GetRange(1, CloseOf(head, 0) - 1)
            For Each p In SplitCommas(head)
                If p.Count = 0 OrElse p(0).Kind <> TokKind.Var Then Continue For
                Dim pp As New ProcParam With {.Name = p(0).Text}
                Dim j = 1
                If j < p.Count AndAlso p(j).IsWord("AS") Then j += 1
                Dim ts = j
                While j < p.Count AndAlso Not p(j).IsOp("=") AndAlso Not p(j).IsWord("OUTPUT") AndAlso Not p(j).IsWord("OUT") AndAlso Not p(j).IsWord("READONLY")
                    j += 1
                End While
                pp.Type = String.Join("", p.GetRange(ts, j - ts).Select(Function(x) x.Text)).ToLowerInvariant()
                If j < p.Count AndAlso p(j).IsOp("=") Then
                    Dim s = j + 1
                    j = s
                    While j < p.Count AndAlso Not p(j).IsWord("OUTPUT") AndAlso Not p(j).IsWord("OUT") : j += 1 : End While
                    pp.DefaultToks = p.GetRange(s, j - s)
                End If
                pp.IsOutput = p.Skip(j).Any(Function(x) x.IsWord("OUTPUT") OrElse x.IsWord("OUT"))
                def.Params.Add(pp)
            Next
            def.Body = ParseNodes(Split(t.GetRange(i + 1, Math.Max(0, t.Count - i - 1))))
            Return def
        End Function
    End Module

    ' One client connection: its SQLite connection (the current catalog as main, the others
    ' attached by name), its SET options and transaction, and the writer of its answer.
    Public Class Session
        Public Conn As SqliteConnection
        Public MainCat, CurCat As String
        Public QuotedOff, NoCount, FmtOnly As Boolean
        Public RowCountLimit As Integer
        Public TranCount As Integer
        Public TranId As Long
        Public Out As TokenWriter
        Public Depth As Integer
        Public LastCount As Long
        Public ScriptMode As Boolean
        Private Shared NextTran As Long = 1

        Public Sub Open(cat As String)
            If Conn IsNot Nothing Then Conn.Dispose()
            MainCat = Catalogs.Find(cat) : CurCat = MainCat
            Conn = New SqliteConnection("Data Source=" & Catalogs.PathOf(MainCat) & ";Version=3;")
            Conn.Open()
            Exec("PRAGMA busy_timeout=20000")
            For Each n In Catalogs.Names()
                If n.Equals(MainCat, StringComparison.OrdinalIgnoreCase) Then Continue For
                Using cmd = Conn.CreateCommand()
                    cmd.CommandText = "ATTACH DATABASE @f AS """ & n & """"
                    cmd.Parameters.AddWithValue("@f", Catalogs.PathOf(n))
                    cmd.ExecuteNonQuery()
                End Using
            Next
            Dim views As New List(Of String)
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = "SELECT sql FROM main.__views"
                Try
                    Using r = cmd.ExecuteReader()
                        While r.Read() : views.Add(r.GetString(0)) : End While
                    End Using
                Catch ex As SqliteException
                End Try
            End Using
            For Each v In views : Exec(v) : Next
        End Sub

        Public Sub Close()
            If Conn IsNot Nothing Then Conn.Dispose()
            Conn = Nothing
        End Sub

        Public Function MapCat(name As String) As String
            Dim f = Catalogs.Find(name)
            If f Is Nothing Then Return name
            If f.Equals(MainCat, StringComparison.OrdinalIgnoreCase) Then Return "main"
            Return f
        End Function

        Private Sub Exec(sql As String)
            Using cmd = Conn.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub UseCatalog(name As String)
            Dim f = Catalogs.Find(name)
            If f Is Nothing Then Throw New SqlError(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
            If TranCount = 0 AndAlso Not f.Equals(MainCat, StringComparison.OrdinalIgnoreCase) Then
                Open(f)
            Else
                CurCat = f
            End If
            If Depth = 0 AndAlso Out IsNot Nothing Then Out.EnvChange(1, CurCat, "")
        End Sub

        ' Transactions of SqlTransaction (TM requests) and of BEGIN TRAN / COMMIT / ROLLBACK.
        Public Sub BeginTran()
            If TranCount = 0 Then
                Exec("BEGIN")
                TranId = Threading.Interlocked.Increment(NextTran)
                Out.EnvChangeBytes(8, BitConverter.GetBytes(TranId), New Byte() {})
            End If
            TranCount += 1
        End Sub

        Public Sub CommitTran()
            If TranCount = 0 Then Throw New SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
            TranCount -= 1
            If TranCount = 0 Then
                Exec("COMMIT")
                Out.EnvChangeBytes(9, New Byte() {}, BitConverter.GetBytes(TranId))
                AfterTran()
            End If
        End Sub

        Public Sub RollbackTran()
            If TranCount = 0 Then Throw New SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
            TranCount = 0
            Exec("ROLLBACK")
            Out.EnvChangeBytes(10, New Byte() {}, BitConverter.GetBytes(TranId))
            AfterTran()
        End Sub

        ' A USE inside the transaction takes full effect when it ends.
        Private Sub AfterTran()
            If Depth = 0 AndAlso Not CurCat.Equals(MainCat, StringComparison.OrdinalIgnoreCase) Then Open(CurCat)
        End Sub

        ' ---- batches ----

        Public Sub RunBatch(sql As String, ctx As Ctx)
            Dim toks = Tokenize(sql, QuotedOff)
            Dim p = toks.FindIndex(Function(x) x.IsWord("PROC") OrElse x.IsWord("PROCEDURE"))
            If p > 0 AndAlso (toks(p - 1).IsWord("CREATE") OrElse toks(p - 1).IsWord("ALTER") OrElse (toks(p - 1).IsWord("ALTER") AndAlso p > 2)) AndAlso Not toks.Take(p).Any(Function(x) x.IsWord("DROP")) Then
                ' CREATE PROCEDURE runs alone in its batch; what stands before it (SET ...) runs first
                Dim c = p - 1
                If c >= 2 AndAlso toks(c - 1).IsWord("OR") Then c -= 2
                Dim q = QuotedOff
                ' Statements ahead of CREATE PROCEDURE in the same batch run here before the
                ' procedure is stored, while SQL Server refuses such a batch because CREATE
                ' PROCEDURE must be its first statement.
                If c > 0 Then ExecNodes(ParseNodes(Split(toks.GetRange(0, c))), ctx)
                Dim start = FindText(sql, toks, c)
                StoreProc(Me, sql.Substring(start), q)
                Out.Done(TokenWriter.TDone, 0, 0, 0)
                Return
            End If
            ExecNodes(ParseNodes(Split(toks)), ctx)
        End Sub

        ' Offset in the text of the c-th token (CREATE): the word searched from the start.
        Private Function FindText(sql As String, toks As List(Of Tok), c As Integer) As Integer
            Dim m = Text.RegularExpressions.Regex.Match(sql, "\bCREATE\b|\bALTER\b", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim n = toks.Take(c).Count(Function(x) x.IsWord("CREATE") OrElse x.IsWord("ALTER"))
            For k = 1 To n : m = m.NextMatch() : Next
            Return If(m.Success, m.Index, 0)
        End Function

        Public Sub ExecNodes(nodes As List(Of Node), ctx As Ctx)
            For Each n In nodes
                ExecNode(n, ctx)
                If ctx.Returned Then Return
            Next
        End Sub

        Private Sub ExecNode(n As Node, ctx As Ctx)
            Select Case n.Kind
                Case "BLOCK", "CATCH" : ExecNodes(n.Items, ctx)
                Case "TRY"
                    Try
                        ExecNodes(n.Items, ctx)
                    Catch ex As SqlError
                        ctx.Vars("@__catch") = ex.Message
                    End Try
                Case "IF"
                    If EvalBool(n.Toks, ctx) Then
                        ExecNode(n.A, ctx)
                    ElseIf n.B IsNot Nothing Then
                        ExecNode(n.B, ctx)
                    End If
                Case "WHILE"
                    Dim k = 0
                    ' WHILE stops silently after one million passes, a limit SQL Server does not
                    ' have.
                    While Not ctx.Returned AndAlso EvalBool(n.Toks, ctx) AndAlso k < 1000000
                        ExecNode(n.A, ctx) : k += 1
                    End While
                Case Else
                    ExecStmt(n.Toks, ctx)
            End Select
        End Sub

        Private Sub ExecStmt(t As List(Of Tok), ctx As Ctx)
            Dim w = t(0).Text.ToUpperInvariant()
            If t(0).Kind <> TokKind.Word Then w = ""
            Select Case w
                Case "SET" : DoSet(t, ctx)
                Case "USE" : UseCatalog(t(1).Text)
                Case "DECLARE" : DoDeclare(t, ctx)
                Case "EXEC", "EXECUTE" : DoExec(t.GetRange(1, t.Count - 1), ctx)
                Case "RETURN"
                    If t.Count > 1 Then ctx.ReturnValue = CInt(ToLong(Eval(t.GetRange(1, t.Count - 1), ctx)))
                    ctx.Returned = True
                Case "BEGIN"
                    BeginTran()
                Case "COMMIT" : CommitTran()
                Case "ROLLBACK" : RollbackTran()
                ' PRINT sends nothing to the client here, while SQL Server returns its text as an
                ' informational message.
                Case "PRINT", "END", "GO"
                Case "SELECT"
                    If IsAssignSelect(t) Then AssignSelect(t, ctx) Else Query(t, ctx)
                Case "INSERT", "UPDATE", "DELETE", "TRUNCATE", "ALTER", "WITH"
                    Query(t, ctx)
                Case "CREATE"
                    If t.Count > 1 AndAlso t(1).IsWord("DATABASE") Then
                        Catalogs.Create(t(2).Text)
                        If TranCount = 0 Then Open(MainCat) : UseCatalog(CurCat)
                        Done(0, 0)
                    ElseIf t.Count > 1 AndAlso t(1).IsWord("TABLE") Then
                        Query(CreateTable(t), ctx)
                        DateTriggers(t)
                    ElseIf t.Count > 1 AndAlso t(1).IsWord("VIEW") Then
                        CreateView(t, ctx)
                    Else
                        Query(t, ctx)
                    End If
                Case "DROP"
                    If t.Count > 2 AndAlso (t(1).IsWord("PROC") OrElse t(1).IsWord("PROCEDURE")) Then
                        DropProc(Me, t(t.Count - 1).Text) : Done(0, 0)
                    ElseIf t.Count > 1 AndAlso t(1).IsWord("DATABASE") Then
                        ' DROP DATABASE always fails with 3702 here, whatever the database's
                        ' state, while SQL Server drops a database that is not in use.
                        Throw New SqlError(3702, "Cannot drop database """ & t(2).Text & """.")
                    Else
                        Query(t, ctx)
                    End If
                Case Else
                    If t(0).IsName Then DoExec(t, ctx) Else Throw New SqlError(102, "Incorrect syntax near '" & t(0).Text & "'.", 15)
            End Select
        End Sub

        ' A view that reads another catalog can't be kept by SQLite: it is kept as text and made a
        ' TEMP view of each connection whose main catalog holds it.
        Private Sub CreateView(t As List(Of Tok), ctx As Ctx)
            Try
                Query(t, ctx)
            Catch ex As SqlError When ex.Message.Contains("cannot reference objects in database")
                Dim sql = "CREATE TEMP " & Rewrite(t.GetRange(1, t.Count - 1), AddressOf MapCat)
                Exec("CREATE TABLE IF NOT EXISTS main.__views(sql TEXT)")
                Using cmd = Conn.CreateCommand()
                    cmd.CommandText = "INSERT INTO main.__views(sql) VALUES(@s)"
                    cmd.Parameters.AddWithValue("@s", sql)
                    cmd.ExecuteNonQuery()
                End Using
                Exec(sql)
                Done(0, 0)
            End Try
        End Sub

        ' datetime columns keep one text form (yyyy-MM-dd HH:mm:ss), so that '2024-01-02' written by a
        ' script equals the DateTime parameter of an optimistic UPDATE; char(n) columns pad to n;
        ' varchar(n) columns drop the blanks past n, as SQL Server does with a char(8000) parameter of ''.
        Private Sub DateTriggers(t As List(Of Tok))
            Dim p = t.FindIndex(Function(x) x.IsOp("("))
            Dim tbl = t(p - 1).Text
            Dim schema = "main"
            If p >= 5 AndAlso t(p - 2).IsOp(".") AndAlso t(p - 4).IsOp(".") Then schema = MapCat(t(p - 5).Text)
            If p >= 3 AndAlso t(p - 2).IsOp(".") AndAlso Not t(p - 3).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) Then schema = MapCat(t(p - 3).Text)
            Dim q = Function(x As String) """" & x & """"
            Dim pads As New List(Of String), padCols As New List(Of String)
            For Each d In SplitCommas(t.GetRange(p + 1, CloseOf(t, p) - p - 1))
                If d.Count > 3 AndAlso (d(1).IsWord("char") OrElse d(1).IsWord("nchar")) AndAlso d(3).Kind = TokKind.Num Then
                    padCols.Add(q(d(0).Text))
                    pads.Add(q(d(0).Text) & " = " & q(d(0).Text) & " || substr('" & New String(" "c, CInt(d(3).Text)) & "', 1, " & d(3).Text & " - length(" & q(d(0).Text) & "))")
                ElseIf d.Count > 3 AndAlso (d(1).IsWord("varchar") OrElse d(1).IsWord("nvarchar")) AndAlso d(3).Kind = TokKind.Num Then
                    padCols.Add(q(d(0).Text))
                    pads.Add(q(d(0).Text) & " = substr(" & q(d(0).Text) & ", 1, max(" & d(3).Text & ", length(rtrim(" & q(d(0).Text) & "))))")
                End If
                If d.Count < 2 OrElse Not d(1).Text.ToLowerInvariant().Contains("date") Then Continue For
                Dim c = q(d(0).Text)
                Dim norm = "COALESCE(datetime(" & c & "), " & c & ")"
                For Each ev In {"INSERT", "UPDATE OF " & c}
                    Exec("CREATE TRIGGER " & q(schema) & "." & q(tbl & "_" & d(0).Text & "_" & ev.Substring(0, 3)) & " AFTER " & ev & " ON " & q(tbl) &
                         " BEGIN UPDATE " & q(tbl) & " SET " & c & " = " & norm & " WHERE rowid = NEW.rowid AND " & c & " <> " & norm & "; END")
                Next
            Next
            If pads.Count = 0 Then Return
            For Each ev In {"INSERT", "UPDATE OF " & String.Join(", ", padCols)}
                Exec("CREATE TRIGGER " & q(schema) & "." & q(tbl & "_pad_" & ev.Substring(0, 3)) & " AFTER " & ev & " ON " & q(tbl) &
                     " BEGIN UPDATE " & q(tbl) & " SET " & String.Join(", ", pads) & " WHERE rowid = NEW.rowid; END")
            Next
        End Sub

        Private Sub DoSet(t As List(Of Tok), ctx As Ctx)
            If t.Count < 2 Then Return
            If t(1).Kind = TokKind.Var Then
                Dim name = t(1).Text
                If Not ctx.Vars.ContainsKey(name) Then Throw New SqlError(137, "Must declare the scalar variable """ & name & """.", 15)
                Dim v = Eval(t.GetRange(3, t.Count - 3), ctx)
                If t(2).IsOp("+=") Then v = Add(ctx.Vars(name), v)
                If t(2).IsOp("-=") Then v = ToDouble(ctx.Vars(name)) - ToDouble(v)
                ctx.Vars(name) = ConvertTo(ctx.Types(name), v)
                Return
            End If
            Dim opt = t(1).Text.ToUpperInvariant()
            Dim onOff = t(t.Count - 1).IsWord("ON")
            ' SET options other than NOCOUNT, FMTONLY and ROWCOUNT are accepted and ignored, while
            ' SQL Server applies options such as XACT_ABORT or DATEFORMAT.
            Select Case opt
                Case "NOCOUNT" : NoCount = onOff
                Case "FMTONLY" : FmtOnly = onOff
                Case "ROWCOUNT" : RowCountLimit = CInt(ToLong(Eval(t.GetRange(2, t.Count - 2), ctx)))
            End Select
        End Sub

        Private Function Add(a As Object, b As Object) As Object
            If TypeOf a Is String OrElse TypeOf b Is String Then Return Convert.ToString(a) & Convert.ToString(b)
            Return ToDouble(a) + ToDouble(b)
        End Function

        Private Sub DoDeclare(t As List(Of Tok), ctx As Ctx)
            For Each d In SplitCommas(t.GetRange(1, t.Count - 1))
                If d.Count = 0 Then Continue For
                Dim j = 1
                If j < d.Count AndAlso d(j).IsWord("AS") Then j += 1
                Dim e = d.FindIndex(Function(x) x.IsOp("="))
                Dim ty = String.Join("", d.GetRange(j, If(e < 0, d.Count, e) - j).Select(Function(x) x.Text)).ToLowerInvariant()
                ctx.Types(d(0).Text) = ty
                ctx.Vars(d(0).Text) = If(e < 0, DBNull.Value, ConvertTo(ty, Eval(d.GetRange(e + 1, d.Count - e - 1), ctx)))
            Next
        End Sub

        ' EXEC [@r =] name arg, @p = arg [OUTPUT] ...
        Private Sub DoExec(t As List(Of Tok), ctx As Ctx)
            Dim retVar As String = Nothing
            If t.Count > 2 AndAlso t(0).Kind = TokKind.Var AndAlso t(1).IsOp("=") Then
                retVar = t(0).Text : t = t.GetRange(2, t.Count - 2)
            End If
            Dim parts As New List(Of String)
            Dim i = 0
            While i < t.Count AndAlso (t(i).IsName OrElse t(i).IsOp("."))
                If t(i).IsName Then parts.Add(t(i).Text) Else If i > 0 AndAlso t(i - 1).IsOp(".") Then parts.Add("dbo")
                i += 1
                If i < t.Count AndAlso t(i - 1).IsName AndAlso Not t(i).IsOp(".") Then Exit While
            End While
            Dim args As New List(Of Arg)
            For Each a In SplitCommas(t.GetRange(i, t.Count - i))
                If a.Count = 0 Then Continue For
                Dim ar As New Arg
                If a.Count > 2 AndAlso a(0).Kind = TokKind.Var AndAlso a(1).IsOp("=") Then
                    ar.Name = a(0).Text : a = a.GetRange(2, a.Count - 2)
                End If
                If a.Count > 1 AndAlso (a(a.Count - 1).IsWord("OUTPUT") OrElse a(a.Count - 1).IsWord("OUT")) Then
                    a = a.GetRange(0, a.Count - 1)
                    If a(0).Kind = TokKind.Var Then ar.OutVar = a(0).Text
                End If
                If a.Count = 1 AndAlso a(0).IsWord("DEFAULT") Then Continue For
                If a.Count = 1 AndAlso a(0).Kind = TokKind.Word AndAlso Not a(0).IsWord("NULL") Then
                    ar.Value = a(0).Text
                Else
                    ar.Value = Eval(a, ctx)
                End If
                args.Add(ar)
            Next
            Dim cat = If(parts.Count >= 3, parts(parts.Count - 3), CurCat)
            Dim outs As New Dictionary(Of String, Object)
            Dim ret = CallProc(cat, parts(parts.Count - 1), args, outs)
            For Each a In args
                If a.OutVar IsNot Nothing AndAlso outs.ContainsKey(a.Name) Then ctx.Vars(a.OutVar) = outs(a.Name)
            Next
            If retVar IsNot Nothing Then ctx.Vars(retVar) = CLng(ret)
            If Depth = 0 Then
                Out.ReturnStatus(ret)
                Out.Done(TokenWriter.TDoneProc, TokenWriter.MORE, 0, 0)
            End If
        End Sub

        Public Function CallProc(cat As String, name As String, args As List(Of Arg), outs As Dictionary(Of String, Object)) As Integer
            If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then Return ExecuteSql(args)
            Dim def = GetProc(Me, cat, name)
            If def Is Nothing Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
            Dim c As New Ctx
            Dim pos = 0
            For Each p In def.Params
                Dim a = args.FirstOrDefault(Function(x) x.Name IsNot Nothing AndAlso x.Name.Equals(p.Name, StringComparison.OrdinalIgnoreCase))
                If a Is Nothing AndAlso pos < args.Count AndAlso args(pos).Name Is Nothing Then a = args(pos)
                pos += 1
                c.Types(p.Name) = p.Type
                If a IsNot Nothing Then
                    c.Vars(p.Name) = ConvertTo(p.Type, a.Value)
                ElseIf p.DefaultToks IsNot Nothing Then
                    c.Vars(p.Name) = ConvertTo(p.Type, Eval(p.DefaultToks, c))
                Else
                    Throw New SqlError(201, "Procedure or function '" & def.Name & "' expects parameter '" & p.Name & "', which was not supplied.")
                End If
            Next
            If args.Count > def.Params.Count Then Throw New SqlError(8144, "Procedure or function " & def.Name & " has too many arguments specified.")
            Dim saved = CurCat, savedNoCount = NoCount
            CurCat = def.Catalog
            Depth += 1
            Try
                ExecNodes(def.Body, c)
            Finally
                Depth -= 1
                CurCat = saved : NoCount = savedNoCount
            End Try
            For Each p In def.Params
                If p.IsOutput Then outs(p.Name) = c.Vars(p.Name)
            Next
            Return c.ReturnValue
        End Function

        ' sp_executesql @stmt, @params, @p1 = v1, ...
        Private Function ExecuteSql(args As List(Of Arg)) As Integer
            Dim c As New Ctx
            Dim decl = If(args.Count > 1, Convert.ToString(args(1).Value), "")
            Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim q = False
            For Each d In SplitCommas(Tokenize(decl, q))
                If d.Count > 1 Then types(d(0).Text) = String.Join("", d.Skip(1).Select(Function(x) x.Text)).ToLowerInvariant()
            Next
            For k = 2 To args.Count - 1
                Dim a = args(k)
                Dim nm = If(a.Name, If(k - 2 < types.Count, types.Keys(k - 2), "@p" & k))
                c.Types(nm) = If(types.ContainsKey(nm), types(nm), "")
                c.Vars(nm) = ConvertTo(c.Types(nm), a.Value)
            Next
            Depth += 1
            Try
                RunBatch(Convert.ToString(args(0).Value), c)
            Finally
                Depth -= 1
            End Try
            ' OUTPUT parameters of sp_executesql get nothing back here, since outs is never
            ' filled, while SQL Server copies their values to the caller's variables.
            Return 0
        End Function

        ' ---- statements on SQLite ----

        Private Function MakeCommand(t As List(Of Tok), ctx As Ctx, prefix As String, suffix As String) As SqliteCommand
            Dim cmd = Conn.CreateCommand()
            cmd.CommandText = prefix & Rewrite(t, AddressOf MapCat, Function(v) (ctx.Types.ContainsKey(v) AndAlso (ctx.Types(v).Contains("char") OrElse ctx.Types(v).Contains("text"))) OrElse (ctx.Vars.ContainsKey(v) AndAlso TypeOf ctx.Vars(v) Is String)) & suffix
            For Each v In t.Where(Function(x) x.Kind = TokKind.Var).Select(Function(x) x.Text).Distinct(StringComparer.OrdinalIgnoreCase)
                Dim nm = New Tok(TokKind.Var, v).Sql()
                If Not nm.StartsWith("@") Then Continue For
                If cmd.Parameters.Contains(nm) Then Continue For
                Dim val As Object
                If v.StartsWith("@@") Then
                    Select Case v.ToUpperInvariant()
                        Case "@@ROWCOUNT" : val = LastCount
                        Case "@@TRANCOUNT" : val = CLng(TranCount)
                        ' @@ERROR and @@SPID always read 0 and any other @@ function gives NULL,
                        ' while SQL Server gives the last statement's error number and the
                        ' session's id.
                        Case "@@ERROR", "@@SPID" : val = 0L
                        Case Else : val = DBNull.Value
                    End Select
                ElseIf ctx.Vars.ContainsKey(v) Then
                    val = ctx.Vars(v)
                Else
                    Throw New SqlError(137, "Must declare the scalar variable """ & v & """.", 15)
                End If
                cmd.Parameters.AddWithValue(nm, val)
            Next
            Return cmd
        End Function

        Public Function Eval(t As List(Of Tok), ctx As Ctx) As Object
            If t.Count = 1 AndAlso t(0).Kind = TokKind.Str Then Return t(0).Text
            If t.Count = 1 AndAlso t(0).Kind = TokKind.Var AndAlso ctx.Vars.ContainsKey(t(0).Text) Then Return ctx.Vars(t(0).Text)
            Using cmd = MakeCommand(t, ctx, "SELECT ", "")
                Return Run(Function() cmd.ExecuteScalar())
            End Using
        End Function

        Private Function EvalBool(t As List(Of Tok), ctx As Ctx) As Boolean
            Using cmd = MakeCommand(t, ctx, "SELECT CASE WHEN ", " THEN 1 ELSE 0 END")
                Return ToLong(Run(Function() cmd.ExecuteScalar())) = 1
            End Using
        End Function

        Private Function IsAssignSelect(t As List(Of Tok)) As Boolean
            Dim i = 1
            If i < t.Count AndAlso t(i).IsWord("TOP") Then i += 2
            Return i + 1 < t.Count AndAlso t(i).Kind = TokKind.Var AndAlso t(i + 1).IsOp("=")
        End Function

        ' SELECT @a = expr, @b = expr FROM ...: the last row sets the variables.
        Private Sub AssignSelect(t As List(Of Tok), ctx As Ctx)
            Dim i = 1
            Dim d = 0
            Dim e = t.Count
            For j = 1 To t.Count - 1
                If t(j).IsOp("(") Then d += 1
                If t(j).IsOp(")") Then d -= 1
                If d = 0 AndAlso (t(j).IsWord("FROM") OrElse t(j).IsWord("WHERE") OrElse t(j).IsWord("ORDER") OrElse t(j).IsWord("GROUP")) Then e = j : Exit For
            Next
            Dim vars As New List(Of String)
            Dim q As New List(Of Tok) From {t(0)}
            For Each item In SplitCommas(t.GetRange(1, e - 1))
                If item.Count > 0 AndAlso item(0).IsWord("TOP") Then q.AddRange(item.GetRange(0, 2)) : item = item.GetRange(2, item.Count - 2)
                If vars.Count > 0 Then q.Add(New Tok(TokKind.Op, ","))
                vars.Add(item(0).Text)
                q.AddRange(item.GetRange(2, item.Count - 2))
            Next
            q.AddRange(t.GetRange(e, t.Count - e))
            Dim n = 0L
            Using cmd = MakeCommand(q, ctx, "", "")
                Using r = Run(Function() cmd.ExecuteReader())
                    While r.Read()
                        For k = 0 To vars.Count - 1
                            If Not ctx.Vars.ContainsKey(vars(k)) Then Throw New SqlError(137, "Must declare the scalar variable """ & vars(k) & """.", 15)
                            ctx.Vars(vars(k)) = ConvertTo(If(ctx.Types.ContainsKey(vars(k)), ctx.Types(vars(k)), ""), SafeValue(r, k))
                        Next
                        n += 1
                    End While
                End Using
            End Using
            LastCount = n
            Done(&HC1, n)
        End Sub

        Private Sub Query(t As List(Of Tok), ctx As Ctx)
            Dim code = 0
            Select Case t(0).Text.ToUpperInvariant()
                Case "SELECT" : code = &HC1
                Case "INSERT" : code = &HC3
                Case "DELETE", "TRUNCATE" : code = &HC4
                Case "UPDATE" : code = &HC5
            End Select
            Using cmd = MakeCommand(t, ctx, "", "")
                If code <> &HC1 Then
                    Dim n = Run(Function() cmd.ExecuteNonQuery())
                    LastCount = If(code = 0, 0, n)
                    Done(code, LastCount)
                    Return
                End If
                Using r = Run(Function() cmd.ExecuteReader())
                    Dim rows As New List(Of Object())
                    ' SET ROWCOUNT limits only the rows a SELECT sends here, while in SQL Server
                    ' it also stops INSERT, UPDATE and DELETE after that many rows.
                    While (Not FmtOnly) AndAlso (RowCountLimit = 0 OrElse rows.Count < RowCountLimit) AndAlso r.Read()
                        Dim vals(r.FieldCount - 1) As Object
                        For k = 0 To r.FieldCount - 1 : vals(k) = SafeValue(r, k) : Next
                        rows.Add(vals)
                    End While
                    Dim cols As New List(Of Column)
                    For k = 0 To r.FieldCount - 1
                        Dim c = Column.FromDecl(r.GetName(k), DeclType(r, k))
                        If c Is Nothing Then c = Column.Infer(r.GetName(k), rows.Select(Function(x) x(k)))
                        ' a UNION declares the type of its first SELECT: a longer value of a later one widens it
                        Dim w = rows.Select(Function(x) If(TypeOf x(k) Is DBNull, 0, Convert.ToString(x(k), CultureInfo.InvariantCulture).Length)).DefaultIfEmpty(0).Max()
                        If c.Kind = "nvarchar" AndAlso c.Len > 0 AndAlso w * 2 > c.Len Then c.Len = If(w > 4000, -1, w * 2)
                        cols.Add(c)
                    Next
                    LastCount = rows.Count
                    If Not ScriptMode Then Out.ResultSet(cols, rows)
                    Done(code, rows.Count)
                End Using
            End Using
        End Sub

        Private Function DeclType(r As SqliteDataReader, k As Integer) As String
            Try
                Return r.GetDataTypeName(k)
            Catch
                Return ""
            End Try
        End Function

        Private Shared Function SafeValue(r As SqliteDataReader, k As Integer) As Object
            Try
                Return r.GetValue(k)
            Catch
                Try
                    Return r.GetString(k)
                Catch
                    Return DBNull.Value
                End Try
            End Try
        End Function

        Private Sub Done(code As Integer, count As Long)
            If ScriptMode OrElse Out Is Nothing Then Return
            Dim st = TokenWriter.MORE Or If(NoCount OrElse code = 0, 0, TokenWriter.COUNT)
            Out.Done(If(Depth > 0, TokenWriter.TDoneInProc, TokenWriter.TDone), st, code, count)
        End Sub

        ' SQLite's errors as SQL Server's numbers and messages.
        Private Function Run(Of T)(f As Func(Of T)) As T
            Try
                Return f()
            Catch ex As SqliteException
                Dim m = ex.Message
                Dim p = m.IndexOf(ControlChars.Lf)
                If p >= 0 Then m = m.Substring(p + 1).Trim()
                If m.Contains("no such table:") Then Throw New SqlError(208, "Invalid object name '" & m.Substring(m.IndexOf(":"c) + 1).Trim() & "'.")
                If m.Contains("no such column:") Then Throw New SqlError(207, "Invalid column name '" & m.Substring(m.IndexOf(":"c) + 1).Trim() & "'.")
                If m.Contains("UNIQUE constraint") Then Throw New SqlError(2627, "Violation of PRIMARY KEY constraint. Cannot insert duplicate key (" & m & ").", 14)
                If m.Contains("NOT NULL constraint") Then Throw New SqlError(515, "Cannot insert the value NULL into column (" & m & ").")
                ' Any other SQLite error arrives as number 50000 with SQLite's own text, not with
                ' the number SQL Server would report.
                Throw New SqlError(50000, m)
            End Try
        End Function

        ' ---- values ----

        Public Shared Function ToLong(v As Object) As Long
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1
                Dim d As Double
                ' A decimal string such as '1.5' truncates to 1 here and 'true' gives 1, while SQL
                ' Server's conversion of either to int fails with error 245.
                If Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return CLng(Math.Truncate(d))
                Throw New SqlError(245, "Conversion failed when converting the varchar value '" & s & "' to data type int.")
            End If
            If TypeOf v Is DateTime OrElse TypeOf v Is Byte() Then Return 0
            Return CLng(Math.Truncate(Convert.ToDecimal(v, CultureInfo.InvariantCulture)))
        End Function

        Public Shared Function ToDouble(v As Object) As Double
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is String Then
                Dim d As Double
                ' A string that does not parse gives 0 here, so decimal, money and float variables
                ' take 0 where SQL Server raises a conversion error.
                Double.TryParse(CStr(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d)
                Return d
            End If
            If TypeOf v Is DateTime OrElse TypeOf v Is Byte() Then Return 0
            Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
        End Function

        Public Shared Function ToDate(v As Object) As Object
            If TypeOf v Is DateTime Then Return v
            Dim d As DateTime
            Dim s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
            If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            If DateTime.TryParseExact(s, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            ' A string that is not a date becomes NULL here, while SQL Server raises conversion
            ' error 241.
            Return DBNull.Value
        End Function

        ' A value as SQLite keeps it for a T-SQL type: integers, reals, text, blobs.
        Public Shared Function ConvertTo(ty As String, v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            ty = If(ty, "").ToLowerInvariant()
            If ty.Contains("int") OrElse ty = "bit" Then Return ToLong(v)
            If ty.StartsWith("decimal") OrElse ty.StartsWith("numeric") OrElse ty.Contains("money") OrElse ty = "float" OrElse ty = "real" Then Return ToDouble(v)
            If ty.Contains("date") Then
                Dim d = ToDate(v)
                ' Every type whose name holds "date" stores 'yyyy-MM-dd HH:mm:ss'. A date
                ' therefore keeps a time of day, and fractions of a second are dropped, unlike SQL
                ' Server's date, which has no time, and datetime, which keeps about 3
                ' milliseconds.
                If TypeOf d Is DateTime Then Return CDate(d).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                Return DBNull.Value
            End If
            If ty.Contains("char") OrElse ty.Contains("text") Then
                Dim s = Convert.ToString(v, CultureInfo.InvariantCulture)
                If TypeOf v Is DateTime Then s = CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                If TypeOf v Is Boolean Then s = If(CBool(v), "1", "0")
                ' char(n) holds n characters: shorter values pad with spaces, longer ones are cut
                Dim m = Text.RegularExpressions.Regex.Match(ty, "^n?char\((\d+)\)$")
                ' varchar(n) and nvarchar(n) values are not cut to n here, while SQL Server
                ' truncates a longer value assigned to such a variable.
                If m.Success Then s = s.PadRight(CInt(m.Groups(1).Value)).Substring(0, CInt(m.Groups(1).Value))
                Return s
            End If
            Return Plain(v)
        End Function

        Public Shared Function Plain(v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Long Then Return Convert.ToInt64(v)
            If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
            If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            If TypeOf v Is Guid Then Return v.ToString()
            Return v
        End Function
    End Class
End Namespace
