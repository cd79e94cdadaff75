Imports System.IO
Imports System.IO.Compression
Imports System.Text.RegularExpressions
Imports Xunit

' The report queue (LJPRNT): Form1 hosts UCSPD, which reads the host's spool files through the
' terminal stand-in (stubs/Reflection answers from LJPRNT's sample host data in HP3000\ beside the
' tests), makes PDFs (stubs/Pcl2Pdf), zips them (stubs/C1Zip) and mails them (stubs/Smtp on port 25).
' Message boxes and dialogs are answered as a user would, by a timer that clicks their buttons.
Public Class ReportQueueTests
    Implements IDisposable

    Private ReadOnly queue As LJPRNT.Form1
    Private ReadOnly answers As New Queue(Of Func(Of Form, Boolean))
    Private ReadOnly driver As New Timer With {.Interval = 100}

    Public Sub New()
        ZenvoMex.Profiler.HPIPAddress = "127.0.0.1"
        ZenvoMex.Profiler.HPSession = ""
        ZenvoMex.Profiler.CompanyEmail = "127.0.0.1"
        ZenvoMex.Profiler.UserEmail = "admin@hs61.example"
        ZenvoMex.Profiler.FullName = "HS61 Administrator"
        Reflection1.Session.HostAnswers.Clear()
        AddHandler driver.Tick, AddressOf AnswerDialogs
        driver.Start()
        queue = New LJPRNT.Form1
        queue.Show()
        WaitFor(Function() Find(Of Button)(queue, "btnRefresh").Enabled)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        driver.Stop()
        ZenvoMex.Profiler.HPIPAddress = "127.0.0.1"
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    ' --- the user's hands ---

    Private Shared Function Find(Of T As Control)(root As Control, name As String) As T
        Return DirectCast(root.Controls.Find(name, True).Single(), T)
    End Function

    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(20)
        While Not condition()
            Assert.True(DateTime.Now < until, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso answers.Count > 0 AndAlso answers.Peek()(f) Then answers.Dequeue()
        Next
    End Sub

    ''' <summary>Answers the next message box with the button of this text.</summary>
    Private Sub Answer(button As String)
        answers.Enqueue(Function(f) ClickButton(f, button))
    End Sub

    Private Shared Function ClickButton(f As Control, text As String) As Boolean
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then
                DirectCast(c, Button).PerformClick()
                Return True
            End If
            If ClickButton(c, text) Then Return True
        Next
        Return False
    End Function

    Private ReadOnly Property Session As Reflection1.Session
        Get
            Return DirectCast(Find(Of AxR1AXCTRLLib.AxR1winCtrl)(queue, "AxR1winCtrl1").GetActiveSession(), Reflection1.Session)
        End Get
    End Property

    Private ReadOnly Property Grid As Janus.Windows.GridEX.GridEX
        Get
            Return Find(Of Janus.Windows.GridEX.GridEX)(queue, "GridEXSPD")
        End Get
    End Property

    ''' <summary>The queue's reports (SPOOLID, FILEDES, STATE) as the grid shows them.</summary>
    Private Function Reports() As List(Of String)
        Return Grid.GetRows().Select(Function(r) CStr(r.Cells("SPOOLID").Value).Trim & " " & CStr(r.Cells("FILEDES").Value).Trim & " " & CStr(r.Cells("STATE").Value).Trim).ToList()
    End Function

    ''' <summary>Opens the groups and selects the report's line, as a click on it does.</summary>
    Private Sub SelectReport(spoolId As String)
        Grid.ExpandGroups()
        Application.DoEvents()
        Dim i = 0
        While Grid.GetRow(i) IsNot Nothing
            If Grid.GetRow(i).RowType = Janus.Windows.GridEX.RowType.Record AndAlso CStr(Grid.GetRow(i).Cells("SPOOLID").Value).Trim = spoolId Then
                Grid.Row = i
                Application.DoEvents()
                Assert.Equal(spoolId, CStr(Grid.SelectedItems.Single().GetRow().Cells("SPOOLID").Value).Trim)
                Return
            End If
            i += 1
        End While
        Throw New Xunit.Sdk.XunitException("no report " & spoolId)
    End Sub

    Private Sub Click(button As String)
        Find(Of Button)(queue, button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>What the program sent to the host (lines and keys), blanks left out.</summary>
    Private Function SentLines() As List(Of String)
        Return Session.Sent.Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToList()
    End Function

    ''' <summary>The text of a PDF's pages, as the stand-in converter writes them.</summary>
    Private Shared Function PdfText(pdf As Byte()) As String
        Return String.Join(vbLf, Regex.Matches(Text.Encoding.GetEncoding(28591).GetString(pdf), "\((.*)\) Tj").Cast(Of Match).Select(Function(m) m.Groups(1).Value))
    End Function

    ' --- jobs ---

    ' Opening the queue logs on and lists the READY and OPEN spool files from LISTSPF, grouped by state.
    <Fact>
    Public Sub QueueListsTheSpoolFilesOfTheHost()
        Dim sent = SentLines()
        Assert.Equal("HELLO " & ZenvoMex.Profiler.HPLogon.Trim, sent(0))
        Assert.Contains("LISTSPF @;SELEQ=[(STATE=READY) OR(STATE=OPEN)];DETAIL", sent)
        Assert.Contains("SHOWDEV NETLP", sent)
        Assert.Equal({"#O1234 M8001 READY", "#O1235 M610 READY", "#O1236 A1400 OPEN"}, Reports().OrderBy(Function(r) r))
        Dim row = Grid.GetRows().First(Function(r) CStr(r.Cells("SPOOLID").Value).Trim = "#O1236")
        Assert.Equal("SHIP.HS61", CStr(row.Cells("OWNER").Value).Trim)
        Assert.Equal("2", CStr(row.Cells("PAGES").Value).Trim)
        Assert.Equal("12/14/26", CStr(row.Cells("DATE").Value))
    End Sub

    ' Opening the queue with the host unreachable and no capture from an earlier run says so and
    ' lists nothing; the queue stays usable.
    <Fact>
    Public Sub QueueWithTheHostUnreachableSaysSoAndListsNothing()
        ZenvoMex.Profiler.HPIPAddress = ""
        File.Delete(Path.Combine(Application.StartupPath, "LISTSPF.XML"))
        Dim said As New List(Of String)
        For n = 1 To 3
            answers.Enqueue(Function(f)
                                said.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                f.Close()
                                Return True
                            End Function)
        Next
        Dim other As LJPRNT.Form1 = Nothing
        Dim fault = FaultIn(Sub()
                                other = New LJPRNT.Form1
                                other.Show()
                                WaitFor(Function() Find(Of Button)(other, "btnRefresh").Enabled)
                            End Sub)
        Assert.Null(fault)
        Assert.StartsWith("The HP3000 IP Address", said(0))
        Assert.Contains("LISTSPF.XML", said.Last())
        Assert.Empty(Find(Of Janus.Windows.GridEX.GridEX)(other, "GridEXSPD").GetRows())
    End Sub

    ' Trash, confirmed, deletes the selected spool file on the host and lists the queue again.
    <Fact>
    Public Sub TrashDeletesTheSelectedSpoolFile()
        SelectReport("#O1235")
        Session.Sent.Clear()
        Answer("Yes")
        Click("btnTrash")
        Dim sent = SentLines()
        Assert.Equal("DELETESPOOLFILE #O1235", sent(0))
        Assert.Contains("LISTSPF @;SELEQ=[(STATE=READY) OR(STATE=OPEN)];DETAIL", sent.Skip(1))
        Assert.Equal(3, Reports().Count)
    End Sub

    ' Print offers the printers of SHOWDEV and sends the report to the one chosen.
    <Fact>
    Public Sub PrintSendsTheReportToThePrinterChosen()
        SelectReport("#O1234")
        Session.Sent.Clear()
        Dim offered As List(Of String) = Nothing
        answers.Enqueue(Function(f)
                            Dim printers = Find(Of ComboBox)(f, "txt_Printers")
                            offered = printers.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Device")) & " " & CStr(r("Status"))).ToList()
                            printers.SelectedIndex = offered.IndexOf("LP2 READY")
                            Return ClickButton(f, "Print")
                        End Function)
        Click("btnPrint")
        Assert.Equal({"LP1 READY", "LP2 READY", "LP3 NOT READY"}, offered)
        Assert.Contains("ALTSPOOLFILE #O1234    ;DEV=LP2;PRI=14", SentLines())
    End Sub

    ' PDF converts the report on the host (MCP2PCL), downloads it and shows it; closing the view
    ' removes the PDF.
    <Fact>
    Public Sub PdfShowsTheReport()
        SelectReport("#O1234")
        Session.Sent.Clear()
        Answer("No")
        Click("btnPDF")
        Assert.Contains("RUN MCP2PCL.PUB.AMS2000;INFO=""1234,M8001,""", SentLines())
        Dim view = Application.OpenForms.OfType(Of LJPRNT.FrmWeb)().Single()
        Assert.Equal("M8001", view.Text.Trim)
        Dim pages = Find(Of TextBox)(view, "PdfText").Text
        Assert.Contains("DAILY SALES REPORT", pages)
        Assert.Contains("102T      ASH     CREW TEE JERSEY            120      960.00", pages)
        Dim pdf = Path.Combine(Application.StartupPath, "O1234_M8001.pdf")
        Assert.True(File.Exists(pdf))
        Assert.False(File.Exists(Path.Combine(Application.StartupPath, "O1234.pcl")))
        view.Close()
        Assert.False(File.Exists(pdf))
    End Sub

    ' Email sends the PDF of the selected report from the user's address to the one typed in.
    <Fact>
    Public Sub EmailSendsThePdfOfTheReport()
        SelectReport("#O1234")
        Dim eml = Email("No", "buyer@example.com").Single()
        Assert.Contains("To: buyer@example.com", eml)
        Assert.Contains("From: admin@hs61.example", eml)
        Assert.Contains("Subject: HP3000 Reports from HS61 Administrator :#O1234    -M8001", eml)
        Assert.Contains("Today's sales", eml)
        Dim attachment = Regex.Match(eml, "O1234_M8001\.pdf[^\r\n]*\r\n(?:[^\r\n]+\r\n)*\r\n(?<b>(?:[A-Za-z0-9+/=]+\r\n)+)").Groups("b").Value
        Dim pdf = Convert.FromBase64String(attachment.Replace(vbCrLf, ""))
        Assert.Contains("DAILY SALES REPORT", PdfText(pdf))
        ' The mail no longer holds the PDF, which stays in the startup folder (unless that is
        ' under My Documents, whose PDFs are deleted).
        Dim made = Path.Combine(Application.StartupPath, "O1234_M8001.pdf")
        If File.Exists(made) Then
            Using New FileStream(made, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            End Using
            File.Delete(made)
        End If
    End Sub

    ''' <summary>Email with the delete question answered and the recipient typed in; the mails
    ''' that the mail server (the stand-in on port 25) received.</summary>
    Private Function Email(deleteAfter As String, sendTo As String) As String()
        Dim folder = Path.Combine(Path.GetTempPath(), "ljprnt-mail-" & Guid.NewGuid().ToString("N"))
        Dim server As New SmtpStandIn.SmtpServer(25, folder)
        server.Start()
        Try
            Session.Sent.Clear()
            Answer(deleteAfter)
            answers.Enqueue(Function(f)
                                Find(Of Control)(f, "txt_EmailTo").Text = sendTo
                                Find(Of Control)(f, "txt_Subject").Text = "Today's sales"
                                Return ClickButton(f, "Send")
                            End Function)
            Click("btnEmail")
            Return Directory.GetFiles(folder).Select(Function(m) File.ReadAllText(m)).ToArray()
        Finally
            server.Stop()
            Directory.Delete(folder, True)
        End Try
    End Function

    ' ZIP downloads the selected reports (the second picked with Ctrl, which adds its line to the
    ' selection), makes their PDFs and packs them into the zip file chosen.
    <Fact>
    Public Sub ZipPacksThePdfsOfTheReports()
        Dim zipPath = Path.Combine(Path.GetTempPath(), "ljprnt-" & Guid.NewGuid().ToString("N") & ".zip")
        SelectReport("#O1235")
        Dim first = Enumerable.Range(0, Grid.RowCount).First(Function(i) Grid.GetRow(i).RowType = Janus.Windows.GridEX.RowType.Record AndAlso CStr(Grid.GetRow(i).Cells("SPOOLID").Value).Trim = "#O1234")
        Grid.Controls.OfType(Of DataGridView)().Single().Rows(first).Selected = True
        Session.Sent.Clear()
        AnswerSaveAs(zipPath)
        Answer("No")
        Click("btnZIP")
        Assert.Contains("PRINTSPF O1234.OUT.HPSPOOL >XXPCLXX", SentLines())
        Using zip = ZipFile.OpenRead(zipPath)
            Assert.Equal({"O1234_M8001.pdf", "O1235_M610.pdf"}, zip.Entries.Select(Function(e) e.Name).OrderBy(Function(n) n))
            Dim entry = zip.Entries.Single(Function(e) e.Name = "O1234_M8001.pdf")
            Using s = entry.Open(), m As New MemoryStream
                s.CopyTo(m)
                Dim pdf = m.ToArray()
                Assert.Contains("/Count 2", Text.Encoding.ASCII.GetString(pdf))
                Assert.Contains("TOTAL UNITS  180            TOTAL AMOUNT  2172.00", PdfText(pdf))
            End Using
        End Using
        Assert.Empty(Directory.GetFiles(Application.StartupPath, "*.pdf"))
        File.Delete(zipPath)
    End Sub

    ' A download with a short record line: ZIP shows the error, and the next ZIP still makes the PDF.
    <Fact>
    Public Sub ZipAfterAReportThatFailedToConvertPacksThePdf()
        Dim host = Reflection1.Session.HostFolder
        Dim bad = Path.Combine(Path.GetTempPath(), "ljprnt-short-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(bad)
        For Each f In Directory.GetFiles(host)
            File.Copy(f, Path.Combine(bad, Path.GetFileName(f)))
        Next
        Dim lines = File.ReadAllLines(Path.Combine(host, "XXPCLXX")).ToList()
        lines.Insert(2, "WR")
        File.WriteAllLines(Path.Combine(bad, "XXPCLXX"), lines)
        Dim said As New List(Of String)
        Try
            For Each folder In {bad, host}
                Reflection1.Session.HostFolder = folder
                SelectReport("#O1234")
                AnswerSaveAs(bad & If(folder = bad, "-first", "") & ".zip")
                Answer("No")
                For n = 1 To 3
                    answers.Enqueue(Function(f)
                                        said.Add(folder & ": " & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                        f.Close()
                                        Return True
                                    End Function)
                Next
                Click("btnZIP")
                answers.Clear()
            Next
        Finally
            Reflection1.Session.HostFolder = host
        End Try
        Assert.Equal(1, said.Count)
        Assert.StartsWith(bad, said(0))
        Using zip = ZipFile.OpenRead(bad & ".zip")
            Assert.Equal({"O1234_M8001.pdf"}, zip.Entries.Select(Function(e) e.Name))
        End Using
        Directory.Delete(bad, True)
    End Sub

    ''' <summary>Answers the next save dialog with this file name.</summary>
    Private Sub AnswerSaveAs(fileName As String)
        answers.Enqueue(Function(f)
                            Dim name = FindAll(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                            If name Is Nothing Then Return False
                            name.Text = fileName
                            Return ClickButton(f, "Save")
                        End Function)
    End Sub

    Private Shared Iterator Function FindAll(c As Control) As IEnumerable(Of Control)
        For Each ch As Control In c.Controls
            Yield ch
            For Each d In FindAll(ch)
                Yield d
            Next
        Next
    End Function

    ' --- rules the jobs rest on ---

    ' With no report picked (as after loading), Trash says so and sends the host nothing.
    <Fact>
    Public Sub TrashWithNoReportPickedSaysSo()
        Session.Sent.Clear()
        Dim said As String = Nothing
        answers.Enqueue(Function(f)
                            said = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                            f.Close()
                            Return True
                        End Function)
        Click("btnTrash")
        Assert.StartsWith("No report was selected", said)
        Assert.Empty(SentLines())
    End Sub

    ' Cancel on the delete question of PDF leaves the host alone.
    <Fact>
    Public Sub PdfCancelledSendsNothing()
        SelectReport("#O1234")
        Session.Sent.Clear()
        Answer("Cancel")
        Click("btnPDF")
        Assert.Empty(SentLines())
        Assert.Empty(Application.OpenForms.OfType(Of LJPRNT.FrmWeb)())
    End Sub

    ' Email with no recipient downloads and sends nothing.
    <Fact>
    Public Sub EmailWithoutRecipientSendsNothing()
        SelectReport("#O1234")
        Assert.Empty(Email("No", ""))
        Assert.DoesNotContain(SentLines(), Function(s) s.StartsWith("PRINTSPF"))
    End Sub

    ' Email answered "delete after emailing" downloads and sends the report before deleting it on
    ' the host, and clears the PDFs out of My Documents.
    <Fact>
    Public Sub EmailThenDeleteSendsBeforeDeleting()
        Dim old = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "ljprnt-old-" & Guid.NewGuid().ToString("N") & ".pdf")
        File.WriteAllText(old, "%PDF-1.4")
        SelectReport("#O1234")
        Assert.Single(Email("Yes", "buyer@example.com"))
        Dim sent = SentLines()
        Assert.InRange(sent.IndexOf("PRINTSPF O1234.OUT.HPSPOOL >XXPCLXX"), 0, sent.IndexOf("DELETESPOOLFILE #O1234") - 1)
        Assert.False(File.Exists(old))
    End Sub

    ' M610 reports are converted on legal paper, others on letter.
    <Fact>
    Public Sub PdfOfM610IsOnLegalPaper()
        SelectReport("#O1235")
        Answer("No")
        Click("btnPDF")
        Dim pdf = File.ReadAllText(Path.Combine(Application.StartupPath, "O1235_M610.pdf"))
        Assert.Contains("/MediaBox [0 0 612 1008]", pdf)
    End Sub

End Class
