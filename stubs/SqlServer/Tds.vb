' A stand-in for Microsoft SQL Server written for this project: the TDS 7.4 side (packets,
' pre-login, LOGIN7, SQL batch, RPC, transaction manager requests and the answer tokens).
Imports System.Globalization
Imports System.Net.Sockets

Namespace SqlServer

    ' A result column with the SQL Server type it is sent as.
    Public Class Column
        Public Name, Kind As String
        Public Len As Integer = -1
        Public Prec As Byte = 18, Scale As Byte = 0

        Public Shared Function FromDecl(name As String, decl As String) As Column
            If String.IsNullOrEmpty(decl) Then Return Nothing
            Dim d = decl.ToLowerInvariant().Trim()
            Dim b = d, a As String = ""
            Dim p = d.IndexOf("("c)
            If p > 0 Then b = d.Substring(0, p).Trim() : a = d.Substring(p + 1).TrimEnd(")"c, " "c)
            Dim c As New Column With {.Name = name}
            Select Case b
                Case "int", "integer", "mediumint" : c.Kind = "int"
                Case "bigint" : c.Kind = "bigint"
                Case "smallint" : c.Kind = "smallint"
                Case "tinyint" : c.Kind = "tinyint"
                Case "bit", "boolean" : c.Kind = "bit"
                Case "float", "double", "real" : c.Kind = "float"
                Case "money", "smallmoney" : c.Kind = "money"
                Case "decimal", "numeric"
                    c.Kind = "decimal"
                    Dim ps = a.Split(","c)
                    If a <> "" Then c.Prec = CByte(ps(0).Trim())
                    If ps.Length > 1 Then c.Scale = CByte(ps(1).Trim())
                ' date and datetime2 declarations are sent as the legacy datetime type, so they
                ' keep only its 1/300-second resolution. SQL Server sends them as their own types.
                Case "datetime", "smalldatetime", "date", "datetime2" : c.Kind = "datetime"
                Case "binary", "varbinary", "image", "blob" : c.Kind = "varbinary"
                Case Else
                    ' uniqueidentifier and xml columns go out here as nvarchar text, while SQL
                    ' Server sends them as its GUID and XML types.
                    If b.Contains("char") OrElse b.Contains("text") OrElse b = "sysname" OrElse b = "uniqueidentifier" OrElse b = "xml" Then
                        c.Kind = "nvarchar"
                        Dim n As Integer
                        If Integer.TryParse(a, n) AndAlso n > 0 AndAlso n <= 4000 AndAlso Not b.Contains("text") Then c.Len = n * 2
                    Else
                        Return Nothing
                    End If
            End Select
            Return c
        End Function

        Public Shared Function Infer(name As String, vals As IEnumerable(Of Object)) As Column
            Dim c As New Column With {.Name = name, .Kind = "nvarchar"}
            Dim v = vals.FirstOrDefault(Function(x) x IsNot Nothing AndAlso Not TypeOf x Is DBNull)
            If v Is Nothing Then Return c
            If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short Then
                Dim big = vals.Any(Function(x) (TypeOf x Is Long) AndAlso (CLng(x) > Integer.MaxValue OrElse CLng(x) < Integer.MinValue))
                c.Kind = If(big, "bigint", "int")
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                c.Kind = "float"
            ElseIf TypeOf v Is Decimal Then
                c.Kind = "money"
            ElseIf TypeOf v Is Boolean Then
                c.Kind = "bit"
            ElseIf TypeOf v Is DateTime Then
                c.Kind = "datetime"
            ElseIf TypeOf v Is Byte() Then
                c.Kind = "varbinary"
            ElseIf vals.All(Function(x) x Is Nothing OrElse TypeOf x Is DBNull OrElse (TypeOf x Is String AndAlso Text.RegularExpressions.Regex.IsMatch(CStr(x), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$"))) Then
                c.Kind = "datetime"
            End If
            Return c
        End Function
    End Class

    ' Builds the answer: a stream of tokens, sent as packets of type 4 when the request is done.
    Public Class TokenWriter
        Public Const TDone As Byte = &HFD, TDoneProc As Byte = &HFE, TDoneInProc As Byte = &HFF
        Public Const MORE As Integer = 1, ERR As Integer = 2, COUNT As Integer = &H10, ATTN As Integer = &H20
        Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
        Public Ms As New MemoryStream
        Public W As New BinaryWriter(Ms)

        Public Sub BVarchar(s As String)
            s = If(s, "")
            W.Write(CByte(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
        End Sub

        Public Sub EnvChange(type As Byte, nv As String, ov As String)
            W.Write(CByte(&HE3)) : W.Write(CUShort(3 + 2 * nv.Length + 2 * ov.Length))
            W.Write(type) : BVarchar(nv) : BVarchar(ov)
        End Sub

        Public Sub EnvChangeBytes(type As Byte, nv As Byte(), ov As Byte())
            W.Write(CByte(&HE3)) : W.Write(CUShort(3 + nv.Length + ov.Length))
            W.Write(type)
            W.Write(CByte(nv.Length)) : W.Write(nv)
            W.Write(CByte(ov.Length)) : W.Write(ov)
        End Sub

        Public Sub LoginAck()
            Dim prog = "Microsoft SQL Server"
            W.Write(CByte(&HAD)) : W.Write(CUShort(1 + 4 + 1 + 2 * prog.Length + 4))
            W.Write(CByte(1)) : W.Write(New Byte() {&H74, 0, 0, 4})
            BVarchar(prog) : W.Write(New Byte() {11, 0, &HC, &H38})
        End Sub

        Public Sub Done(token As Byte, status As Integer, cmd As Integer, count As Long)
            W.Write(token) : W.Write(CUShort(status)) : W.Write(CUShort(cmd)) : W.Write(CULng(Math.Max(0, count)))
        End Sub

        Public Sub ReturnStatus(v As Integer)
            W.Write(CByte(&H79)) : W.Write(v)
        End Sub

        Public Sub [Error](num As Integer, cls As Byte, msg As String, proc As String)
            Dim srv = "SQLSTANDIN"
            W.Write(CByte(&HAA))
            W.Write(CUShort(4 + 1 + 1 + 2 + 2 * msg.Length + 1 + 2 * srv.Length + 1 + 2 * If(proc, "").Length + 4))
            ' The state is always 1, the server name is fixed, and the line number written last is
            ' always 1. SQL Server reports the line of the failing statement.
            W.Write(num) : W.Write(CByte(1)) : W.Write(cls)
            W.Write(CUShort(msg.Length)) : W.Write(Encoding.Unicode.GetBytes(msg))
            BVarchar(srv) : BVarchar(proc) : W.Write(1)
        End Sub

        Public Sub ResultSet(cols As List(Of Column), rows As List(Of Object()))
            W.Write(CByte(&H81)) : W.Write(CUShort(cols.Count))
            For Each c In cols
                W.Write(0UI) : W.Write(CUShort(1))
                TypeInfo(c)
                BVarchar(c.Name)
            Next
            For Each r In rows
                W.Write(CByte(&HD1))
                For k = 0 To cols.Count - 1 : Value(cols(k), r(k)) : Next
            Next
        End Sub

        Public Sub TypeInfo(c As Column)
            Select Case c.Kind
                Case "nvarchar"
                    W.Write(CByte(&HE7)) : W.Write(CUShort(If(c.Len > 0, c.Len, &HFFFF))) : W.Write(Collation)
                Case "int" : W.Write(New Byte() {&H26, 4})
                Case "bigint" : W.Write(New Byte() {&H26, 8})
                Case "smallint" : W.Write(New Byte() {&H26, 2})
                Case "tinyint" : W.Write(New Byte() {&H26, 1})
                Case "bit" : W.Write(New Byte() {&H68, 1})
                Case "float" : W.Write(New Byte() {&H6D, 8})
                Case "money" : W.Write(New Byte() {&H6E, 8})
                Case "datetime" : W.Write(New Byte() {&H6F, 8})
                Case "decimal" : W.Write(New Byte() {&H6A, 17, c.Prec, c.Scale})
                Case "varbinary" : W.Write(CByte(&HA5)) : W.Write(CUShort(&HFFFF))
            End Select
        End Sub

        Private Sub Plp(b As Byte())
            If b Is Nothing Then W.Write(ULong.MaxValue) : Return
            W.Write(CULng(b.Length))
            If b.Length > 0 Then W.Write(b.Length) : W.Write(b)
            W.Write(0)
        End Sub

        Public Sub Value(c As Column, v As Object)
            Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
            If Not isNull AndAlso c.Kind = "datetime" Then
                v = Session.ToDate(v) : isNull = TypeOf v Is DBNull
            End If
            Select Case c.Kind
                Case "nvarchar"
                    Dim b As Byte() = Nothing
                    If Not isNull Then
                        Dim s As String
                        If TypeOf v Is Byte() Then
                            s = Encoding.UTF8.GetString(CType(v, Byte()))
                        ElseIf TypeOf v Is DateTime Then
                            s = CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
                        ElseIf TypeOf v Is Boolean Then
                            s = If(CBool(v), "1", "0")
                        Else
                            s = Convert.ToString(v, CultureInfo.InvariantCulture)
                        End If
                        b = Encoding.Unicode.GetBytes(s)
                    End If
                    If c.Len > 0 Then
                        If b Is Nothing Then
                            W.Write(CUShort(&HFFFF))
                        Else
                            If b.Length > c.Len Then Array.Resize(b, c.Len)
                            W.Write(CUShort(b.Length)) : W.Write(b)
                        End If
                    Else
                        Plp(b)
                    End If
                Case "varbinary"
                    If isNull Then
                        Plp(Nothing)
                    ElseIf TypeOf v Is Byte() Then
                        Plp(CType(v, Byte()))
                    Else
                        Plp(Encoding.UTF8.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture)))
                    End If
                Case Else
                    If isNull Then W.Write(CByte(0)) : Return
                    Select Case c.Kind
                        Case "int" : W.Write(CByte(4)) : W.Write(CInt(Session.ToLong(v)))
                        Case "bigint" : W.Write(CByte(8)) : W.Write(Session.ToLong(v))
                        Case "smallint" : W.Write(CByte(2)) : W.Write(CShort(Session.ToLong(v)))
                        Case "tinyint" : W.Write(CByte(1)) : W.Write(CByte(Session.ToLong(v) And &HFF))
                        Case "bit" : W.Write(CByte(1)) : W.Write(CByte(If(Session.ToLong(v) <> 0, 1, 0)))
                        Case "float" : W.Write(CByte(8)) : W.Write(Session.ToDouble(v))
                        Case "money"
                            Dim m = CLng(Math.Round(CDec(Session.ToDouble(v)) * 10000D))
                            W.Write(CByte(8)) : W.Write(CInt(m >> 32)) : W.Write(CUInt(m And &HFFFFFFFFL))
                        Case "datetime"
                            Dim d = CDate(v)
                            Dim days = (d.Date - New DateTime(1900, 1, 1)).Days
                            Dim ticks = CUInt(Math.Min(25919999, Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                            W.Write(CByte(8)) : W.Write(days) : W.Write(ticks)
                        Case "decimal"
                            Dim x = Math.Round(CDec(Session.ToDouble(v)), c.Scale)
                            For k = 1 To c.Scale : x *= 10D : Next
                            Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(x)))
                            W.Write(CByte(17)) : W.Write(CByte(If(x < 0, 0, 1)))
                            W.Write(bits(0)) : W.Write(bits(1)) : W.Write(bits(2)) : W.Write(0)
                    End Select
            End Select
        End Sub
    End Class

    ' One client: reads requests, answers them.
    Public Class Connection
        Private ReadOnly Client As TcpClient
        Private ReadOnly Net As NetworkStream
        Private PacketSize As Integer = 4096
        Private ReadOnly S As New Session

        Sub New(c As TcpClient)
            Client = c : Net = c.GetStream()
        End Sub

        Public Sub Serve()
            Try
                While True
                    Dim type As Byte
                    Dim msg = ReadMessage(type)
                    If msg Is Nothing Then Exit While
                    S.Out = New TokenWriter
                    Select Case type
                        Case 18 : PreLogin()
                        Case 16 : If Not Login(msg) Then Send() : Exit While
                        Case 1 : Request(Sub() S.RunBatch(Encoding.Unicode.GetString(msg, Skip(msg), msg.Length - Skip(msg)), New Ctx), TokenWriter.TDone)
                        Case 3 : Rpc(msg)
                        Case 14 : Request(Sub() Tm(msg), TokenWriter.TDone)
                        Case 6 : S.Out.Done(TokenWriter.TDone, TokenWriter.ATTN, 0, 0)
                        Case Else : Exit While
                    End Select
                    Send()
                End While
            Catch ex As IOException
            Catch ex As Exception
                Console.Error.WriteLine("SqlServer: " & ex.ToString())
            Finally
                S.Close()
                Client.Close()
            End Try
        End Sub

        Private Function ReadExact(n As Integer) As Byte()
            Dim b(n - 1) As Byte
            Dim got = 0
            While got < n
                Dim k = Net.Read(b, got, n - got)
                If k <= 0 Then Return Nothing
                got += k
            End While
            Return b
        End Function

        Private Function ReadMessage(ByRef type As Byte) As Byte()
            Dim ms As New MemoryStream
            Do
                Dim h = ReadExact(8)
                If h Is Nothing Then Return Nothing
                type = h(0)
                Dim len = (CInt(h(2)) << 8) Or h(3)
                If len > 8 Then
                    Dim body = ReadExact(len - 8)
                    If body Is Nothing Then Return Nothing
                    ms.Write(body, 0, body.Length)
                End If
                If (h(1) And 1) = 1 Then Exit Do
            Loop
            Return ms.ToArray()
        End Function

        Private Sub Send()
            Dim data = S.Out.Ms.ToArray()
            If data.Length = 0 Then Return
            Dim pos = 0, id = 1
            Dim max = PacketSize - 8
            Do
                Dim n = Math.Min(max, data.Length - pos)
                Dim last = pos + n >= data.Length
                Dim p(n + 7) As Byte
                p(0) = 4 : p(1) = CByte(If(last, 1, 0))
                p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And &HFF)
                p(6) = CByte(id And &HFF)
                Buffer.BlockCopy(data, pos, p, 8, n)
                Net.Write(p, 0, p.Length)
                pos += n : id += 1
                If last Then Exit Do
            Loop
            S.Out = New TokenWriter
        End Sub

        ' ALL_HEADERS: its total length comes first.
        Private Shared Function Skip(msg As Byte()) As Integer
            If msg.Length < 4 Then Return 0
            Return BitConverter.ToInt32(msg, 0)
        End Function

        Private Sub PreLogin()
            ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, end
            Dim o = S.Out.W
            Dim opts = {New Byte() {0, 26, 6}, New Byte() {1, 32, 1}, New Byte() {2, 33, 1}, New Byte() {3, 34, 0}, New Byte() {4, 34, 1}}
            For Each x In opts
                o.Write(x(0)) : o.Write(CByte(0)) : o.Write(x(1)) : o.Write(CByte(0)) : o.Write(x(2))
            Next
            o.Write(CByte(&HFF))
            o.Write(New Byte() {11, 0, &HC, &H38, 0, 0, 2, 0, 0})
        End Sub

        Private Shared Function LoginString(msg As Byte(), at As Integer) As String
            Dim off = BitConverter.ToUInt16(msg, at), n = BitConverter.ToUInt16(msg, at + 2)
            Return Encoding.Unicode.GetString(msg, off, n * 2)
        End Function

        Private Function Login(msg As Byte()) As Boolean
            Dim size = BitConverter.ToInt32(msg, 8)
            ' Only the database name is read from LOGIN7. The user name and password are never
            ' checked, so any login succeeds when the database exists, unlike SQL Server, which
            ' authenticates the login.
            Dim db = LoginString(msg, 68)
            If db = "" Then db = "PUB"
            Dim cat = Catalogs.Find(db)
            If cat Is Nothing Then
                S.Out.Error(18456, 14, "Cannot open database """ & db & """ requested by the login. The login failed.", "")
                S.Out.Done(TokenWriter.TDone, TokenWriter.ERR, 0, 0)
                Return False
            End If
            S.Open(cat)
            S.Out.EnvChange(1, cat, "master")
            S.Out.EnvChangeBytes(7, TokenWriter.Collation, New Byte() {})
            S.Out.LoginAck()
            If size >= 512 AndAlso size <= 32767 Then PacketSize = size
            S.Out.EnvChange(4, PacketSize.ToString(), "4096")
            S.Out.Done(TokenWriter.TDone, 0, 0, 0)
            Return True
        End Function

        ' Runs a request; an error becomes an ERROR token and the final DONE carries the error bit.
        Private Sub Request(body As Action, final As Byte)
            Dim st = 0
            Try
                body()
            Catch ex As SqlError
                S.Out.Error(ex.Number, ex.Cls, ex.Message, "")
                st = TokenWriter.ERR
            Catch ex As Exception
                ' Any exception other than SqlError becomes error 50000, class 16, where SQL
                ' Server would raise the specific error number for the failure.
                S.Out.Error(50000, 16, ex.Message, "")
                st = TokenWriter.ERR
            End Try
            S.Depth = 0
            S.Out.Done(final, st, 0, 0)
        End Sub

        ' TM request: 5 begin, 7 commit, 8 rollback, 9 save.
        Private Sub Tm(msg As Byte())
            Dim p = Skip(msg)
            ' Only begin, commit and rollback are acted on. Save (9) and any other request type
            ' are ignored and get a plain DONE, whereas SQL Server sets a savepoint for 9. The
            ' isolation level and transaction name sent with begin are not read.
            Select Case BitConverter.ToUInt16(msg, p)
                Case 5 : S.BeginTran()
                Case 7 : If S.TranCount > 0 Then S.TranCount = 1 : S.CommitTran()
                Case 8 : If S.TranCount > 0 Then S.RollbackTran()
            End Select
        End Sub

        ' ---- RPC ----

        Private Sub Rpc(msg As Byte())
            Dim p = Skip(msg)
            While p < msg.Length
                Dim name As String
                Dim nl = BitConverter.ToUInt16(msg, p) : p += 2
                If nl = &HFFFF Then
                    Dim id = BitConverter.ToUInt16(msg, p) : p += 2
                    ' Only procedure id 10 is mapped to a real name. Other well-known ids become
                    ' sp_ followed by the number, not the procedure names SQL Server uses for
                    ' those ids.
                    name = If(id = 10, "sp_executesql", "sp_" & id)
                Else
                    name = Encoding.Unicode.GetString(msg, p, nl * 2) : p += nl * 2
                End If
                ' The RPC option flags are skipped, so options such as WITH RECOMPILE or
                ' no-metadata have no effect here.
                p += 2
                Dim args As New List(Of Arg)
                Dim outs As New List(Of Boolean)
                While p < msg.Length AndAlso msg(p) <> &H80 AndAlso msg(p) <> &HFF
                    Dim pl = msg(p) : p += 1
                    Dim pn = Encoding.Unicode.GetString(msg, p, pl * 2) : p += pl * 2
                    Dim status = msg(p) : p += 1
                    Dim a As New Arg With {.Name = If(pn = "", Nothing, pn), .Value = ReadValue(msg, p)}
                    args.Add(a) : outs.Add((status And 1) = 1)
                End While
                Dim last = p >= msg.Length
                If Not last Then p += 1
                Dim nm = name
                Request(Sub()
                            Dim parts = nm.Replace("[", "").Replace("]", "").Split("."c)
                            Dim cat = If(parts.Length >= 3 AndAlso parts(0) <> "", parts(0), S.CurCat)
                            Dim o As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                            Dim ret = S.CallProc(cat, parts(parts.Length - 1), args, o)
                            S.Out.ReturnStatus(ret)
                            For k = 0 To args.Count - 1
                                If outs(k) AndAlso args(k).Name IsNot Nothing AndAlso o.ContainsKey(args(k).Name) Then ReturnValue(k, args(k).Name, o(args(k).Name))
                            Next
                        End Sub, TokenWriter.TDoneProc)
                If Not last Then
                    ' the DONEPROC just written gets the MORE bit
                    Dim buf = S.Out.Ms.GetBuffer()
                    buf(CInt(S.Out.Ms.Length) - 12) = CByte(buf(CInt(S.Out.Ms.Length) - 12) Or TokenWriter.MORE)
                End If
            End While
        End Sub

        Private Sub ReturnValue(ordinal As Integer, name As String, v As Object)
            ' The output parameter's type is inferred from the returned value, not taken from the
            ' type the client declared for it as SQL Server would.
            Dim c = Column.Infer(name, {v})
            Dim o = S.Out
            o.W.Write(CByte(&HAC)) : o.W.Write(CUShort(ordinal)) : o.BVarchar(name) : o.W.Write(CByte(1))
            o.W.Write(0UI) : o.W.Write(CUShort(1))
            o.TypeInfo(c) : o.Value(c, v)
        End Sub

        ' One parameter value: TYPE_INFO then the value, as .NET value.
        Private Shared Function ReadValue(m As Byte(), ByRef p As Integer) As Object
            Dim t = m(p) : p += 1
            Select Case t
                Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                    p += 1
                    Dim n = m(p) : p += 1
                    If n = 0 Then Return DBNull.Value
                    Dim v As Object = Nothing
                    Select Case t
                        Case &H26
                            Select Case n
                                Case 1 : v = CLng(m(p))
                                Case 2 : v = CLng(BitConverter.ToInt16(m, p))
                                Case 4 : v = CLng(BitConverter.ToInt32(m, p))
                                Case Else : v = BitConverter.ToInt64(m, p)
                            End Select
                        Case &H68 : v = CLng(If(m(p) <> 0, 1, 0))
                        Case &H6D : v = If(n = 4, CDbl(BitConverter.ToSingle(m, p)), BitConverter.ToDouble(m, p))
                        Case &H6E
                            If n = 4 Then
                                v = BitConverter.ToInt32(m, p) / 10000.0
                            Else
                                v = ((CLng(BitConverter.ToInt32(m, p)) << 32) Or BitConverter.ToUInt32(m, p + 4)) / 10000.0
                            End If
                        Case &H6F
                            If n = 4 Then
                                v = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(m, p)).AddMinutes(BitConverter.ToUInt16(m, p + 2))
                            Else
                                v = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(m, p)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(m, p + 4) / 0.3))
                            End If
                        Case &H24
                            Dim g(15) As Byte
                            Buffer.BlockCopy(m, p, g, 0, 16)
                            v = New Guid(g).ToString()
                    End Select
                    p += n
                    Return v
                Case &H6A, &H6C
                    Dim scale = m(p + 2) : p += 3
                    Dim n = m(p) : p += 1
                    If n = 0 Then Return DBNull.Value
                    Dim sign = m(p)
                    Dim mag As Decimal = 0
                    For k = n - 1 To 1 Step -1 : mag = mag * 256D + m(p + k) : Next
                    p += n
                    For k = 1 To scale : mag /= 10D : Next
                    ' decimal and numeric parameters are returned as Double, so digits beyond
                    ' Double precision are lost. SQL Server keeps the exact value.
                    Return CDbl(If(sign = 0, -mag, mag))
                Case &H28
                    Dim n = m(p) : p += 1
                    If n = 0 Then Return DBNull.Value
                    Dim days = m(p) Or (CInt(m(p + 1)) << 8) Or (CInt(m(p + 2)) << 16)
                    p += 3
                    Return New DateTime(1, 1, 1).AddDays(days)
                Case &H29, &H2A, &H2B
                    Dim scale = m(p) : p += 1
                    Dim n = m(p) : p += 1
                    If n = 0 Then Return DBNull.Value
                    Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim units As Long = 0
                    For k = tl - 1 To 0 Step -1 : units = units * 256 + m(p + k) : Next
                    Dim ts = TimeSpan.FromTicks(CLng(units * Math.Pow(10, 7 - scale)))
                    Dim v As DateTime = New DateTime(1, 1, 1)
                    ' For datetimeoffset, the two offset bytes after the date are never read, so
                    ' the result is the stored UTC time with no offset attached.
                    If t <> &H29 Then
                        Dim days = m(p + tl) Or (CInt(m(p + tl + 1)) << 8) Or (CInt(m(p + tl + 2)) << 16)
                        v = v.AddDays(days)
                    End If
                    p += n
                    Return v.Add(ts)
                Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD
                    Dim max = BitConverter.ToUInt16(m, p) : p += 2
                    Dim isChar = t <> &HA5 AndAlso t <> &HAD
                    If isChar Then p += 5
                    Dim b As Byte()
                    If max = &HFFFF Then
                        b = ReadPlp(m, p)
                    Else
                        Dim n = BitConverter.ToUInt16(m, p) : p += 2
                        If n = &HFFFF Then
                            b = Nothing
                        Else
                            b = New Byte(n - 1) {}
                            Buffer.BlockCopy(m, p, b, 0, n) : p += n
                        End If
                    End If
                    If b Is Nothing Then Return DBNull.Value
                    If Not isChar Then Return b
                    ' Non-Unicode text is always decoded as code page 1252 and ignores the
                    ' collation bytes skipped above. SQL Server uses the collation's own code
                    ' page.
                    Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(b), Encoding.GetEncoding(1252).GetString(b))
                Case &H63, &H23, &H22
                    p += 4
                    If t <> &H22 Then p += 5
                    Dim n = BitConverter.ToInt32(m, p) : p += 4
                    If n < 0 Then Return DBNull.Value
                    Dim b(n - 1) As Byte
                    Buffer.BlockCopy(m, p, b, 0, n) : p += n
                    If t = &H22 Then Return b
                    Return If(t = &H63, Encoding.Unicode.GetString(b), Encoding.GetEncoding(1252).GetString(b))
                Case &H30 : p += 1 : Return CLng(m(p - 1))
                Case &H32 : p += 1 : Return CLng(m(p - 1))
                Case &H34 : p += 2 : Return CLng(BitConverter.ToInt16(m, p - 2))
                Case &H38 : p += 4 : Return CLng(BitConverter.ToInt32(m, p - 4))
                Case &H7F : p += 8 : Return BitConverter.ToInt64(m, p - 8)
                Case &H3E : p += 8 : Return BitConverter.ToDouble(m, p - 8)
                Case &H1F : Return DBNull.Value
            End Select
            ' Any type not handled above, such as sql_variant or table-valued parameters, ends the
            ' RPC with error 8009, where SQL Server would accept it.
            Throw New SqlError(8009, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect: type 0x" & t.ToString("X2") & " not supported here.")
        End Function

        Private Shared Function ReadPlp(m As Byte(), ByRef p As Integer) As Byte()
            Dim total = BitConverter.ToUInt64(m, p) : p += 8
            If total = ULong.MaxValue Then Return Nothing
            Dim ms As New MemoryStream
            Do
                Dim n = BitConverter.ToInt32(m, p) : p += 4
                If n = 0 Then Exit Do
                ms.Write(m, p, n) : p += n
            Loop
            Return ms.ToArray()
        End Function
    End Class
End Namespace
