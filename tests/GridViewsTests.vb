Imports System.Configuration
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Janus.Windows.GridEX
Imports Xunit

' The grid views of the main window (DALREREL): the Views items of the navigator reach
' UCGridMain.FillView, which loads the view's procedure from the stand-in SQL Server and shows it
' with its default or saved layout; the layout keys, the context menus and the toolbar.
Public Class GridViewsTests

    ''' <summary>
    ''' Expected layout paths are built from this folder. Stored settings are compared only after
    ''' their backslashes become forward slashes, so each comparison holds whichever separator the
    ''' program wrote.
    ''' </summary>
    Private Shared ReadOnly Folder As String = Path.Combine(Microsoft.VisualBasic.FileIO.SpecialDirectories.MyDocuments, "DALREREL")

    ''' <summary>DALREREL's own user settings (My.Settings), where each view keeps its last layout.</summary>
    Private Shared Function Settings() As ApplicationSettingsBase
        ' The settings class sits in the program's own assembly under its My namespace, so it is
        ' found by name through reflection.
        Dim t = GetType(DALREREL.frmMainNet).Assembly.GetType("DALREREL.My.MySettings")
        ' NonPublic is included so the static Default property is found whatever its access level.
        ' Returning ApplicationSettingsBase lets tests read and write any setting by its string
        ' key. Tests that change a key set it back afterwards.
        Return CType(t.GetProperty("Default", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing, Nothing), ApplicationSettingsBase)
    End Function

    ''' <summary>
    ''' The grid is looked up again on every call, never cached, so callers always get the grid that
    ''' exists after a view has been reloaded or rebuilt.
    ''' </summary>
    Private Shared Function Grid(ByVal f As Form) As GridEX
        Return MainWindow.Ctl(MainWindow.Ctl(f, "UCGridMain1"), "GridEXMain")
    End Function

    ''' <summary>Logs in, clicks the Views item with this tag and waits until its rows are shown.</summary>
    Private Shared Function OpenView(ByVal d As MainWindow.Dialogs, ByVal bar As String, ByVal tag As String) As Form
        Dim f = MainWindow.Open()
        ' Waits until the products panel is enabled before clicking a view, so the main window has
        ' finished starting up. The assert fails if that never happens.
        Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
        Show(f, bar, tag)
        Return f
    End Function

    ''' <summary>
    ''' Clicks a Views item and blocks until the grid control raises GridMainHasData. It is also
    ''' used on its own to reopen a view on a form that is already open.
    ''' </summary>
    Private Shared Sub Show(ByVal f As Form, ByVal bar As String, ByVal tag As String)
        Dim shown = False
        Dim ucg = MainWindow.Ctl(f, "UCGridMain1")
        ' The handler only sets the captured flag, which WaitFor polls below.
        Dim h As New DALREREL.UCGridMain.GridMainHasDataEventHandler(Sub() shown = True)
        MainWindow.ClickItem(f, bar, tag)
        ' UCGridMain1 is fetched again after the click, so the handler is attached to the control
        ' that exists once the view has been chosen.
        ucg = MainWindow.Ctl(f, "UCGridMain1")
        AddHandler CType(ucg, DALREREL.UCGridMain).GridMainHasData, h
        Assert.True(MainWindow.WaitFor(Function() shown))
        ' The handler is detached so repeated Show calls on the same form do not pile up handlers
        ' bound to earlier flags.
        RemoveHandler CType(ucg, DALREREL.UCGridMain).GridMainHasData, h
    End Sub

    ''' <summary>
    ''' Looks a column up by key in the root table. The default-view test checks the result for
    ''' Nothing while the view is being rebuilt.
    ''' </summary>
    Private Shared Function Column(ByVal g As GridEX, ByVal key As String) As GridEXColumn
        Return g.RootTable.Columns(key)
    End Function

    <Fact>
    Public Sub SalespeopleViewShowsTheRowsOfItsProcedureAndSavesItsDefaultLayout()
        ' Deleting first keeps the insert from colliding with a row left by an earlier run. The
        ' Finally block deletes it again.
        MainWindow.Sql("DELETE FROM dbo.AMS2_SLSM WHERE [SLSM-NO] = '0099'", "HS61")
        MainWindow.Sql("INSERT INTO dbo.AMS2_SLSM VALUES ('0099', 'TEST SELLER', 'WEST', '775-555-0199', 'test@example.com', 300, 3599)", "HS61")
        ' "Default" makes the view build its layout from code instead of loading a saved file.
        Settings()("A4150LastView") = "Default"
        Try
            ' VB disposes the Using resources in reverse order, so the form closes before the
            ' Dialogs object that answers the login and records messages.
            Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = OpenView(d, "ButtonBarCommerce", "A4150")
                Dim g = Grid(f)
                ' The grid must show exactly as many rows as a direct COUNT(*) of the table,
                ' including the row inserted above.
                Assert.Equal(CInt(MainWindow.Sql("SELECT COUNT(*) FROM dbo.AMS2_SLSM", "HS61")), g.RowCount)
                Assert.Contains("TEST SELLER", g.GetRows().Select(Function(r) CStr(r.Cells("Salesperson Name").Value).Trim()))
                Assert.Equal("HS61 - Salespeople", MainWindow.Ctl(f, "uiPanelView").Text)
                Assert.Equal(Janus.Windows.GridEX.View.CardView, g.View)
                ' The default layout is written to My Documents\DALREREL\A4150.gxl and remembered.
                Assert.Equal(Path.Combine(Folder, "A4150.gxl"), CStr(Settings()("A4150LastView")).Replace("\", "/"))
                Assert.True(File.Exists(Path.Combine(Folder, "A4150.gxl")))
                ' No message box may have been raised along the way.
                Assert.Empty(d.Messages)
            End Using
        Finally
            MainWindow.Sql("DELETE FROM dbo.AMS2_SLSM WHERE [SLSM-NO] = '0099'", "HS61")
        End Try
    End Sub

    <Fact>
    Public Sub ProductsViewTakesItsDefaultLayoutFromUCGridProductsAndItsButtonOpensA1100()
        ' Forces the built-in layout, so the button style, the hidden Picture column and the price
        ' format below are the ones set in code.
        Settings()("A1100LastView") = "Default"
        Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = OpenView(d, "ButtonBarProducts", "A1100")
            Dim g = Grid(f)
            Assert.Equal(CInt(MainWindow.Sql("SELECT COUNT(*) FROM dbo.AMS2_STYLES", "HS61")), g.RowCount)
            Assert.Equal(ButtonStyle.ButtonCell, Column(g, "Product ID").ButtonStyle)
            Assert.False(Column(g, "Picture").Visible)
            Assert.Equal("#,##0.00", Column(g, "Price").FormatString)
            ' The Product ID button opens the A1100 screen on the row's 8 + 4 character key.
            g.Row = 0
            Dim ucg = MainWindow.Ctl(f, "UCGridMain1")
            ' The private button handler is invoked through reflection with a
            ' ColumnActionEventArgs for the Product ID column, as a click on the cell's button
            ' would do.
            ucg.GetType().GetMethod("GridEXMain_ColumnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ucg, {g, New ColumnActionEventArgs(Column(g, "Product ID"))})
            ' Last() takes the most recently opened form of that type, the one this click opened.
            Dim a1100 = Application.OpenForms.OfType(Of A1100.VBFORM).Last()
            ' LSet pads or cuts each part to a fixed width. For example, product "1234" and color
            ' "RD" give "1234    RD  ", which is 12 characters.
            Assert.Equal(LSet(CStr(g.GetValue("Product ID")), 8) & LSet(CStr(g.GetValue("Color")), 4), a1100.StyleClr)
            a1100.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyViewSaysItHasNoData()
        ' Retypes every 'C' invoice as 'X', so the Credit Memos view finds no rows. The Finally
        ' block turns them back.
        MainWindow.Sql("UPDATE dbo.AMS2_INVOICES SET TYPE = 'X' WHERE TYPE = 'C'", "HS61")
        Try
            ' OpenView is not used here because Show waits for rows, and this view has none. The
            ' test waits for the message box instead.
            Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = MainWindow.Open()
                Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
                MainWindow.ClickItem(f, "ButtonBarBilling", "AINQ7")
                Assert.True(MainWindow.WaitFor(Function() d.Messages.Count > 0))
                ' Exactly one message is expected, with this exact text.
                Assert.Equal({"Credit Memos: Credit Memos view has no data to display."}, d.Messages.ToArray())
            End Using
        Finally
            MainWindow.Sql("UPDATE dbo.AMS2_INVOICES SET TYPE = 'C' WHERE TYPE = 'X'", "HS61")
        End Try
    End Sub

    <Fact>
    Public Sub ASavedLayoutComesBackAndDefaultViewRestoresTheBuiltInOne()
        Settings()("A4150LastView") = "Default"
        ' The dialog handler returns True for a window it has dealt with. Any window other than
        ' Show Fields goes on to the login handler.
        Using d As New MainWindow.Dialogs(Function(w)
                                              If TypeOf w Is DALREREL.frmShowFieldsNet Then
                                                  ' Show Fields: untick Territory and press OK.
                                                  Dim list As CheckedListBox = MainWindow.Ctl(w, "lstFields")
                                                  ' IndexOf finds the Territory entry by its text, so
                                                  ' the test does not depend on the column order.
                                                  list.SetItemChecked(list.Items.IndexOf("Territory"), False)
                                                  MainWindow.Ctl(w, "cmdOK").PerformClick()
                                                  Return True
                                              End If
                                              Return MainWindow.Login("admin", "admin")(w)
                                          End Function), f = OpenView(d, "ButtonBarCommerce", "A4150")
            Dim commands = MainWindow.Ctl(f, "UiCommandManager1").Commands
            ' Opens the Show Fields window, which the handler above answers.
            commands("CommandShowFields").PerformClick()
            Assert.False(Column(Grid(f), "Territory").Visible)
            ' Views > Save writes the layout file and makes it the view's layout (SaveGridLayout).
            Dim saved = Path.Combine(Folder, "A4150-test.gxl")
            ' SaveGridLayout is called through reflection on the program's Global module, with the
            ' target path and the live grid. The next line checks that it also stores the path as
            ' the view's last layout.
            GetType(DALREREL.frmMainNet).Assembly.GetType("DALREREL.Global").GetMethod("SaveGridLayout").Invoke(Nothing, {saved, Grid(f)})
            Assert.Equal(saved, CStr(Settings()("A4150LastView")))
            ' Reopening the view loads the saved file, so Territory staying hidden proves the
            ' saved layout was applied.
            Show(f, "ButtonBarCommerce", "A4150")
            Assert.False(Column(Grid(f), "Territory").Visible)
            ' Views > Default rebuilds the view from code.
            commands("CommandDefaultView").PerformClick()
            ' Waits because the default view is rebuilt rather than changed in place. The column
            ' is checked for Nothing before Visible is read.
            Assert.True(MainWindow.WaitFor(Function() Column(Grid(f), "Territory") IsNot Nothing AndAlso Column(Grid(f), "Territory").Visible))
            ' Restoring the default also points the setting back at the default layout file.
            Assert.Equal(Path.Combine(Folder, "A4150.gxl"), CStr(Settings()("A4150LastView")).Replace("\", "/"))
            Assert.Empty(d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingLayoutFileFallsBackOnceUnderTheViewsOwnKey()
        ' Holds the settings object once. Every key below is set on it and read back from it.
        Dim s = Settings()
        ' B0000 and A6130C point at files that do not exist. A6130 holds a marker value, to show
        ' that only A6130C's own key gets reset.
        s("B0000LastView") = Path.Combine(Folder, "missing-B0000.gxl")
        s("A6130LastView") = "kept"
        s("A6130CLastView") = Path.Combine(Folder, "missing-A6130C.gxl")
        ' I3580 reads its layout from the I3200 key, so that key is set to Default.
        s("I3200LastView") = "Default"
        Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = OpenView(d, "ButtonBarBilling", "B0000")
            ' B0000: one message, then the default view, saved under B0000LastView.
            Assert.Single(d.Messages)
            Assert.StartsWith("Problem opening Layout for View: ", d.Messages(0))
            Assert.Equal(Path.Combine(Folder, "B0000.gxl"), CStr(s("B0000LastView")).Replace("\", "/"))
            ' A6130C resets its own setting, not A6130's.
            Show(f, "ButtonBarProduction", "A6130C")
            ' The second message comes from A6130C's missing file.
            Assert.Equal(2, d.Messages.Count)
            ' The marker shows that A6130's setting was not touched.
            Assert.Equal("kept", CStr(s("A6130LastView")))
            Assert.Equal(Path.Combine(Folder, "A6130C.gxl"), CStr(s("A6130CLastView")).Replace("\", "/"))
            ' Import Receipts (tag I3580, module I3200) keeps its default layout in I3200LastView.
            Show(f, "ButtonBarProduction", "I3580")
            Assert.Equal(Path.Combine(Folder, "I3580.gxl"), CStr(s("I3200LastView")).Replace("\", "/"))
            ' The message count is still 2, so the Default layout of I3580 raised no message.
            Assert.Equal(2, d.Messages.Count)
        End Using
        ' Puts back the key that held the marker.
        s("A6130LastView") = "Default"
    End Sub

    <Fact>
    Public Sub NewAndRecieveContractStartTheirHostPrograms()
        Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = OpenView(d, "ButtonBarProduction", "I3080")
            ' The lambda runs again on each call, listing the program name of every open
            ' frmReflection at that moment.
            Dim programs = Function() Application.OpenForms.OfType(Of DALREREL.frmReflection).Select(Function(r) CStr(MainWindow.Ctl(r, "ReflectionUserControl1").HPProgramName)).ToList()
            ' Toolbar New starts the view's host program in ADD mode.
            MainWindow.Ctl(f, "UiCommandManager1").Commands("CommandNew").PerformClick()
            Assert.Contains("P=I3080.PUB.AMS2000", programs())
            ' The Import context menu's "Recieve Contract" starts I3200 on the selected cut.
            Grid(f).Row = 0
            MainWindow.Ctl(MainWindow.Ctl(f, "UCGridMain1"), "UiCommandManager1").Commands("CommandRecImport").PerformClick()
            Assert.Contains("P=I3200.PUB.AMS2000", programs())
            ' ToList copies the forms first, because closing a form changes OpenForms while it is
            ' being enumerated.
            For Each r In Application.OpenForms.OfType(Of DALREREL.frmReflection).ToList()
                r.Close()
            Next
        End Using
    End Sub
    <Fact>
    Public Sub ViewMenuSortAndGroupByChangeTheGrid()
        Settings()("A2000LastView") = "Default"
        Using d As New MainWindow.Dialogs(Function(w)
                                              ' These dialogs are matched by Name, not by type.
                                              ' Casting to Object makes the member accesses below
                                              ' late-bound.
                                              If w.Name = "frmSort" OrElse w.Name = "frmGroupBy" Then
                                                  ' First level: Name, descending for the sort; OK.
                                                  Dim frm = CType(w, Object)
                                                  frm._cboGroups_0.SelectedItem = "Name"
                                                  ' Only the sort dialog has the order option. The
                                                  ' test expects _optOrder_1 to give descending order.
                                                  If w.Name = "frmSort" Then frm._optOrder_1.Checked = True
                                                  frm.cmdOK.PerformClick()
                                                  Return True
                                              End If
                                              Return MainWindow.Login("admin", "admin")(w)
                                          End Function), f = OpenView(d, "ButtonBarCommerce", "A2000")
            Dim commands = MainWindow.Ctl(f, "UiCommandManager1").Commands
            Dim g = Grid(f)
            ' View > Current View > Card View and back to Table View (the menu's copies of the commands).
            MainWindow.Ctl(f, "CommandCardView1").PerformClick()
            Assert.Equal(Janus.Windows.GridEX.View.CardView, g.View)
            MainWindow.Ctl(f, "CommandTableView1").PerformClick()
            Assert.Equal(Janus.Windows.GridEX.View.TableView, g.View)
            commands("CommandSort").PerformClick()
            Assert.Equal("Name", g.RootTable.SortKeys(0).Column.DataMember)
            Assert.Equal(Janus.Windows.GridEX.SortOrder.Descending, g.RootTable.SortKeys(0).SortOrder)
            Dim names = g.GetRows().Select(Function(r) CStr(r.Cells("Name").Value)).ToList()
            ' The grid's own row order must equal the same names sorted descending, ignoring case.
            ' For example, "beta", "Alpha" passes, while "Alpha", "beta" fails.
            Assert.Equal(names.OrderByDescending(Function(n) n, StringComparer.OrdinalIgnoreCase).ToList(), names)
            commands("CommandGroupBy").PerformClick()
            ' Group By is answered by the same handler, which picks Name again.
            Assert.Equal("Name", g.RootTable.Groups(0).Column.DataMember)
            Assert.Empty(d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub GroupByAnotherColumnRegroupsTheViewAndGivesBackTheMainWindow()
        Settings()("A6910LastView") = "Default"
        ' Each Group By dialog takes the next pick, so the first gets Country and the second
        ' State.
        Dim picks As New Queue(Of String)({"Country", "State"})
        Using d As New MainWindow.Dialogs(MainWindow.LoginAnd("frmGroupBy", Sub(w As Object)
                                                                                w._cboGroups_0.SelectedItem = picks.Dequeue()
                                                                                w.cmdOK.PerformClick()
                                                                            End Sub)), f = OpenView(d, "ButtonBarProducts", "TELRENOR")
            ' View > Group By: Country, then State in its place.
            Dim groupBy = MainWindow.Ctl(f, "UiCommandManager1").Commands("CommandGroupBy")
            groupBy.PerformClick()
            groupBy.PerformClick()
            ' The second pick replaces the first at group index 0, instead of adding a second
            ' level.
            Assert.Equal("State", Grid(f).RootTable.Groups(0).Column.DataMember)
            ' The main window must be enabled again once the dialog closes.
            Assert.True(f.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub InovisExportWithOption1896TakesTheSelectionCodeFromLeadTime()
        Settings()("A1750LastView") = "Default"
        Dim csv = Path.Combine(Path.GetTempPath(), "inovis-1896.csv")
        ' Deleting the file first ensures that the lines read later come from this export.
        File.Delete(csv)
        ' Turns on option 1896 for this test only. The Finally block turns it off again.
        MainWindow.Sql("UPDATE dbo.AMS2_OPTIONS SET [OPT-FLAG] = 1 WHERE [OPT-NO] = 1896", "HS61")
        Try
            ' Mono's save dialog: the file name box, then Save.
            Using d As New MainWindow.Dialogs(MainWindow.LoginAnd("DialogForm", Sub(w)
                                                                                    ' The file name box is taken to be the first
                                                                                    ' ComboBox with DropDown style.
                                                                                    w.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = csv
                                                                                    ' BeginInvoke posts the Save click so it runs after
                                                                                    ' this handler has returned.
                                                                                    w.BeginInvoke(Sub() CType(w.AcceptButton, Button).PerformClick())
                                                                                End Sub)), f = OpenView(d, "ButtonBarEDI", "A1750")
                ' The Inovis context menu's "all UPCs" export.
                MainWindow.Ctl(MainWindow.Ctl(f, "UCGridMain1"), "UiCommandManager1").Commands("CommandInovisMakeCSVAllStyles").PerformClick()
                Dim lines = File.ReadAllLines(csv)
                Assert.Equal(3, lines.Length)
                Assert.StartsWith("isrt,012345678905,UP,030,", lines(1))
                Assert.StartsWith("isrt,012345678912,UP,045,", lines(2))
            End Using
        Finally
            MainWindow.Sql("UPDATE dbo.AMS2_OPTIONS SET [OPT-FLAG] = 0 WHERE [OPT-NO] = 1896", "HS61")
        End Try
    End Sub

    <Fact>
    Public Sub AnInovisExportThatStopsOnARowLeavesTheNextExportWorking()
        Settings()("A1750LastView") = "Default"
        Dim csv = Path.Combine(Path.GetTempPath(), "inovis-again.csv")
        File.Delete(csv)
        ' A UPC of a style missing from AMS2_STYLES has no description, so its row stops the export.
        MainWindow.Sql("INSERT INTO dbo.EDI_UPC VALUES ('012345678999', '61', '999Z    RED ', '03', '020', '00003', 'N', 4799)", "HS61")
        Try
            Using d As New MainWindow.Dialogs(MainWindow.LoginAnd("DialogForm", Sub(w)
                                                                                    w.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = csv
                                                                                    w.BeginInvoke(Sub() CType(w.AcceptButton, Button).PerformClick())
                                                                                End Sub)), f = OpenView(d, "ButtonBarEDI", "A1750")
                Dim export = MainWindow.Ctl(MainWindow.Ctl(f, "UCGridMain1"), "UiCommandManager1").Commands("CommandInovisMakeCSVAllStyles")
                ' The bad row must make the export throw.
                Assert.ThrowsAny(Of Exception)(Sub() export.PerformClick())
                ' The row is removed before the view reloads, so the grid no longer holds it.
                MainWindow.Sql("DELETE FROM dbo.EDI_UPC WHERE [UPC-NUMBER] = '012345678999'", "HS61")
                Show(f, "ButtonBarEDI", "A1750")
                ' Clears any partial file from the failed run, so the count below comes from the
                ' second export alone.
                File.Delete(csv)
                export.PerformClick()
                ' The same command object is reused, and it must produce the same three lines as a
                ' normal export.
                Assert.Equal(3, File.ReadAllLines(csv).Length)
            End Using
        Finally
            MainWindow.Sql("DELETE FROM dbo.EDI_UPC WHERE [UPC-NUMBER] = '012345678999'", "HS61")
        End Try
    End Sub

    <Fact>
    Public Sub ADamagedLayoutFileCanBeSavedOverOnceTheDefaultViewIsBack()
        Dim bad = Path.Combine(Folder, "A4150-damaged.gxl")
        Directory.CreateDirectory(Folder)
        ' The file exists but its content is not a layout, so loading it fails.
        File.WriteAllText(bad, "not a layout")
        Settings()("A4150LastView") = bad
        Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = OpenView(d, "ButtonBarCommerce", "A4150")
            ' The failed load raises exactly one message, and the default view is shown.
            Assert.Single(d.Messages)
            ' Saving over the damaged file must work and leave the setting on that path.
            GetType(DALREREL.frmMainNet).Assembly.GetType("DALREREL.Global").GetMethod("SaveGridLayout").Invoke(Nothing, {bad, Grid(f)})
            Assert.Equal(bad, CStr(Settings()("A4150LastView")))
            ' The save adds no further message.
            Assert.Single(d.Messages)
        End Using
        Settings()("A4150LastView") = "Default"
    End Sub

    <Fact>
    Public Sub PrintAfterPrintPreviewWritesTheViewsRowsIntoAPdfOfThePrinterStandIn()
        ' Printed files are filtered by this time, so output from earlier runs is ignored.
        Dim before = Date.Now
        Using d As New MainWindow.Dialogs(Function(w)
                                              If Not TypeOf w Is PrintPreviewDialog Then Return MainWindow.Login("admin", "admin")(w)
                                              ' Refresh makes the preview draw its pages before
                                              ' the window closes.
                                              w.Controls.OfType(Of PrintPreviewControl)().First().Refresh()
                                              w.Close()
                                              Return True
                                          End Function), f = OpenView(d, "ButtonBarCommerce", "A4150")
            ' File > Print Preview, then File > Print.
            Dim commands = MainWindow.Ctl(f, "UiCommandManager1").Commands
            commands("CommandPrintPreview").PerformClick()
            commands("CommandPrint").PerformClick()
            Dim names = Grid(f).GetRows().Select(Function(r) CStr(r.Cells("Salesperson Name").Value).Trim()).ToList()
            ' PrintedText is read again on each poll until every salesperson name appears or the
            ' wait runs out. On failure, the names are shown in the message.
            Assert.True(MainWindow.WaitFor(Function() names.All(Function(n) PrintedText(before).Contains(n)), 60), String.Join(", ", names))
            Assert.Empty(d.Messages)
        End Using
    End Sub

    ' A wide view (Orders, 20 columns) prints its columns narrowed to the page and its font alike: on each
    ' order's line every word ends before the next begins, so no cell's text runs under the next column.
    <Fact>
    Public Sub PrintOfAWideViewKeepsEachCellsTextInsideItsColumn()
        Dim before = Date.Now
        Dim pdf As String = Nothing
        Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = OpenView(d, "ButtonBarCommerce", "A2000")
            MainWindow.Ctl(f, "UiCommandManager1").Commands("CommandPrint").PerformClick()
            Assert.True(MainWindow.WaitFor(Function()
                                               ' Takes the first file printed since the test
                                               ' started whose text contains the order number.
                                               pdf = PrintedFiles(before).FirstOrDefault(Function(p) PdfText(p).Contains("000000100001"))
                                               Return pdf IsNot Nothing
                                           End Function, 60))
        End Using
        ' Each regex match pulls one word from the bounding-box output, with its left edge, top
        ' and right edge. Top stays a string so words on the same line can be grouped by exact
        ' equality.
        Dim words = Text.RegularExpressions.Regex.Matches(Poppler("pdftotext", "-bbox """ & pdf & """ -"), "xMin=""([\d.]+)"" yMin=""([\d.]+)"" xMax=""([\d.]+)""[^>]*>([^<]*)<").
            Cast(Of Text.RegularExpressions.Match).Select(Function(m) New With {.Left = CDbl(m.Groups(1).Value), .Top = m.Groups(2).Value, .Right = CDbl(m.Groups(3).Value), .Word = m.Groups(4).Value})
        ' Only lines holding an order number are kept. In Like, # matches one digit, so
        ' "000000100001" matches.
        Dim lines = words.GroupBy(Function(w) w.Top).Where(Function(l) l.Any(Function(w) w.Word Like "0000001000##")).ToList()
        Assert.NotEmpty(lines)
        For Each l In lines
            ' Sorts the words of one line from left to right.
            Dim line = l.OrderBy(Function(w) w.Left).ToList()
            For i = 1 To line.Count - 1
                ' Each word must end at or before the next word begins. For example, Right 120.5
                ' against Left 121.0 passes, while Right 121.5 against Left 121.0 fails.
                Assert.True(line(i - 1).Right <= line(i).Left, line(i - 1).Word & " runs under " & line(i).Word)
            Next
        Next
    End Sub
End Class
