Imports SqlConnection = System.Data.SqlClient.SqlConnection
Imports SqlCommand = System.Data.SqlClient.SqlCommand
Imports System.Reflection
Imports Janus.Windows.GridEX
Imports Xunit

' The Janus stand-ins as the parts use them: DALREREL's Sort, Group By and Show
' Fields dialogs and its layout files on a grid bound to a table; the main window's menu,
' tool bar, button bar and panel keys reaching frmMainNet's handlers; AltaTec's task form
' taking its dates from CalendarCombos and UCTasks's calendar opening a task. Dialogs are
' answered by MainWindow.Dialogs (MainWindowTests.vb), which runs inside their message loops.
Public Class JanusTests

    ''' <summary>
    ''' Kept so that DALREREL types that can only be reached by name (the dialogs, Global and
    ''' My.MySettings) can be looked up with GetType and used through reflection.
    ''' </summary>
    Private Shared ReadOnly Dalrerel As Assembly = GetType(DALREREL.frmMainNet).Assembly

    ' A field of a form or control: WithEvents fields are properties, the others plain fields.
    Private Shared Function F(o As Object, name As String) As Object
        ' Looks for a property first, then a field, so WithEvents controls and plain fields are
        ' both found; if the name is neither, GetField gives Nothing and the GetValue call throws,
        ' so a misspelt name fails the test at once.
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p = o.GetType().GetProperty(name, flags)
        Return If(p IsNot Nothing, p.GetValue(o, Nothing), o.GetType().GetField(name, flags).GetValue(o))
    End Function

    ''' <summary>
    ''' Four rows, added in the order 102T, 101T, 103T, 100T. Qty 12 appears twice and ASH appears
    ''' twice, so the sort tests need a second key to break the tie.
    ''' </summary>
    Private Shared Function Orders() As DataTable
        Dim t As New DataTable("Orders")
        t.Columns.Add("Style", GetType(String))
        t.Columns.Add("Color", GetType(String))
        t.Columns.Add("Qty", GetType(Integer))
        ' Each row is an Object array because it mixes strings and an integer; Rows.Add takes it
        ' as the values of the columns in order.
        For Each r In {({"102T", "ASH", 5}), ({"101T", "BLK", 12}), ({"103T", "ASH", 7}), ({"100T", "RED", 12})}
            t.Rows.Add(r)
        Next
        Return t
    End Function

    ''' <summary>
    ''' The grid is put on a host form that is shown before it is bound, so it has a handle and a
    ''' size when RetrieveStructure builds its columns from the table.
    ''' </summary>
    Private Shared Function Grid(t As DataTable, Optional tag As String = "") As GridEX
        ' The layout test passes "A7100" as the tag; after saving, it checks the A7100LastView
        ' setting.
        Dim g As New GridEX With {.Dock = DockStyle.Fill, .Tag = tag}
        Dim host As New Form With {.Width = 500, .Height = 300}
        host.Controls.Add(g)
        host.Show()
        g.SetDataBinding(t, "")
        g.RetrieveStructure()
        Return g
    End Function

    Private Shared Function Styles(g As GridEX) As String()
        ' GetRows gives the records in the order the grid shows them, so sorting and grouping
        ' change this array. Group header lines are not included, as the grouping test shows.
        Return g.GetRows().Select(Function(r) CStr(r.Cells("Style").Value)).ToArray()
    End Function

    ' Opens one of DALREREL's own (Friend) grid dialogs on g: SortGrid, GroupGrid or ShowFields.
    Private Shared Sub RunDialog(form As String, method As String, g As GridEX, answer As Action(Of Form))
        ' The dialog is created from its type name because the class is Friend in DALREREL.
        Dim dlg = Activator.CreateInstance(Dalrerel.GetType("DALREREL." & form))
        ' The callback sees every window shown while the dialog is modal, and the answer runs only
        ' for this dialog.
        Using d As New MainWindow.Dialogs(Function(w)
                                              If w Is dlg Then answer(w)
                                              Return True
                                          End Function)
            ' CallByName passes the grid to the dialog's method, which runs modally. The Using
            ' ends the watcher only after the dialog has closed.
            CallByName(dlg, method, CallType.Method, g)
        End Using
    End Sub

    ' ---------------------------------------------------------------- grid rules

    <Fact>
    Public Sub SortDialogPutsItsKeysOnTheGridInLevelOrder()
        Dim g = Grid(Orders())
        RunDialog("frmSort", "SortGrid", g, Sub(w)
                                                ' cboGroups and optOrder are indexed controls.
                                                ' optOrder(1) is the descending option, as the check
                                                ' on keys(0) shows. The second level is left at its
                                                ' default, which gives ascending.
                                                F(w, "cboGroups")(0).SelectedItem = "Qty"
                                                F(w, "optOrder")(1).Checked = True
                                                F(w, "cboGroups")(1).SelectedItem = "Style"
                                                F(w, "cmdOK").PerformClick()
                                            End Sub)
        Dim keys = g.RootTable.SortKeys
        Assert.Equal(2, keys.Count)
        Assert.Equal("Qty", keys(0).Column.DataMember)
        Assert.Equal(SortOrder.Descending, keys(0).SortOrder)
        Assert.Equal(SortOrder.Ascending, keys(1).SortOrder)
        ' Qty descending, then Style ascending: 100T and 101T (both 12), then 103T (7), then 102T
        ' (5).
        Assert.Equal({"100T", "101T", "103T", "102T"}, Styles(g))
        ' Opened again it shows the grid's keys; Clear All then OK takes them off again.
        Dim shown As String = Nothing
        RunDialog("frmSort", "SortGrid", g, Sub(w)
                                                ' When the dialog opens again, it reads the grid's
                                                ' keys back. The third level is enabled because two
                                                ' levels are filled.
                                                shown = F(w, "cboGroups")(0).Text & "/" & F(w, "optOrder")(1).Checked & "/" & F(w, "cboGroups")(1).Text & "/" & F(w, "cboGroups")(2).Enabled
                                                F(w, "cmdClearAll").PerformClick()
                                                F(w, "cmdOK").PerformClick()
                                            End Sub)
        Assert.Equal("Qty/True/Style/True", shown)
        Assert.Equal(0, g.RootTable.SortKeys.Count)
        ' With no keys, the rows go back to the table's insertion order.
        Assert.Equal({"102T", "101T", "103T", "100T"}, Styles(g))
        g.FindForm().Close()
    End Sub

    <Fact>
    Public Sub GroupByDialogGroupsTheRowsAndCancelLeavesThem()
        Dim g = Grid(Orders())
        RunDialog("frmGroupBy", "GroupGrid", g, Sub(w)
                                                    F(w, "cboGroups")(0).SelectedItem = "Color"
                                                    F(w, "optOrder")(1).Checked = True
                                                    F(w, "cmdOK").PerformClick()
                                                End Sub)
        ' Grouping by Color does not change the records; it only adds header lines.
        Assert.Equal(1, g.RootTable.Groups.Count)
        Assert.Equal("Color", g.RootTable.Groups(0).Column.DataMember)
        ' With Color descending, the order is RED (100T), BLK (101T), then ASH (102T, 103T).
        Assert.Equal({"100T", "101T", "102T", "103T"}, Styles(g))
        ' Shown lines: a header per colour, descending, each followed by its rows.
        Dim first = g.GetRow(0)
        Assert.Equal(RowType.GroupHeader, first.RowType)
        Assert.Equal("RED", CStr(first.GroupValue))
        Assert.Equal(RowType.Record, g.GetRow(1).RowType)
        Assert.Equal("BLK", CStr(g.GetRow(2).GroupValue))
        ' Cancel after choosing (None) keeps the grouping.
        RunDialog("frmGroupBy", "GroupGrid", g, Sub(w)
                                                    ' (None) is chosen with Clear All, but Cancel must
                                                    ' discard that choice, so the grid keeps its one
                                                    ' group.
                                                    F(w, "cmdClearAll").PerformClick()
                                                    F(w, "cmdCancel").PerformClick()
                                                End Sub)
        Assert.Equal(1, g.RootTable.Groups.Count)
        g.FindForm().Close()
    End Sub

    <Fact>
    Public Sub ShowFieldsHidesAColumnAndTheLayoutFileKeepsItWithTheSortKeys()
        ' The settings object is reached by reflection. Its current LastView is stored here and
        ' restored in Finally, so the test does not change the saved view.
        Dim settings = Dalrerel.GetType("DALREREL.My.MySettings").GetProperty("Default").GetValue(Nothing, Nothing)
        Dim before = CStr(CallByName(settings, "A7100LastView", CallType.Get))
        ' A unique file name in the temp folder stops runs from reading each other's layouts.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "JanusTests" & Guid.NewGuid().ToString("N") & ".gxl")
        Dim globals = Dalrerel.GetType("DALREREL.Global")
        Dim g = Grid(Orders(), "A7100")
        Try
            RunDialog("frmShowFieldsNet", "ShowFields", g, Sub(w)
                                                               Dim list As CheckedListBox = F(w, "lstFields")
                                                               ' Index 1 is Color, the second column of Orders.
                                                               ' Style stays checked.
                                                               list.SetItemChecked(1, False)
                                                               F(w, "cmdOK").PerformClick()
                                                           End Sub)
            Assert.False(g.RootTable.Columns("Color").Visible)
            Assert.True(g.RootTable.Columns("Style").Visible)
            ' A sort key is added after the dialog, so the saved file holds both a hidden column
            ' and a sort.
            g.RootTable.SortKeys.Add(New GridEXSortKey(g.RootTable.Columns("Style"), SortOrder.Descending))
            globals.GetMethod("SaveGridLayout").Invoke(Nothing, {file, g})
            ' Saving also records this file as the grid's last view.
            Assert.Equal(file, CStr(CallByName(settings, "A7100LastView", CallType.Get)))
            ' A new grid on the same rows takes the saved layout back.
            Dim g2 = Grid(Orders(), "A7100")
            ' The new grid starts with every column visible and no keys, so everything checked
            ' below comes from the file.
            Assert.True(CBool(globals.GetMethod("LoadGridLayout").Invoke(Nothing, {"A7100", file, g2})))
            Assert.False(g2.RootTable.Columns("Color").Visible)
            Assert.Equal(SortOrder.Descending, g2.RootTable.SortKeys(0).SortOrder)
            ' Style descending: 103T, 102T, 101T, 100T.
            Assert.Equal({"103T", "102T", "101T", "100T"}, Styles(g2))
            ' A missing file says so, falls back to Default and returns False.
            Using d As New MainWindow.Dialogs(Function(w) True)
                ' LoadGridLayout is asked for a file that does not exist. The message box it shows
                ' is answered by the watcher and captured in Messages.
                Assert.False(CBool(globals.GetMethod("LoadGridLayout").Invoke(Nothing, {"A7100", file & ".gone", g2})))
                Assert.True(MainWindow.WaitFor(Function() d.Messages.Count > 0, 5))
                Assert.StartsWith("Problem opening Layout for View: The Last Layout File", d.Messages(0))
            End Using
            ' After the failure, the last-view setting is reset to Default instead of keeping the
            ' missing path.
            Assert.Equal("Default", CStr(CallByName(settings, "A7100LastView", CallType.Get)))
            g2.FindForm().Close()
        Finally
            CallByName(settings, "A7100LastView", CallType.Let, before)
            ' This runs even if an assertion failed, so the temp file and the host form do not
            ' outlive the test.
            IO.File.Delete(file)
            g.FindForm().Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- the main window

    ' A click on a command's menu or tool-bar item, found by the instance's name.
    Private Shared Sub ClickCommand(f As Form, name As String)
        ' Items searches the whole control tree of the form. First throws if no item has this
        ' name.
        Dim item = Items(f).First(Function(i) i.Name = name)
        ' A menu item is reached by opening the menus above it, as the user does.
        Dim menus As New List(Of ToolStripDropDownItem)
        ' The chain of owner menus is walked upward and each is inserted at the front, so the
        ' outermost menu is opened first.
        Dim up = TryCast(item.OwnerItem, ToolStripDropDownItem)
        While up IsNot Nothing
            menus.Insert(0, up)
            up = TryCast(up.OwnerItem, ToolStripDropDownItem)
        End While
        menus.ForEach(Sub(m) m.ShowDropDown())
        ' DoEvents lets the opened drop-downs show before the click, and again after they are
        ' hidden.
        Application.DoEvents()
        ' The message names the command, so a command that was never enabled is reported by name.
        Assert.True(item.Enabled, name & " is disabled")
        item.PerformClick()
        menus.ForEach(Sub(m) m.HideDropDown())
        Application.DoEvents()
    End Sub

    Private Shared Function Items(c As Control) As IEnumerable(Of ToolStripItem)
        ' Only ToolStrips contribute items of their own. Every control then recurses into its
        ' children, so strips nested in panels are found too.
        Dim own = If(TypeOf c Is ToolStrip, Below(DirectCast(c, ToolStrip).Items), Enumerable.Empty(Of ToolStripItem))
        Return own.Concat(c.Controls.Cast(Of Control).SelectMany(Function(x) Items(x)))
    End Function

    Private Shared Function Below(list As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        ' Gives each item and then, recursively, the items of its drop-down, so submenu items come
        ' right after their parent.
        Return list.Cast(Of ToolStripItem).SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem, Below(DirectCast(i, ToolStripDropDownItem).DropDownItems), Enumerable.Empty(Of ToolStripItem))))
    End Function

    ' A left click on a button bar's item where the bar draws it.
    Private Shared Sub ClickBarItem(bar As Janus.Windows.ButtonBar.ButtonBar, key As String)
        ' _rows is the bar's private list of drawn things paired with their rectangles. Only
        ' ButtonBarItem entries are considered.
        Dim rows = CType(F(bar, "_rows"), IEnumerable).Cast(Of KeyValuePair(Of Object, Rectangle))
        Dim r = rows.First(Function(x) TypeOf x.Key Is Janus.Windows.ButtonBar.ButtonBarItem AndAlso CType(x.Key, Janus.Windows.ButtonBar.ButtonBarItem).Key = key).Value
        ' The click goes to the centre of the rectangle shifted by the scroll position. For
        ' example, with Y 400, height 20 and AutoScrollPosition.Y of -100, the click lands at Y
        ' 310.
        Dim at As New Point(r.X + r.Width \ 2, r.Y + r.Height \ 2 + bar.AutoScrollPosition.Y)
        ' OnMouseClick is protected, so it is invoked through reflection on Control; the bar's own
        ' override handles it as a real left click.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(bar, {New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0)})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub NavigatorItemOpensItsViewAndTheViewCommandsReachTheGrid()
        ' The login is answered after the timer's tick, so message boxes it opens are answered too.
        Using d As New MainWindow.Dialogs(Function(w)
                                              If TypeOf w Is ZenvoMex.LoginFormDALREREL Then w.BeginInvoke(New MethodInvoker(Sub() MainWindow.Login("admin", "admin")(w)))
                                              Return True
                                          End Function), f = MainWindow.Open()
            ' The products panel becomes enabled only after the login has gone through.
            Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
            ' Programs > AMS selects the AMS panel of the navigator; then the user picks Commerce.
            ClickCommand(f, "CommandAMS1")
            Dim nav = MainWindow.Ctl(f, "uiPanelGroup1")
            ' Programs > AMS must select the AMS panel of the navigator before the test switches
            ' it to Commerce.
            Assert.Same(MainWindow.Ctl(f, "uiPanelAMS"), nav.SelectedPanel)
            nav.SelectedPanel = MainWindow.Ctl(f, "uiPanelCommerce")
            Application.DoEvents()
            ClickBarItem(MainWindow.Ctl(f, "ButtonBarCommerce"), "A4150")
            Dim ucGrid = MainWindow.Ctl(f, "UCGridMain1")
            Dim gx As GridEX = MainWindow.Ctl(ucGrid, "GridEXMain")
            ' The grid has its rows and GridMainHasData has enabled the grid commands.
            Assert.True(MainWindow.WaitFor(Function() gx.RecordCount > 0 AndAlso Items(f).First(Function(i) i.Name = "CommandShowGroupby1").Enabled))
            Assert.Equal("A4150", CStr(ucGrid.GetWhat).Trim)
            Assert.Same(MainWindow.Ctl(f, "uiPanelView"), MainWindow.Ctl(f, "uiPanelGroupMain").SelectedPanel)
            ' The view panel's title is the catalog name, then " - " and the program's
            ' description.
            Assert.Equal("HS61 - " & CStr(ucGrid.ProgramDescription), CStr(MainWindow.Ctl(f, "uiPanelView").Text))
            ' View > Show GroupBy Box and the Search button toggle the grid, on and off again.
            Dim box = gx.GroupByBoxVisible
            ' Each command is clicked twice, so the grid ends as it started and each click is
            ' checked against the state before it.
            ClickCommand(f, "CommandShowGroupby2")
            Assert.Equal(Not box, gx.GroupByBoxVisible)
            ClickCommand(f, "CommandShowGroupby2")
            Assert.Equal(box, gx.GroupByBoxVisible)
            Dim search = gx.FilterMode
            ClickCommand(f, "CommandSearch1")
            Assert.NotEqual(search, gx.FilterMode)
            ClickCommand(f, "CommandSearch1")
            Assert.Equal(search, gx.FilterMode)
        End Using
    End Sub

    ' ---------------------------------------------------------------- calendar, schedule

    Private Shared Function Sql(text As String, ParamArray values() As Object) As Object
        ' Parameters are named @p0, @p1 and so on, in the order of the values. Pooling=False makes
        ' each connection really close when the Using ends. ExecuteScalar returns the first column
        ' of the first row.
        Using cn As New SqlConnection("server=" & MainWindow.Server & ";database=PUB;user id=sa;password=sa;Pooling=False"), cmd As New SqlCommand(text, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub UsePub()
        ' Points the forms' Profiler at the test server as user 1, "Administrator". The AssignedTo
        ' box later shows that name.
        ZenvoMex.Profiler.SQLServerName = MainWindow.Server
        ZenvoMex.Profiler.SQLUserName = "sa"
        ZenvoMex.Profiler.SQLPassword = "sa"
        ZenvoMex.Profiler.CurrentCatalog = "HS61"
        ZenvoMex.Profiler.UserID = 1
        ZenvoMex.Profiler.FullName = "Administrator"
    End Sub

    Private Shared Function NewProject(name As String) As Integer
        ' The project's tasks are deleted before the project, so a rerun finds no old task and the
        ' single-row queries below stay single.
        Sql("DELETE FROM dbo.Tasks WHERE ProjectID IN (SELECT ProjectID FROM dbo.Projects WHERE ProjectName = @p0)", name)
        Sql("DELETE FROM dbo.Projects WHERE ProjectName = @p0", name)
        Sql("INSERT INTO dbo.Projects (ProjectName, ProjectDescription) VALUES (@p0, @p0)", name)
        Return CInt(Sql("SELECT ProjectID FROM dbo.Projects WHERE ProjectName = @p0", name))
    End Function

    ' On a day-first machine (en-GB) too the due date reaches the server as the same day, not with
    ' day and month swapped.
    <Theory>
    <InlineData("en-US")>
    <InlineData("en-GB")>
    Public Sub AddTaskTakesTheDueDateAndTimeFromItsCalendarCombos(ByVal cultureName As String)
        UsePub()
        Dim pid = NewProject("JANUSCAL")
        ' Day 3 of month 2 differs from its swap (2 March), so a day-first mistake on the way to
        ' the server changes the stored date. Next year keeps it in the future.
        Dim due = New Date(Date.Today.Year + 1, 2, 3, 14, 30, 0)
        Dim form As New AltaTec.AddTaskForm With {.ProjectID = pid, .ProjectName = "JANUSCAL"}
        Dim added = False, shown As String = Nothing
        AddHandler form.TaskAdded, Sub() added = True
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is changed on this thread only and restored in Finally, so the other tests
        ' keep the machine's culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(cultureName)
        Try
            Using d As New MainWindow.Dialogs(Function(w)
                                                  If w IsNot form Then Return True
                                                  ' The date combo takes only the date and the time
                                                  ' combo the full value; the saved DateDue has to
                                                  ' join them back into the full value.
                                                  F(w, "cbDueDate").Value = due.Date
                                                  F(w, "cbDueTime").Value = due
                                                  F(w, "ckReminder").Checked = False
                                                  F(w, "txtSummary").Text = "Dye lot due"
                                                  ' Load fills the lists but picks no priority or status: the boxes show none.
                                                  shown = F(w, "cbPriority").Text & "|" & F(w, "cbStatus").Text & "|" & F(w, "cbAssignedTo").Text
                                                  F(w, "cbPriority").Value = 1
                                                  F(w, "cbStatus").Value = 1
                                                  ' OK is clicked after the callback returns, so the
                                                  ' save and any message box it opens run inside the
                                                  ' dialog's own loop.
                                                  w.BeginInvoke(New MethodInvoker(Sub() F(w, "btnOK").PerformClick()))
                                                  Return True
                                              End Function)
                form.ShowDialog()
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.True(added)
        Assert.Equal("||Administrator", shown)
        Assert.Equal(due, CDate(Sql("SELECT DateDue FROM dbo.Tasks WHERE ProjectID = @p0", pid)))
        ' The reminder box was cleared, so Remind must be stored as false.
        Assert.False(CBool(Sql("SELECT Remind FROM dbo.Tasks WHERE ProjectID = @p0", pid)))
    End Sub

    <Fact>
    Public Sub TasksCalendarShowsTheDaysTasksAndADoubleClickOpensOne()
        UsePub()
        Dim pid = NewProject("JANUSSCHED")
        ' Today at 10:00 is used for the due, modified, created and reminder times, so the task
        ' falls on the day view's date.
        Dim due = Date.Today.AddHours(10)
        Sql("INSERT INTO dbo.Tasks (ProjectID, ModifiedBy, AssignedTo, TaskSummary, TaskDescription, PriorityID, StatusID, Progress, IsDeleted, DateDue, DateModified, DateCreated, Remind, RemindDateTime) " &
            "VALUES (@p0, 1, 1, 'Approve lab dip', 'x', 2, 2, 0, 0, @p1, @p1, @p1, 0, @p1)", pid, due)
        Dim id = CInt(Sql("SELECT TaskID FROM dbo.Tasks WHERE ProjectID = @p0", pid))
        Dim c As New UCTasks.UCTasks With {.Dock = DockStyle.Fill}
        Using host As New Form With {.Width = 1200, .Height = 900}
            host.Controls.Add(c)
            host.Show()
            Dim tabs = F(c, "UiTabControl")
            ' The Day tab is selected so that Schedule1 is the visible calendar.
            tabs.SelectedTab = F(c, "UiTabPageDay")
            Dim cal As Janus.Windows.Schedule.Schedule = F(c, "Schedule1")
            Dim mine As GridEX = F(F(c, "TaskGridMyTasks"), "GridEXTask")
            ' The wait lasts until the calendar holds an appointment owned by this task's ID and
            ' the My Tasks grid has rows.
            Assert.True(MainWindow.WaitFor(Function() cal.Appointments.Cast(Of Janus.Windows.Schedule.ScheduleAppointment).Any(Function(a) CInt(a.Owner) = id) AndAlso mine.RecordCount > 0))
            Assert.Equal(Date.Today, cal.Date)
            Dim appt = cal.GetAppointmentsFromDate(Date.Today).Single(Function(a) CInt(a.Owner) = id)
            Assert.Equal("Approve lab dip", appt.Text)
            Assert.Equal(due, appt.StartTime)
            ' Week and month views hold today too.
            cal.View = Janus.Windows.Schedule.ScheduleView.Week
            Assert.Contains(Date.Today, cal.GetVisibleDays())
            cal.View = Janus.Windows.Schedule.ScheduleView.Month
            Assert.Contains(Date.Today, cal.GetVisibleDays())
            cal.View = Janus.Windows.Schedule.ScheduleView.Day
            ' Find where the calendar draws it, then double-click there: the task opens for editing.
            cal.Refresh()
            ' The calendar is sampled every 8 pixels across and 4 down until a point hits the
            ' appointment; an 800 by 400 calendar gives 100 by 100 points. First throws if nothing
            ' is hit.
            Dim spot = Enumerable.Range(0, cal.Height \ 4).SelectMany(Function(y) Enumerable.Range(0, cal.Width \ 8).Select(Function(x) New Point(x * 8, y * 4))).
                First(Function(p) cal.GetAppointmentAt(p) Is appt)
            ' OnDoubleClick carries no point, so the cursor is placed over the appointment first.
            Cursor.Position = cal.PointToScreen(spot)
            Dim opened As String = Nothing
            Using d As New MainWindow.Dialogs(Function(w)
                                                  If TypeOf w Is AltaTec.EditTaskForm Then
                                                      opened = F(w, "txtSummary").Text & "/" & F(w, "LabelProject").Text
                                                      w.Close()
                                                  End If
                                                  Return True
                                              End Function)
                ' The calendar's double-click runs while the watcher is active, which records the
                ' edit form's summary and project and then closes it.
                GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(cal, {EventArgs.Empty})
            End Using
            Assert.Equal("Approve lab dip/JANUSSCHED", opened)
        End Using
    End Sub
End Class
