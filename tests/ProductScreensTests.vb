Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The product screens against the stand-in SQL Server (SQLSERVER_PORT): A1100 (product
' information, opened from the Products view as UCGridMain does: StyleClr = LSet(id,8)+LSet(color,4),
' Show) and TMA3485 (contract terms of agreement, opened from the Production bar: New, Show).
Public Class ProductScreensTests

    ''' <summary>
    ''' Besides the connection, sets the company, its name and the user that the product screens
    ''' read; the port falls back to 1433 when SQLSERVER_PORT is empty.
    ''' </summary>
    Private Shared Sub UseCompany()
        Dim port = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        ZenvoMex.Profiler.SQLServerName = "127.0.0.1," & If(String.IsNullOrEmpty(port), "1433", port)
        ZenvoMex.Profiler.SQLUserName = "sa"
        ZenvoMex.Profiler.SQLPassword = "sa"
        ZenvoMex.Profiler.CurrentCatalog = "HS61"
        ZenvoMex.Profiler.CurrentCompany = "HS61"
        ZenvoMex.Profiler.CompanyName = "Sample Company"
        ZenvoMex.Profiler.FullName = "Administrator"
    End Sub

    ''' <summary>
    ''' Pumps the message queue with DoEvents so that background-worker completions and UI updates
    ''' can run on the test thread. After 15 seconds it returns silently, so a timeout shows up as a
    ''' failing assertion afterwards, not here.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim t0 = Now
        Do Until done() OrElse (Now - t0).TotalSeconds > 15
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Shared Function Ctl(ByVal f As Control, ByVal name As String) As Control
        ' Searches all nested controls; indexing (0) throws when no control has that name.
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Walks the control tree depth first and returns the first ToolStrip item with this key, or
    ''' Nothing when no ToolStrip holds it.
    ''' </summary>
    Private Shared Function Item(ByVal f As Control, ByVal name As String) As ToolStripItem
        For Each c As Control In f.Controls
            If TypeOf c Is ToolStrip AndAlso CType(c, ToolStrip).Items.ContainsKey(name) Then Return CType(c, ToolStrip).Items(name)
            Dim i = Item(c, name)
            If i IsNot Nothing Then Return i
        Next
        Return Nothing
    End Function

    ' A user's click on a control (PictureBox, LinkLabel) through its protected On… method.
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' Calls the control's protected On… method through reflection, which raises the event just
        ' as user input would. A misspelled method name makes GetMethod return Nothing, and Invoke
        ' then fails.
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e})
    End Sub

    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using cn As New SqlConnection(ZenvoMex.Profiler.SQLConnection), cmd As New SqlCommand(sql, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function OpenProduct(ByVal id As String, ByVal color As String) As A1100.VBFORM
        UseCompany()
        Dim f As New A1100.VBFORM
        ' StyleClr is "102T    ASH " for ("102T", "ASH"): the id is padded to 8 characters and the
        ' colour to 4.
        f.StyleClr = LSet(id, 8) + LSet(color, 4)
        f.Show()
        ' The navigator that owns the add-new item is enabled only once loading has finished, so
        ' this wait marks the screen as ready.
        WaitFor(Function() Item(f, "BindingNavigatorAddNewItem").Owner.Enabled)
        Return f
    End Function

    Private Shared Function ReportShown(ByVal report As String) As DataView
        ' Takes the most recently opened report window. It is closed in Finally even when an
        ' assertion fails, so the next call finds the report that was just opened and no window is
        ' left behind.
        Dim r = Application.OpenForms.OfType(Of A1100.frmReports)().Last()
        Try
            Dim m = r.Controls.OfType(Of UCMCP.MCP)().Single()
            Assert.Equal(report, m.Report)
            Return DirectCast(FindGrid(m).DataSource, DataView)
        Finally
            r.Close()
        End Try
    End Function

    ''' <summary>
    ''' Depth-first search that returns the first DataGridView under the control, or Nothing.
    ''' </summary>
    Private Shared Function FindGrid(ByVal c As Control) As DataGridView
        For Each ch As Control In c.Controls
            If TypeOf ch Is DataGridView Then Return DirectCast(ch, DataGridView)
            Dim g = FindGrid(ch)
            If g IsNot Nothing Then Return g
        Next
        Return Nothing
    End Function

    ' ---------------------------------------------------------------- A1100

    ' The style with its sizes, inventory, WIP, orders and the available-to-sell sums.
    <Fact>
    Public Sub ProductScreenShowsTheStyleWithAvailableToSell()
        Using f = OpenProduct("102T", "ASH")
            ' The title is company, "-", StyleClr and "-Product Information": "HS61-" & "102T
            ' ASH " & "-Product Information".
            Assert.Equal("HS61-102T    ASH -Product Information", f.Text)
            Assert.Equal("102T", Ctl(f, "txt_Style").Text)
            Assert.Equal("FALL 2024", Ctl(f, "EditBox6").Text)
            Assert.Equal("XS", Ctl(f, "EditBox15").Text)
            Assert.Equal("10", Ctl(f, "txt_inv1").Text)
            Assert.Equal("20", Ctl(f, "txt_Wip1").Text)
            Assert.Equal("20", Ctl(f, "txt_Ord1").Text)
            ' Available = Inv + WIP - Orders per size, and the totals 340 + 240 - 300.
            Assert.Equal("10", Ctl(f, "txt_av1").Text)
            Assert.Equal("70", Ctl(f, "txt_av4").Text)
            Assert.Equal("340", Ctl(f, "lbl_Inv_Total").Text)
            Assert.Equal("280", Ctl(f, "txt_total_av").Text)
        End Using
    End Sub

    ' When the worker completes, the Task tab lists the tasks of project "A1100" + style/color.
    <Fact>
    Public Sub ProductScreenTaskTabListsTheTasksOfTheStyle()
        Using f = OpenProduct("102T", "ASH")
            Dim g = CType(Ctl(f, "GridEXTask"), Janus.Windows.GridEX.GridEX)
            ' The task grid is filled only after the worker completes, so the test waits for the
            ' first row before checking the exact count.
            WaitFor(Function() g.RowCount > 0)
            Assert.Equal(1, g.RowCount)
            Assert.Equal("Order new sample", CStr(g.GetRow(0).Cells("TaskSummary").Value))
        End Using
    End Sub

    ' Print opens frmReports with the StyleInfo report of the style.
    <Fact>
    Public Sub ProductPrintShowsTheStyleInfoReport()
        Using f = OpenProduct("102T", "ASH")
            Item(f, "PrintToolStripButton").PerformClick()
            Dim rows = ReportShown("StyleInfo")
            Assert.Equal(1, rows.Count)
            Assert.Equal("102T", CStr(rows(0)("Style")).Trim)
        End Using
    End Sub

    ' The totals open their own reports: orders (Click), WIP and inventory (LinkClicked).
    <Fact>
    Public Sub ProductTotalsOpenTheOrdersWipAndInventoryReports()
        Using f = OpenProduct("102T", "ASH")
            ' The orders total reacts to Click, while the WIP and inventory totals are LinkLabels
            ' that react to LinkClicked.
            Raise(Ctl(f, "lbl_total_Orders"), "OnClick", EventArgs.Empty)
            Assert.True(ReportShown("StyleInfoOrders").Count > 0)
            Dim wip = CType(Ctl(f, "lbl_Total_WIP"), LinkLabel)
            ' LinkLabelLinkClickedEventArgs needs a link; Links(0) is the label's first link.
            Raise(wip, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(wip.Links(0)))
            Assert.True(ReportShown("StyleInfoWIP").Count > 0)
            Dim inv = CType(Ctl(f, "lbl_Inv_Total"), LinkLabel)
            Raise(inv, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(inv.Links(0)))
            Dim rows = ReportShown("StyleInfoInventory")
            ' The inventory report's total matches the 340 shown in lbl_Inv_Total.
            Assert.Equal(340, CInt(rows(0)("Total")))
        End Using
    End Sub

    ' The style's photo on the screen, and a click on it opens the photo viewer.
    <Fact>
    Public Sub ProductPhotoClickOpensThePhotoViewer()
        UseCompany()
        ' "NAVY" is already 4 characters long, so only the style is padded: "205P    NAVY".
        Dim key = LSet("205P", 8) & LSet("NAVY", 4)
        Dim png As Byte()
        Using b As New Bitmap(40, 30), ms As New MemoryStream
            Using g = Graphics.FromImage(b)
                g.Clear(Color.Red)
            End Using
            b.Save(ms, ImageFormat.Png)
            png = ms.ToArray()
        End Using
        ' The Finally block clears the style row's PICTURE column again, so the other tests that
        ' open 205P/NAVY see it without this photo.
        Assert.True(LANREROPhoto.PhotoStore.SavePicture("P", key, "A1100", png))
        Try
            Using f = OpenProduct("205P", "NAVY")
                Dim pic = CType(Ctl(f, "PICTUREPictureBox"), PictureBox)
                Assert.Equal(Color.Red.ToArgb, CType(pic.Image, Bitmap).GetPixel(5, 5).ToArgb)
                Raise(pic, "OnClick", EventArgs.Empty)
                ' The photo viewer is the newest FrmMain; Using closes it before the product
                ' screen is disposed.
                Using viewer = Application.OpenForms.OfType(Of LANREROPhoto.FrmMain)().Last()
                    Assert.Equal(key, viewer.HPMainFieldValue)
                    Assert.Equal("A1100", viewer.HPProgramName)
                    Assert.Equal("P", viewer.PictureType)
                End Using
            End Using
        Finally
            Scalar("UPDATE dbo.AMS2_STYLES_NET SET PICTURE = NULL WHERE [STYLE/CLR] = @p0", key)
        End Try
    End Sub

    ' Closing an unchanged screen asks nothing and closes it.
    <Fact>
    Public Sub ProductScreenClosesWithoutAskingWhenNothingChanged()
        ' The screen is not wrapped in Using: Close on a shown, non-modal form disposes it, so
        ' IsDisposed proves that nothing cancelled the close.
        Dim f = OpenProduct("205P", "NAVY")
        f.Close()
        Assert.True(f.IsDisposed)
    End Sub

    ' ---------------------------------------------------------------- TMA3485

    Private Shared Function OpenAgreements() As TMA3485.VBFORM
        UseCompany()
        Dim f As New TMA3485.VBFORM
        f.Show()
        ' The agreements navigator is enabled only after the worker has loaded the rows.
        WaitFor(Function() Ctl(f, "DALREREL_Import_AgreementBindingNavigator").Enabled)
        Return f
    End Function

    Private Shared Sub Save(ByVal f As Form)
        Item(f, "DALREREL_Import_AgreementBindingNavigatorSaveItem").PerformClick()
    End Sub

    ' The agreements of the company, browsable once the worker has completed.
    <Fact>
    Public Sub AgreementsScreenShowsTheHouseAgreement()
        Using f = OpenAgreements()
            Assert.Equal("HS61-Contract Terms Of Agreement", f.Text)
            Assert.True(Ctl(f, "DALREREL_Import_AgreementBindingNavigator").Enabled)
            Assert.Equal("61", Ctl(f, "HOUSETextBox").Text)
            Assert.StartsWith("Goods are shipped FOB", Ctl(f, "AgreementTextBox").Text)
        End Using
    End Sub

    ' An edit of the agreement text: Save Data writes it to the table.
    <Fact>
    Public Sub AgreementEditIsSaved()
        UseCompany()
        ' The original text is kept so the Finally block can restore it whether or not the
        ' assertions pass.
        Dim before = CStr(Scalar("SELECT Agreement FROM dbo.DALREREL_Import_Agreement WHERE HOUSE = '61'"))
        Try
            Using f = OpenAgreements()
                Dim text = Ctl(f, "AgreementTextBox")
                ' The box is focused before its text is replaced and Save is clicked, as a user
                ' typing into it would.
                text.Focus()
                text.Text = before & " Net 30 days."
                Save(f)
            End Using
            ' Checked after Using has closed the form, directly against the table.
            Assert.Equal(before & " Net 30 days.", Scalar("SELECT Agreement FROM dbo.DALREREL_Import_Agreement WHERE HOUSE = '61'"))
        Finally
            Scalar("UPDATE dbo.DALREREL_Import_Agreement SET Agreement = @p0 WHERE HOUSE = '61'", before)
        End Try
    End Sub

    ' A new house's agreement is added and saved, then deleted and saved.
    <Fact>
    Public Sub AgreementAddAndDeleteAreSaved()
        Using f = OpenAgreements()
            ' AddNew adds an empty row that the two text boxes then fill in before Save.
            Item(f, "BindingNavigatorAddNewItem").PerformClick()
            Ctl(f, "HOUSETextBox").Text = "62"
            Ctl(f, "AgreementTextBox").Text = "Payment 60 days after delivery."
            Save(f)
            Assert.Equal("Payment 60 days after delivery.", Scalar("SELECT Agreement FROM dbo.DALREREL_Import_Agreement WHERE HOUSE = '62'"))
            ' Moving to the last row is expected to land on the new house 62.
            Item(f, "BindingNavigatorMoveLastItem").PerformClick()
            Assert.Equal("62", Ctl(f, "HOUSETextBox").Text)
            Item(f, "BindingNavigatorDeleteItem").PerformClick()
            Save(f)
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM dbo.DALREREL_Import_Agreement WHERE HOUSE = '62'")))
            ' The delete removes house 62 only, leaving house 61's agreement in place.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM dbo.DALREREL_Import_Agreement WHERE HOUSE = '61'")))
        End Using
    End Sub

    ' Closing with nothing unsaved asks nothing and closes the screen.
    <Fact>
    Public Sub AgreementsScreenClosesWithoutAskingWhenSaved()
        Dim f = OpenAgreements()
        f.Close()
        Assert.True(f.IsDisposed)
    End Sub

    ' Closing with an unsaved edit asks; No keeps the screen open with the edit, Yes closes it.
    <Fact>
    Public Sub AgreementsScreenAsksBeforeDroppingAnUnsavedEdit()
        Dim f = OpenAgreements()
        Ctl(f, "AgreementTextBox").Text = "Not saved"
        Dim asked As New List(Of String)
        Dim answer = "No"
        ' A Windows Forms timer ticks on the UI thread, and the message box's modal loop keeps
        ' pumping messages, so the blocked f.Close is answered from here. The box is found by its
        ' title, the answer is recorded, and the button whose text equals that answer is clicked.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Text = "TELRENOR-Business Contacts")
                               If box Is Nothing Then Return
                               asked.Add(answer)
                               box.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
                           End Sub
        t.Start()
        Try
            ' Close blocks until the timer answers the question.
            f.Close()
            Assert.Equal({"No"}, asked)
            Assert.False(f.IsDisposed)
            Assert.Equal("Not saved", Ctl(f, "AgreementTextBox").Text)
            ' The answer is changed between the two closes, so the second question gets Yes and
            ' the screen closes without saving.
            answer = "Yes"
            f.Close()
            Assert.Equal({"No", "Yes"}, asked)
            Assert.True(f.IsDisposed)
        Finally
            t.Dispose()
        End Try
        ' Yes drops the edit, so the table never holds "Not saved".
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM dbo.DALREREL_Import_Agreement WHERE Agreement = 'Not saved'")))
    End Sub

    ' With the SQL Server out of reach the screen still opens and says why it is empty (the server
    ' is back once that is said).
    <Fact>
    Public Sub AgreementsScreenOpensWhenTheServerIsOutOfReach()
        UseCompany()
        ' Port 1, with a 2-second connect timeout carried in the same string, makes the screen's
        ' connection attempts fail quickly.
        ZenvoMex.Profiler.SQLServerName = "127.0.0.1,1;Connect Timeout=2"
        Dim said As New List(Of String)
        Dim t As New Timer With {.Interval = 200}
        ' Any open form with a private msgbox_text field is treated as a message box: its text is
        ' recorded, the working settings are restored with UseCompany, and it is closed so that
        ' the screen's next attempt reaches the server.
        AddHandler t.Tick, Sub()
                               For Each box In Application.OpenForms.Cast(Of Form)().ToList()
                                   Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   If text Is Nothing Then Continue For
                                   said.Add(CStr(text.GetValue(box)))
                                   UseCompany()
                                   box.Close()
                               Next
                           End Sub
        t.Start()
        Try
            Using f As New TMA3485.VBFORM
                f.Show()
                ' Waits until a message has been shown, the screen is still open and its navigator
                ' is enabled.
                WaitFor(Function() said.Count > 0 AndAlso Not f.IsDisposed AndAlso Ctl(f, "DALREREL_Import_AgreementBindingNavigator").Enabled)
                Assert.False(f.IsDisposed)
                Assert.NotEmpty(said)
            End Using
        Finally
            t.Dispose()
            ' Restores the working server so later tests connect normally even if this one fails.
            UseCompany()
        End Try
    End Sub

End Class
