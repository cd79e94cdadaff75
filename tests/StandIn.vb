' Points the program at the stand-ins for company HS61 (index 1): the SqlServer stand-in on
' SQLSERVER_PORT and the HP3000 ODBC stand-in on this machine.
Friend Module StandIn

    Friend Sub UseCompanyHS61()
        Dim port = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        ZenvoMex.Profiler.SQLServerName = "127.0.0.1," & If(String.IsNullOrEmpty(port), "1433", port)
        ZenvoMex.Profiler.SQLUserName = "sa"
        ZenvoMex.Profiler.SQLPassword = "sa"
        SaveSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1")
        SaveSetting("DALREREL", "CurrentSettings", "CurrentCatalog", "HS61")
        SaveSetting("DALREREL", "CurrentSettings", "CurrentCompany", "HS61")
        SaveSetting("DALREREL", "CompanySettings1", "HPODBCType", "ODBCse")
        SaveSetting("DALREREL", "CompanySettings1", "HPIPAddress", "127.0.0.1")
        SaveSetting("DALREREL", "CompanySettings1", "HPAccount", "HS61")
        SaveSetting("DALREREL", "CompanySettings1", "CompanyName", "Example Apparel Co.")
    End Sub

    ' A user's left click on a cell of a grid's line (in the DataGridView that the GridEX stand-in shows).
    Friend Sub ClickCell(ByVal g As Janus.Windows.GridEX.GridEX, ByVal line As Integer, ByVal column As String)
        Application.DoEvents()
        Dim dgv = g.Controls.OfType(Of DataGridView)().Single()
        Dim col = dgv.Columns.Cast(Of DataGridViewColumn)().Single(Function(x) x.Tag Is g.RootTable.Columns(column))
        Dim r = dgv.GetCellDisplayRectangle(col.Index, line + If(g.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic, 1, 0), False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnClick", "OnMouseClick"}
            GetType(DataGridView).GetMethod(m, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(dgv, {e})
        Next
        Application.DoEvents()
    End Sub

    ' The exception that a handler leaves (Application.ThreadException) while this runs, or Nothing.
    Friend Function FaultIn(ByVal action As Action) As Exception
        Dim fault As Exception = Nothing
        Dim onFault As Threading.ThreadExceptionEventHandler = Sub(s, e) fault = e.Exception
        AddHandler Application.ThreadException, onFault
        Try
            action()
        Finally
            RemoveHandler Application.ThreadException, onFault
        End Try
        Return fault
    End Function

    ' Types into a cell of a grid's line: a click makes it current, the next opens its editor.
    Friend Sub TypeInto(ByVal g As Janus.Windows.GridEX.GridEX, ByVal line As Integer, ByVal column As String, ByVal text As String)
        Dim dgv = g.Controls.OfType(Of DataGridView)().Single()
        ClickCell(g, line, column)
        If Not dgv.IsCurrentCellInEditMode Then ClickCell(g, line, column)
        dgv.EditingControl.Text = text
    End Sub

    ' The PDFs that the printer stand-in wrote since a time: cups-pdf writes into PDF under the printing
    ' user's home as /etc/passwd gives it.
    Friend Function PrintedFiles(ByVal since As Date) As IEnumerable(Of String)
        Dim pdfs = IO.Path.Combine(IO.File.ReadLines("/etc/passwd").First(Function(l) l.StartsWith(Environment.UserName & ":")).Split(":"c)(5), "PDF")
        If Not IO.Directory.Exists(pdfs) Then Return {}
        Return IO.Directory.GetFiles(pdfs, "*.pdf").Where(Function(p) IO.File.GetLastWriteTime(p) >= since)
    End Function

    ' What a poppler tool (pdftotext, pdfinfo) writes out with these arguments.
    Friend Function Poppler(ByVal tool As String, ByVal args As String) As String
        Return Process.Start(New ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
    End Function

    ' The text of a PDF.
    Friend Function PdfText(ByVal pdf As String) As String
        Return Poppler("pdftotext", "-q """ & pdf & """ -")
    End Function

    ' The text of the PDFs that the printer stand-in wrote since a time.
    Friend Function PrintedText(ByVal since As Date) As String
        Return String.Join("", PrintedFiles(since).Select(AddressOf PdfText))
    End Function

End Module
