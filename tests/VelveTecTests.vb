Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' VelveTec.ReflectionUserControl hosted as DALREREL's frmReflection is (frmMainNet.ShowReflection), on the
' Reflection stand-in (stubs/Reflection, reading what its session received) and the SQL stand-in:
' one test per job, then the rules those jobs rest on.
Public Class VelveTecTests
    Implements IDisposable

    ''' <summary>
    ''' Collects every HostForm a test creates. xUnit makes a new instance of this class for each
    ''' test and calls Dispose when that test ends, which disposes them.
    ''' </summary>
    Private ReadOnly opened As New List(Of HostForm)

    ' frmReflection: the control fills the window; the end of the program disconnects and closes it.
    Private Class HostForm
        Inherits Form
        ''' <summary>
        ''' WithEvents lets the Handles clauses below attach to the control's EndofProgram and
        ''' ProgramRunning events.
        ''' </summary>
        Friend WithEvents Ctl As New VelveTec.ReflectionUserControl With {.Dock = DockStyle.Fill}
        ''' <summary>
        ''' Set by ProgramRunning. ShowReflection pumps messages until it becomes True.
        ''' </summary>
        Public Running As Boolean
        Public Sub New()
            ClientSize = New Size(900, 600)
            Controls.Add(Ctl)
        End Sub
        ''' <summary>
        ''' On end of program, the handler disconnects and closes the form. Closing then calls
        ''' ReflectionDisconnect a second time on this path.
        ''' </summary>
        Private Sub Ctl_EndofProgram() Handles Ctl.EndofProgram
            Ctl.ReflectionDisconnect()
            Close()
        End Sub
        Private Sub Ctl_ProgramRunning() Handles Ctl.ProgramRunning
            Running = True
        End Sub
        Private Sub HostForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
            Ctl.ReflectionDisconnect()
        End Sub
    End Class

    ''' <summary>
    ''' Runs before each test. It points Profiler at the local server (port 1433 when unset),
    ''' catalog HS61 and the local HP address.
    ''' </summary>
    Public Sub New()
        Dim port = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        If String.IsNullOrEmpty(port) Then port = "1433"
        ZenvoMex.Profiler.SQLServerName = "127.0.0.1," & port
        ZenvoMex.Profiler.SQLUserName = "sa"
        ZenvoMex.Profiler.SQLPassword = "sa"
        ZenvoMex.Profiler.CurrentCatalog = "HS61"
        ZenvoMex.Profiler.HPIPAddress = "127.0.0.1"
        ' The hotspot files ship beside the program (VelveTec.vbproj); here the program's folder is
        ' the test runner's.
        Dim shipped = Path.GetDirectoryName(GetType(VelveTecTests).Assembly.Location)
        ' Copies each XML file from the test assembly's folder into Application.StartupPath only
        ' when it is absent there, so an existing copy is kept.
        For Each name In {"HP3000.xml", "MCP.xml"}
            If Not File.Exists(Path.Combine(Application.StartupPath, name)) Then File.Copy(Path.Combine(shipped, name), Path.Combine(Application.StartupPath, name))
        Next
        ' HostAnswers is reached through the type, so it is shared across tests. Answers are
        ' cleared here and again in Dispose, so none outlives its test.
        Reflection1.Session.HostAnswers.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reflection1.Session.HostAnswers.Clear()
        For Each f In opened
            f.Dispose()
        Next
    End Sub

    ' frmMainNet.ShowReflection: work mode, main field value, program (and the bar item), run, show.
    Private Function ShowReflection(ByVal prg As String, ByVal mode As String, Optional ByVal value As String = " ", Optional ByVal item As Janus.Windows.ButtonBar.ButtonBarItem = Nothing) As HostForm
        Dim f As New HostForm
        opened.Add(f)
        ' The bar item is passed to the control only when one is given.
        If item IsNot Nothing Then f.Ctl.JButnBarItem = item
        f.Ctl.HPWorkMode = mode
        f.Ctl.HPMainFieldValue = value
        f.Ctl.HPProgramName = prg
        ' The item, mode, main field value and program are all set before ReflectionRunProgram.
        ' After that the control is made visible, the form is shown, and the test waits for
        ' ProgramRunning.
        f.Ctl.ReflectionRunProgram()
        f.Ctl.Visible = True
        f.Show()
        Pump(Function() f.Running)
        Return f
    End Function

    ''' <summary>
    ''' Polls done every 20 ms while processing window messages, until it is True or the given
    ''' seconds pass (20 by default). A last DoEvents runs any queued work, then the assert fails
    ''' with "timed out" if done is still False.
    ''' </summary>
    Private Shared Sub Pump(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not done() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Application.DoEvents()
        Assert.True(done(), "timed out")
    End Sub

    ' A control of the user control by its designer name.
    Private Shared Function Part(ByVal f As HostForm, ByVal name As String) As Object
        ' Designer WithEvents members compile to properties in VB, which is why GetProperty with
        ' NonPublic finds them. A name that matches nothing gives Nothing, and GetValue then
        ' fails.
        Return GetType(VelveTec.ReflectionUserControl).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.Ctl)
    End Function

    Private Shared Function Session(ByVal f As HostForm) As Reflection1.Session
        ' Reads the terminal control's active session and casts it to Reflection1.Session to reach
        ' Sent and Connected.
        Return CType(CType(Part(f, "AxR1winCtrl1"), AxR1AXCTRLLib.AxR1winCtrl).GetActiveSession(), Reflection1.Session)
    End Function

    ' The user presses a key in the terminal (the stand-in's keyboard path).
    Private Shared Sub Press(ByVal f As HostForm, ByVal key As Reflection1.TerminalKeys)
        ' Invokes the session's non-public UserKey, which is the path a user's keypress takes,
        ' rather than sending the key to the host directly.
        GetType(Reflection1.Session).GetMethod("UserKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Session(f), New Object() {key})
    End Sub

    ' The host shows a program screen: text put at 0-based row/column.
    Private Shared Function Screen(ByVal ParamArray fields() As Object) As String
        Dim s = ""
        ' The fields come in triples of row, column and text. For example, Screen(2, 0, "X") gives
        ' ESC &a0c2R followed by X, and then the closing sequence positioned at column 0, row 10.
        ' A length that isn't a multiple of 3 fails on the index.
        For i = 0 To fields.Length - 1 Step 3
            s &= ChrW(27) & "&a" & fields(i + 1) & "c" & fields(i) & "R" & fields(i + 2)
        Next
        Return s & ChrW(27) & "&a0c10R"
    End Function

    Private Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Return Exec(ZenvoMex.Profiler.SQLConnection, text, values)
    End Function

    Private Shared Function PubScalar(ByVal text As String, ByVal ParamArray values() As Object) As Object
        ' Runs against the PUB connection string instead.
        Return Exec(ZenvoMex.Profiler.SQLConnectionStringPUB, text, values)
    End Function

    ''' <summary>
    ''' Opens a new connection for each call. AddWithValue infers each parameter's SQL type from its
    ''' .NET value. The result is the first column of the first row, or Nothing when there are no
    ''' rows.
    ''' </summary>
    Private Shared Function Exec(ByVal connection As String, ByVal text As String, ByVal values() As Object) As Object
        Using c As New SqlConnection(connection), cmd As New SqlCommand(text, c)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            c.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub SelectTab(ByVal f As HostForm, ByVal panel As String)
        ' Makes the named panel the selected one of the main group, then lets the UI process the
        ' change.
        CType(Part(f, "uiPanelGroupMain"), Janus.Windows.UI.Dock.UIPanelGroup).SelectedPanel = CType(Part(f, panel), Janus.Windows.UI.Dock.UIPanel)
        Application.DoEvents()
    End Sub

    ' The A1100 screen of a style and colour, started in update mode from the Products grid, and
    ' the user's Enter on it (event 6 sets up the tabs).
    Private Function A1100Screen(ByVal style As String, ByVal color As String) As HostForm
        ' The answer keyed by the RUN line is the screen the host shows. For 102T and ASH, row 2
        ' reads "STYLE: 102T     COLOR:ASH ".
        Reflection1.Session.HostAnswers("RUN A1100") = Screen(2, 0, "STYLE: " & LSet(style, 8) & " COLOR:" & LSet(color, 4))
        Dim f = ShowReflection("P=A1100.PUB.AMS2000", "UPDATE", LSet(style, 8) & LSet(color, 4))
        Press(f, Reflection1.TerminalKeys.rcHpEnterKey)
        Return f
    End Function

    <Fact>
    Public Sub ProgramsItemLogsOnRunsTheProgramAndEnablesTheItemAgain()
        ' frmMainNet.ButtonBar ItemClick: the item is disabled and handed to the window.
        Dim item As New Janus.Windows.ButtonBar.ButtonBarItem With {.Key = "A3740", .TagString = "P=A3740.PUB.AMS2000", .Enabled = False}
        Dim f = ShowReflection(item.TagString, "ADD", Nothing, item)
        Dim sent = Session(f).Sent
        ' The HELLO logon built from the trimmed HPLogon must be the first entry sent. The RUN
        ' line must be second to last, followed by a carriage return.
        Assert.Equal("HELLO " & ZenvoMex.Profiler.HPLogon.Trim & ";PARM=-1", sent(0))
        Assert.Contains("SETVAR COBRUNTIME ""  I      W"" ", sent)
        Assert.Equal("RUN A3740.PUB.AMS2000", sent(sent.Count - 2))
        Assert.Equal(vbCr, sent.Last())
        Assert.True(Session(f).Connected)
        ' The item arrived disabled and must be enabled again once the program runs.
        Assert.True(item.Enabled)
    End Sub

    <Fact>
    Public Sub OwnWindowsBarItemRunsTheItemsProgram()
        ' VelveTec's own window: a click on its bar item (A1100) starts the program of the item's tag.
        Using f As New VelveTec.Form1, closer As New Timer With {.Interval = 150}
            ' While the test runs, the timer closes every modal form every 150 ms, so a dialog
            ' can't block it.
            AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(m) m.Modal).ToList().ForEach(Sub(m) m.Close())
            closer.Start()
            f.Show()
            Dim member = Function(o As Object, name As String) o.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
            Dim ctl = CType(member(f, "ReflectionUserControl1"), VelveTec.ReflectionUserControl)
            Dim running = False
            AddHandler ctl.ProgramRunning, Sub() running = True
            Dim bar = CType(member(f, "ButtonBar1"), Janus.Windows.ButtonBar.ButtonBar)
            ' Reads the delegate held in the bar's ItemClickEvent field and invokes it with the
            ' first item of the first group. Every ItemClick handler runs, just as it would for a
            ' click.
            Dim handler = GetType(Janus.Windows.ButtonBar.ButtonBar).GetField("ItemClickEvent", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(bar)
            CType(handler, [Delegate]).DynamicInvoke(bar, New Janus.Windows.ButtonBar.ItemEventArgs(bar.Groups(0).Items(0)))
            Pump(Function() running)
            Dim sent = CType(CType(member(ctl, "AxR1winCtrl1"), AxR1AXCTRLLib.AxR1winCtrl).GetActiveSession(), Reflection1.Session).Sent
            ' On this path the RUN line is third from last, and the F8 key marker is last.
            Assert.Equal("RUN A1100.PUB.AMS2000", sent(sent.Count - 3))
            Assert.Equal("<rcHpF8Key>", sent.Last())
        End Using
    End Sub

    <Fact>
    Public Sub QuickLaunchAndToolbarNewRunTheProgramInAddMode()
        ' Quick launch "A6150" + Enter, and toolbar New on the Materials view (tag A6150).
        Dim f = ShowReflection("P=A6150.PUB.AMS2000", "ADD")
        Dim sent = Session(f).Sent
        Assert.Equal("RUN A6150.PUB.AMS2000", sent(sent.Count - 3))
        Assert.Equal("<rcHpF8Key>", sent.Last())
    End Sub

    <Fact>
    Public Sub TerminalSetUpOnTheWorkerReachesTheScreenOnTheWindowThread()
        ' Load sets the terminal up on BackgroundWorker1 (colours, Clear) while LogIntoHP3000 writes to
        ' it here: the screen box may change on this thread only, else Connect could fail at random.
        Dim f As New HostForm
        opened.Add(f)
        ' The screen box is the first child of the first child of the terminal control. Both
        ' handlers record the thread on which each change happens.
        Dim screen = CType(Part(f, "AxR1winCtrl1"), Control).Controls(0).Controls(0)
        Dim threads As New List(Of Integer)
        AddHandler screen.TextChanged, Sub() threads.Add(Threading.Thread.CurrentThread.ManagedThreadId)
        AddHandler screen.ForeColorChanged, Sub() threads.Add(Threading.Thread.CurrentThread.ManagedThreadId)
        f.Ctl.HPWorkMode = "ADD"
        f.Ctl.HPProgramName = "P=A6150.PUB.AMS2000"
        f.Ctl.ReflectionRunProgram()
        f.Ctl.Visible = True
        f.Show()
        ' Waits until the program runs and the box's fore colour equals the expected value, so
        ' that both the set-up and the logon writes have happened.
        Pump(Function() f.Running AndAlso screen.ForeColor = Color.FromArgb(255, 168, 31))
        ' Every recorded change must have run on this thread, which is the form's thread.
        Assert.All(threads, Sub(t) Assert.Equal(Threading.Thread.CurrentThread.ManagedThreadId, t))
    End Sub

    <Theory>
    <InlineData("C=SHOWME", "SHOWME")>
    <InlineData("C=SHOWJOB JOB=@S", "SHOWJOB JOB=@S")>
    <InlineData("C=SHOWJOB JOB=@J", "SHOWJOB JOB=@J")>
    Public Sub ConsoleSessionsAndShowJobsSendTheirCommand(ByVal prg As String, ByVal command As String)
        ' Tools > Console, Show HP Sessions, Show Jobs.
        Dim f = ShowReflection(prg, "ADD")
        Dim sent = Session(f).Sent
        ' The command is sent without its C= prefix, followed by a carriage return.
        Assert.Equal(command, sent(sent.Count - 2))
        Assert.Equal(vbCr, sent.Last())
    End Sub

    <Fact>
    Public Sub GridUpdateCommandSendsTheRowKeyInWorkMode()
        ' Materials view, context command Update on material JERSEY01 colour BLK.
        Dim key = LSet("JERSEY01", 8) & LSet("BLK", 4)
        Dim f = ShowReflection("P=A6150.PUB.AMS2000", "UPDATE", key)
        Dim sent = Session(f).Sent
        Dim run = sent.IndexOf("RUN A6150.PUB.AMS2000")
        ' Skipping the RUN line and the entry after it, the key and the two work markers must be
        ' exactly what remains.
        Assert.Equal({key, "<WORK2>", "<WORK4>"}, sent.Skip(run + 2).ToArray())
    End Sub

    <Fact>
    Public Sub EndingTheProgramClosesTheWindow()
        Dim f = ShowReflection("C=SHOWME", "ADD")
        Dim s = Session(f)
        ' The user types EXIT: the host answers END OF PROGRAM (event 1).
        s.Transmit("EXIT")
        Press(f, Reflection1.TerminalKeys.rcHpEnterKey)
        ' Either a disposed form or a hidden one ends the wait.
        Pump(Function() f.IsDisposed OrElse Not f.Visible)
        Assert.False(s.Connected)
    End Sub

    <Fact>
    Public Sub NotesTabShowsTheStyleNotes()
        Dim f = A1100Screen("102T", "ASH")
        Dim notes = CType(Part(f, "txt_Notes"), Control)
        ' The notes appear some time after Enter, so the test pumps until the text arrives.
        Pump(Function() notes.Text = "Crew neck, rib collar.")
        Assert.False(CType(Part(f, "uiPanelNotes"), Janus.Windows.UI.Dock.UIPanel).Closed)
        Assert.Equal("102T", CType(Part(f, "txtNoteItem1"), Control).Text.Trim)
        Assert.Equal("ASH", CType(Part(f, "txtNoteItem2"), Control).Text.Trim)
    End Sub

    <Fact>
    Public Sub ImagesTabShowsTheStylePhoto()
        Dim key = LSet("VT1", 8) & LSet("RED", 4)
        Using b As New Bitmap(40, 30), g = Graphics.FromImage(b), ms As New MemoryStream
            g.Clear(Color.Red)
            b.Save(ms, Imaging.ImageFormat.Png)
            ' Stores a 40 by 30 solid red PNG for this key under A1100 before the screen opens.
            ' SavePicture must report success.
            Assert.True(LANREROPhoto.PhotoStore.SavePicture("P", key, "A1100", ms.ToArray()))
        End Using
        Dim f = A1100Screen("VT1", "RED")
        ' The Photo panel opens after Enter. The picture button then loads the image, and its
        ' pixel at (5,5) must be red.
        Pump(Function() Not CType(Part(f, "uiPanelPhoto"), Janus.Windows.UI.Dock.UIPanel).Closed)
        SelectTab(f, "uiPanelPhoto")
        CType(Part(f, "UiButtonPicture"), Button).PerformClick()
        Dim box = CType(Part(f, "Photos1"), Control).Controls.OfType(Of PictureBox)().First()
        Pump(Function() box.Image IsNot Nothing)
        Assert.Equal(Color.Red.ToArgb, CType(box.Image, Bitmap).GetPixel(5, 5).ToArgb)
    End Sub

    <Fact>
    Public Sub DocumentsTabShowsTheCostSheet()
        ' The A1400 answer shows the style line at row 3. The program runs in INQUIRE mode with
        ' the same 12-character key.
        Reflection1.Session.HostAnswers("RUN A1400") = Screen(3, 0, " 1) STYLE #  102T     ASH ")
        Dim f = ShowReflection("P=A1400.PUB.AMS2000", "INQUIRE", LSet("102T", 8) & LSet("ASH", 4))
        Press(f, Reflection1.TerminalKeys.rcHpEnterKey)
        Pump(Function() Not CType(Part(f, "uiPanelDocs"), Janus.Windows.UI.Dock.UIPanel).Closed)
        SelectTab(f, "uiPanelDocs")
        CType(Part(f, "UiButtonReport"), Button).PerformClick()
        Dim viewer = CType(Part(f, "CrystalReportViewer1"), Control)
        ' The grid sits inside the viewer's first child. Cells 0 and 1 hold the style and the
        ' colour with their padding.
        Dim grid = viewer.Controls(0).Controls.OfType(Of DataGridView)().First()
        Pump(Function() grid.Rows.Count > 0)
        Assert.Equal("102T", CStr(grid.Rows(0).Cells(0).Value).Trim)
        Assert.Equal("ASH", CStr(grid.Rows(0).Cells(1).Value).Trim)
    End Sub

    <Fact>
    Public Sub TasksTabShowsTheTasksOfTheScreenRecord()
        ' TaskValue is the program name and the key read from the screen.
        Dim project = "P=A1100.PUB.AMS2000" & LSet("205P", 8) & LSet("NAVY", 4)
        ' The project is named by the program tag plus the 12-character key. It and its one task
        ' are created only on the first run, and later runs reuse them.
        Dim projectId = PubScalar("SELECT ProjectID FROM dbo.Projects WHERE ProjectName = @p0", project)
        If projectId Is Nothing Then
            ' ProjectDescription reuses @p0. The id is then read back by name, since this INSERT
            ' yields no scalar.
            PubScalar("INSERT INTO dbo.Projects (ProjectName, ProjectDescription) VALUES (@p0, @p0)", project)
            projectId = PubScalar("SELECT ProjectID FROM dbo.Projects WHERE ProjectName = @p0", project)
            PubScalar("INSERT INTO dbo.Tasks (ProjectID, ModifiedBy, AssignedTo, TaskSummary, TaskDescription, PriorityID, StatusID, Progress, IsDeleted, DateDue, DateModified, DateCreated, Remind) " &
                      "VALUES (@p0, 1, 1, 'Check navy dye lot', 'Compare the dye lot with the sample.', 2, 1, 0, 0, GETDATE(), GETDATE(), GETDATE(), 0)", projectId)
        End If
        Dim f = A1100Screen("205P", "NAVY")
        ' The Tasks tab must be enabled once the screen record is read, and the grid's project
        ' name must equal the name built above.
        Pump(Function() CType(Part(f, "uiTabTasks"), Control).Enabled)
        Dim tasks = CType(Part(f, "TaskGrid1"), AltaTec.TaskGrid)
        Assert.Equal(project, tasks.ProjectName)
        SelectTab(f, "uiTabTasks")
        ' GridEXTask is a non-public property of TaskGrid. Rows whose DataRow is Nothing are
        ' skipped before TaskSummary is read.
        Dim grid = CType(GetType(AltaTec.TaskGrid).GetProperty("GridEXTask", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(tasks), Janus.Windows.GridEX.GridEX)
        Assert.Contains(grid.GetRows(), Function(r) r.DataRow IsNot Nothing AndAlso CStr(CType(r.DataRow, DataRowView)("TaskSummary")) = "Check navy dye lot")
    End Sub

    ' --- rules the jobs rest on ---

    <Fact>
    Public Sub StyleNotOnFileOpensNoTabs()
        ' Besides the style line, the screen carries an error line at row 23, column 5. With that
        ' line on screen, no tab may open.
        Reflection1.Session.HostAnswers("RUN A1100") = Screen(2, 0, "STYLE: NOSUCH   COLOR:RED ", 23, 5, "STYLE/COLOR NOT ON FILE")
        Dim f = ShowReflection("P=A1100.PUB.AMS2000", "ADD")
        Press(f, Reflection1.TerminalKeys.rcHpEnterKey)
        ' A single DoEvents is used here because the test checks that nothing opens, so there is
        ' no condition to wait for.
        Application.DoEvents()
        Assert.True(CType(Part(f, "uiPanelNotes"), Janus.Windows.UI.Dock.UIPanel).Closed)
        Assert.True(CType(Part(f, "uiPanelPhoto"), Janus.Windows.UI.Dock.UIPanel).Closed)
        Assert.False(CType(Part(f, "uiTabTasks"), Control).Enabled)
    End Sub

    <Fact>
    Public Sub NewNoteIsAddedThenSaved()
        Dim key = LSet("NOTE1", 8) & LSet("RED", 4)
        ' Deletes any note row left from an earlier run, so Add starts with none.
        Sql("DELETE FROM dbo.AMS2_STYLES_NET WHERE [STYLE/CLR] = @p0", key)
        Dim f = A1100Screen("NOTE1", "RED")
        Pump(Function() Not CType(Part(f, "uiPanelNotes"), Janus.Windows.UI.Dock.UIPanel).Closed)
        SelectTab(f, "uiPanelNotes")
        ' No note yet: Add inserts the row for this style, Save writes the text typed.
        CType(Part(f, "BindingNavigatorAddNewItem"), ToolStripItem).PerformClick()
        ' Add must insert the row straight away, before Save, so the count is 1 right after the
        ' click.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM dbo.AMS2_STYLES_NET WHERE [STYLE/CLR] = @p0", key)))
        Dim notes = CType(Part(f, "txt_Notes"), Control)
        ' The box gets focus before its text changes, as it would when a user types.
        notes.Focus()
        notes.Text = "Red sample approved."
        CType(Part(f, "AMS2_STYLES_NETBindingNavigatorSaveItem"), ToolStripItem).PerformClick()
        Assert.Equal("Red sample approved.", CStr(Sql("SELECT NOTES FROM dbo.AMS2_STYLES_NET WHERE [STYLE/CLR] = @p0", key)))
        ' Removes the note row, so the next run starts without it.
        Sql("DELETE FROM dbo.AMS2_STYLES_NET WHERE [STYLE/CLR] = @p0", key)
    End Sub

End Class
