' Stand-in for the company's mail server, written for this project: an SMTP server on 127.0.0.1
' that takes every message (no authentication, no relaying) and writes it, as received after DATA,
' into Folder as <time>-<n>.eml. Usage: mono Smtp.exe [port (25)] [folder (mail beside Smtp.exe)]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Namespace SmtpStandIn

    Public Class SmtpServer
        Private ReadOnly listener As TcpListener
        Private count As Integer
        ''' <summary>Where the messages land.</summary>
        Public ReadOnly Property Folder As String

        Public Sub New(port As Integer, folder As String)
            Me.Folder = folder
            Directory.CreateDirectory(folder)
            listener = New TcpListener(IPAddress.Loopback, port)
        End Sub

        Public Shared Sub Main(args As String())
            Dim server As New SmtpServer(If(args.Length > 0, CInt(args(0)), 25),
                                         If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mail")))
            Console.WriteLine("SMTP stand-in on 127.0.0.1, mail in " & server.Folder)
            server.Start()
            Thread.Sleep(Timeout.Infinite)
        End Sub

        Public Sub Start()
            listener.Start()
            Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
            t.Start()
        End Sub

        Public Sub [Stop]()
            listener.Stop()
        End Sub

        Private Sub AcceptLoop()
            Try
                Do
                    Dim client = listener.AcceptTcpClient()
                    Dim t As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                    t.Start()
                Loop
            Catch ex As SocketException ' stopped
            Catch ex As ObjectDisposedException
            End Try
        End Sub

        Private Sub Serve(client As TcpClient)
            Using client
                Dim stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim writer As New StreamWriter(stream, Encoding.ASCII) With {.NewLine = vbCrLf, .AutoFlush = True}
                writer.WriteLine("220 localhost SMTP stand-in")
                Do
                    Dim line = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    Dim verb = line.Split(" "c)(0).ToUpperInvariant()
                    Select Case verb
                        Case "EHLO", "HELO" : writer.WriteLine("250 localhost")
                        ' MAIL and RCPT get 250 whatever their address or order, where an RFC 5321
                        ' server answers 503 to RCPT before MAIL.
                        Case "MAIL", "RCPT", "RSET", "NOOP" : writer.WriteLine("250 OK")
                        Case "DATA"
                            writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                            Dim message As New StringBuilder
                            Do
                                Dim d = reader.ReadLine()
                                ' A message cut off by a closed connection is still saved, and
                                ' DATA needs no recipients before it; an RFC 5321 server drops the
                                ' first and answers 503 to the second.
                                If d Is Nothing OrElse d = "." Then Exit Do
                                message.Append(If(d.StartsWith(".."), d.Substring(1), d)).Append(vbCrLf)
                            Loop
                            Dim n = Interlocked.Increment(count)
                            File.WriteAllText(Path.Combine(Folder, DateTime.Now.ToString("yyyyMMddHHmmssfff") & "-" & n & ".eml"), message.ToString(), Encoding.ASCII)
                            writer.WriteLine("250 OK queued as " & n)
                        Case "QUIT"
                            writer.WriteLine("221 Bye")
                            Exit Do
                        Case Else : writer.WriteLine("502 Command not implemented")
                    End Select
                Loop
            End Using
        End Sub
    End Class

End Namespace
