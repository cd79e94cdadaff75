' A stand-in for Microsoft SQL Server written for this project: the program. It loads the T-SQL
' scripts of database/ into SQLite files (one per catalog) and answers SqlClient on 127.0.0.1.
'   mono SqlServer.exe [port] [--data DIR] [--scripts DIR] [--fresh]
' Port: argument, else environment SQLSERVER_PORT, else 1433.
Imports System.Net
Imports System.Net.Sockets

Namespace SqlServer
    Public Module Program

        Public Function Main(args As String()) As Integer
            Dim port = 1433
            If Environment.GetEnvironmentVariable("SQLSERVER_PORT") <> "" Then port = CInt(Environment.GetEnvironmentVariable("SQLSERVER_PORT"))
            Dim exeDir = AppDomain.CurrentDomain.BaseDirectory
            Dim dataDir = System.IO.Path.Combine(exeDir, "data")
            Dim scripts As String = Nothing
            Dim fresh = False
            Dim i = 0
            While i < args.Length
                Select Case args(i)
                    Case "--fresh" : fresh = True
                    Case "--data" : i += 1 : dataDir = args(i)
                    Case "--scripts" : i += 1 : scripts = args(i)
                    Case "--port" : i += 1 : port = CInt(args(i))
                    Case Else : port = CInt(args(i))
                End Select
                i += 1
            End While
            If scripts Is Nothing Then
                Dim d = New DirectoryInfo(exeDir)
                While d IsNot Nothing AndAlso Not Directory.Exists(System.IO.Path.Combine(d.FullName, "database"))
                    d = d.Parent
                End While
                If d IsNot Nothing Then scripts = System.IO.Path.Combine(d.FullName, "database")
            End If
            Directory.CreateDirectory(dataDir)
            Catalogs.DataDir = dataDir
            SqliteFunction.RegisterFunction(GetType(TsqlAdd))
            SqliteFunction.RegisterFunction(GetType(TsqlDate))
            SqliteFunction.RegisterFunction(GetType(TsqlCollation))
            If fresh Then
                For Each f In Directory.GetFiles(dataDir, "*.db*") : File.Delete(f) : Next
            End If
            LoadScripts(scripts)
            Dim l As New TcpListener(IPAddress.Loopback, port)
            l.Start()
            Console.WriteLine("SqlServer stand-in on 127.0.0.1:" & port & ", data in " & dataDir & ", catalogs " & String.Join(", ", Catalogs.Names()))
            While True
                Dim c = l.AcceptTcpClient()
                c.NoDelay = True
                Dim conn As New Connection(c)
                Dim t As New Threading.Thread(AddressOf conn.Serve) With {.IsBackground = True}
                t.Start()
            End While
            Return 0
        End Function

        ' PUB*.sql makes catalog PUB when there is none; every other script is run once per account of
        ' PUB.dbo.Company that has no catalog yet (or once, as written, when it creates its own databases).
        Private Sub LoadScripts(dir As String)
            Dim hasPub = Catalogs.Find("PUB") IsNot Nothing
            Catalogs.Create("PUB")
            If dir Is Nothing OrElse Not Directory.Exists(dir) Then
                Console.Error.WriteLine("SqlServer: no database/ scripts found")
                Return
            End If
            Dim files = Directory.GetFiles(dir, "*.sql").OrderBy(Function(f) f).ToList()
            Dim pub = files.Where(Function(f) System.IO.Path.GetFileName(f).StartsWith("PUB", StringComparison.OrdinalIgnoreCase)).ToList()
            If Not hasPub Then
                For Each f In pub : RunScript(f, "PUB") : Next
            End If
            Dim accounts As New List(Of String)
            Dim s As New Session
            s.Open("PUB")
            Try
                Using cmd = s.Conn.CreateCommand()
                    cmd.CommandText = "SELECT DISTINCT trim(Account) FROM Company WHERE Account IS NOT NULL"
                    Using r = cmd.ExecuteReader()
                        While r.Read() : accounts.Add(r.GetString(0)) : End While
                    End Using
                End Using
            Catch ex As Exception
                Console.Error.WriteLine("SqlServer: no accounts in PUB.dbo.Company: " & ex.Message)
            End Try
            s.Close()
            For Each f In files.Except(pub)
                If Text.RegularExpressions.Regex.IsMatch(File.ReadAllText(f), "^\s*CREATE\s+DATABASE", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Multiline) Then
                    If Not hasPub Then RunScript(f, "PUB")
                Else
                    For Each a In accounts
                        If Catalogs.Find(a) IsNot Nothing Then Continue For
                        Catalogs.Create(a)
                        RunScript(f, a)
                    Next
                End If
            Next
        End Sub

        Public Sub RunScript(file As String, cat As String)
            Console.WriteLine("SqlServer: loading " & System.IO.Path.GetFileName(file) & " into " & cat)
            Dim s As New Session With {.ScriptMode = True, .Out = New TokenWriter}
            s.Open(cat)
            ' A GO line followed by a count, such as GO 5, does not match this pattern, so it
            ' stays inside the batch as text; sqlcmd and SSMS would instead run the batch that
            ' many times.
            Dim batches = Text.RegularExpressions.Regex.Split(System.IO.File.ReadAllText(file), "^\s*GO\s*;?\s*$", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Multiline)
            Dim n = 0
            For Each b In batches
                n += 1
                If b.Trim() = "" Then Continue For
                Try
                    s.RunBatch(b, New Ctx)
                Catch ex As Exception
                    Console.Error.WriteLine("SqlServer: " & System.IO.Path.GetFileName(file) & " batch " & n & " (" & cat & "): " & ex.Message)
                End Try
                s.Out = New TokenWriter
            Next
            s.Close()
        End Sub
    End Module
End Namespace
