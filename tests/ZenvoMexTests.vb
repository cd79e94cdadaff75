Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit
Imports ZenvoMex

' ZenvoMex against the stand-in SQL Server (stubs/SqlServer, started by tests/run): the login and
' the account setup, driven through the forms. Modal dialogs and message boxes
' are answered by a timer that runs inside their message loop.
Public Class ZenvoMexTests

    ''' <summary>
    ''' Port comes from SQLSERVER_PORT when that variable is set, otherwise 1433, the SQL Server
    ''' default. Server joins host and port with a comma, which is the form SqlClient takes for an
    ''' explicit port.
    ''' </summary>
    Private Shared ReadOnly Port As String = If(Environment.GetEnvironmentVariable("SQLSERVER_PORT"), "1433")
    Private Shared ReadOnly Server As String = "127.0.0.1," & Port
    ''' <summary>
    ''' Cs opens the PUB database directly for the tests' own setup, checks and cleanup, outside the
    ''' forms. Pooling=False means each Scalar call really opens and closes its connection, so no
    ''' pooled session lingers between tests.
    ''' </summary>
    Private Shared ReadOnly Cs As String = "server=" & Server & ";database=PUB;user id=sa;password=sa;Pooling=False"

    ''' <summary>
    ''' Every test calls this first so that it does not depend on what an earlier test left in the
    ''' shared Profiler. Several tests call it again at the end, after they have switched the
    ''' current account or user.
    ''' </summary>
    Private Shared Sub PointProfilerAtStandIn()
        Profiler.SQLServerName = Server
        Profiler.SQLUserName = "sa"
        Profiler.SQLPassword = "sa"
        Profiler.CurrentCompanyIndex = 1
        Profiler.CurrentCatalog = "HS61"
        Profiler.CurrentCompany = "HS61"
    End Sub

    Private Shared Function Scalar(ByVal sql As String, ParamArray args() As Object) As Object
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand(sql, cn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub AddCompany(ByVal account As String, ByVal name As String)
        Scalar("DELETE FROM dbo.Company WHERE Account = @p0", account)
        Scalar("INSERT INTO dbo.Company VALUES (@p0, @p1, '1 Test Road', '', 'RENO', 'NV', '89501', '775-555-0100', '', '', '', NULL, " &
               "'127.0.0.1', 'MGR', '', @p0, '', 'PUB', '', 'MGR', '', 'ODBCse')", account, name)
    End Sub

    ''' <summary>Answers the dialogs that open while it runs: each open form is offered to the
    ''' handler once; message boxes are recorded (caption: text) and closed.</summary>
    Private Class Dialogs
        Implements IDisposable
        ''' <summary>
        ''' Each entry is "caption: text", added in the order the boxes appeared; the tests assert
        ''' on this list.
        ''' </summary>
        Public ReadOnly Messages As New List(Of String)
        ''' <summary>
        ''' A form is marked seen when it is recorded or handed over. That way a dialog that stays
        ''' open over many ticks is driven only once.
        ''' </summary>
        Private ReadOnly _seen As New HashSet(Of Form)
        Private ReadOnly _handler As Func(Of Form, Boolean)
        ''' <summary>
        ''' This is a Windows Forms timer, so Tick runs on the UI thread inside whatever message
        ''' loop is pumping, including a modal ShowDialog loop. That is how a dialog gets answered
        ''' while the test's own call is blocked on it.
        ''' </summary>
        Private WithEvents _timer As New Timer With {.Interval = 150}

        Public Sub New(ByVal handler As Func(Of Form, Boolean))
            _handler = handler
            ' Forms already open when Dialogs is created count as seen. Only forms that open
            ' afterwards reach the handler.
            For Each f As Form In Application.OpenForms
                _seen.Add(f)
            Next
            _timer.Start()
        End Sub

        Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
            ' OpenForms is copied with ToList first, because closing a form during the loop
            ' changes the collection.
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                ' A hidden form is skipped without being marked. A form created but not yet shown
                ' is therefore picked up on a later tick, once it is visible.
                If _seen.Contains(f) OrElse Not f.Visible Then Continue For
                _seen.Add(f)
                ' Any form that has a private instance field named msgbox_text is treated as a
                ' message box: its text is recorded and the form is closed. Every other form goes
                ' to the handler, whose Boolean result is not used.
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If text IsNot Nothing Then
                    Messages.Add(f.Text & ": " & CStr(text.GetValue(f)))
                    f.Close()
                Else
                    ' After the tick, so that a dialog the handler opens runs while the timer ticks on.
                    Dim form = f
                    ' The form is copied to a local so that the deferred lambda acts on this form.
                    f.BeginInvoke(New MethodInvoker(Sub() _handler(form)))
                End If
            Next
        End Sub

        ''' <summary>
        ''' This only stops the timer. Messages stays readable after Dispose, and any forms still
        ''' open are left as they are.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            _timer.Dispose()
        End Sub
    End Class

    ''' <summary>Types a user name and password into the login form and presses OK.</summary>
    Private Shared Function Login(ByVal user As String, ByVal password As String) As Func(Of Form, Boolean)
        ' Forms that are not a LoginFormDALREREL are returned from untouched. Message boxes are
        ' still recorded and closed by Dialogs itself.
        Return Function(w)
                   Dim lf = TryCast(w, LoginFormDALREREL)
                   If lf Is Nothing Then Return True
                   Ctl(lf, "UsernameTextBox").Text = user
                   Ctl(lf, "PasswordTextBox").Text = password
                   Ctl(lf, "UiButtonOK").PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>A control or component of a form (the designer's Friend fields), as the user reaches it.</summary>
    Private Shared Function Ctl(ByVal form As Object, ByVal name As String) As Object
        ' The designer exposes controls as properties, so GetProperty finds them, including
        ' non-public ones. The result is Object, so callers reach .Text and .PerformClick by late
        ' binding. An unknown name gives Nothing from GetProperty, and the GetValue call then
        ' throws.
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(form, Nothing)
    End Function

    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        ' This waits at most 20 seconds. DoEvents lets timers, BeginInvoke calls and
        ' BackgroundWorker completions run on this thread while it waits. On timeout it returns
        ' silently, so callers assert afterwards.
        Dim until = Date.Now.AddSeconds(20)
        While Not done() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub LoginWithTheRightPasswordSetsTheProfile()
        PointProfilerAtStandIn()
        ' CompanyName is cleared first, so the assertion on it below can only pass if the login
        ' filled it in.
        Profiler.CompanyName = ""
        ' While ChooseLogin runs, the Dialogs timer finds the visible login form and types the
        ' credentials. The Using block disposes the form first and then the Dialogs.
        Using d As New Dialogs(Login("admin", "admin")), f As New LoginFormDALREREL
            f.ChooseLogin(True)
            ' A message containing "Invalid" in its caption or text would mean the credentials
            ' were rejected.
            Assert.DoesNotContain(d.Messages, Function(m) m.Contains("Invalid"))
        End Using
        Assert.Equal(1, Profiler.UserID)
        Assert.Equal("Administrator", Profiler.FullName)
        Assert.Equal("HS61", Profiler.CurrentCatalog)
        Assert.Equal("Example Apparel Co.", Profiler.CompanyName)
        ' The expected value shows the two address fields of the company are joined with no
        ' separator.
        Assert.Equal("100 Main StreetSuite 1", Profiler.CompanyAddress)
        Assert.Equal("ODBCse", Profiler.HPODBCType)
        ' The password check alone (ChooseLogin(False)) answers whether the user is an administrator.
        Using d As New Dialogs(Login("admin", "admin")), f As New LoginFormDALREREL
            Assert.True(f.ChooseLogin(False))
        End Using
    End Sub

    <Fact>
    Public Sub LoginSavesTheSqlSettingsForTheNextStart()
        PointProfilerAtStandIn()
        ' The My.Settings class of the application assembly is not accessible from here, so it is
        ' reached by reflection. Default is a shared property, hence GetValue(Nothing, Nothing).
        Dim settings = CType(GetType(Profiler).Assembly.GetType("ZenvoMex.My.MySettings").GetProperty("Default").GetValue(Nothing, Nothing), ApplicationSettingsBase)
        ' As on a fresh HOME, the catalog is not stored yet and keeps its default.
        settings.PropertyValues.Remove("SQLCatalogName")
        ' The loaded value is swapped for a fresh SettingsPropertyValue, so SQLCatalogName reads
        ' as the property's default.
        settings.PropertyValues.Add(New SettingsPropertyValue(settings.Properties("SQLCatalogName")))
        Using d As New Dialogs(Login("admin", "admin")), f As New LoginFormDALREREL
            f.ChooseLogin(True)
        End Using
        ' The next start reads them from the user.config that the login saved.
        settings.Reload()
        ' After Reload these values come from disk, so equality shows the login saved all four.
        ' The catalog reading HS61 shows the saved value replaced the default.
        Assert.Equal({Server, "HS61", "sa", "sa"}, {Profiler.SQLServerName, Profiler.SQLCatalogName, Profiler.SQLUserName, Profiler.SQLPassword})
    End Sub

    <Fact>
    Public Sub LoginWithAWrongPasswordOrUnknownUserSaysSoAndCancelRaisesLoginCancelled()
        PointProfilerAtStandIn()
        Dim cancelled = False
        ' A single handler call drives two failed attempts and then Cancel. The handler runs
        ' through BeginInvoke, so the timer keeps ticking and closes the message box each failed
        ' attempt raises.
        Using d As New Dialogs(Function(w)
                                   Dim lf = TryCast(w, LoginFormDALREREL)
                                   If lf Is Nothing Then Return True
                                   ' The password differs from the right one only in letter case.
                                   Ctl(lf, "UsernameTextBox").Text = "admin" : Ctl(lf, "PasswordTextBox").Text = "ADMIN"
                                   Ctl(lf, "UiButtonOK").PerformClick()
                                   Ctl(lf, "UsernameTextBox").Text = "nobody" : Ctl(lf, "PasswordTextBox").Text = "admin"
                                   Ctl(lf, "UiButtonOK").PerformClick()
                                   Ctl(lf, "UiButtonCancel").PerformClick()
                                   Return True
                               End Function), f As New LoginFormDALREREL
            AddHandler f.LoginCancelled, Sub() cancelled = True
            ' After Cancel, ChooseLogin returns False and LoginCancelled has fired.
            Assert.False(f.ChooseLogin(False))
            Assert.True(cancelled)
            ' An exact array, so there is one message per failed attempt, in the order tried, and
            ' no other message.
            Assert.Equal({"Invalid Password: Password Invalid. Please try again",
                          "Invalid User: Invalid User Name or User does not exist."}, d.Messages.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub LoginWithNoSqlServerOpensTheSqlSetupAndRetries()
        PointProfilerAtStandIn()
        ' A server string on which the first connection fails, which sends the login into the SQL
        ' setup.
        Profiler.SQLServerName = "127.0.0.1,1"
        Dim setupSeen = False
        ' The handler checks the setup form, swaps the failing server for Server and presses OK.
        ' Any other form goes to the admin login handler, so the retried login succeeds.
        Using d As New Dialogs(Function(w)
                                   If TypeOf w Is frmSQLSetup Then
                                       setupSeen = True
                                       ' This confirms the setup form is prefilled from
                                       ' Profiler.SQLServerName.
                                       Assert.Equal("127.0.0.1,1", Ctl(w, "TxtSQLServerName").Text)
                                       Ctl(w, "TxtSQLServerName").Text = Server
                                       Ctl(w, "UiButtonOK").PerformClick()
                                   Else
                                       Return Login("admin", "admin")(w)
                                   End If
                                   Return True
                               End Function), f As New LoginFormDALREREL
            Assert.True(f.ChooseLogin(False))
            Assert.True(setupSeen)
            ' The setup error text has a line feed (Chr(10)) between its two sentences.
            Assert.Contains("SQL Server Setup Error: There is a problem with the SQL server Settings." & Chr(10) &
                            "Please confirm your settings and try again or contact your administrator.", d.Messages)
        End Using
        ' The server typed into the setup is written back to Profiler.
        Assert.Equal(Server, Profiler.SQLServerName)
    End Sub

    <Fact>
    Public Sub SqlSetupKeepsTheServerNameWhenTheInstanceListFindsNone()
        ' Only the instance list is answered. The handler waits for the BackgroundWorker listing
        ' servers to finish, then presses OK with nothing picked.
        Using d As New Dialogs(Function(w)
                                   If Not TypeOf w Is frmSQLInstances Then Return True
                                   ' WaitFor pumps messages inside the handler, so the worker's
                                   ' completion runs before OK is pressed.
                                   WaitFor(Function() Not CType(Ctl(w, "BackgroundWorkerListServers"), System.ComponentModel.BackgroundWorker).IsBusy)
                                   Ctl(w, "OK_Button").PerformClick()
                                   Return True
                               End Function), f As New frmSQLSetup
            f.Show()
            Dim box As Control = Ctl(f, "TxtSQLServerName")
            box.Text = Server
            ' The first Button among the text box's child controls is the one that opens the
            ' instance list.
            box.Controls.OfType(Of Button)().First().PerformClick()
            Assert.Equal(Server, box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AccountListSetAsCurrentSwitchesTheAccountAndRefreshReloads()
        PointProfilerAtStandIn()
        AddCompany("ZT01", "Test Switch Co.")
        ' ZT02 must be absent at first, so its later appearance shows that Refresh reloaded the
        ' list.
        Scalar("DELETE FROM dbo.Company WHERE Account = 'ZT02'")
        Dim changed = 0
        ' The handler accepts every form and does nothing. Message boxes are still recorded and
        ' closed.
        Using d As New Dialogs(Function(w) True), f As New frmAccountList
            AddHandler f.AccountChanged, Sub() changed += 1
            f.Show()
            Dim grid As Janus.Windows.GridEX.GridEX = Ctl(f, "GridEXCompanyList")
            Dim list As GetcompaniesDTS = Ctl(f, "GetcompaniesDTS")
            Assert.Equal(Color.Lime, grid.RootTable.FormatConditions(0).FormatStyle.BackColor)
            ' This reads the company DataTable afresh on each call, so WaitFor below sees rows a
            ' reload adds.
            Dim accounts = Function() list.GetCompanies.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Account"))).ToList()
            Assert.Contains("ZT01", accounts())
            ' A company added meanwhile shows after Refresh.
            AddCompany("ZT02", "Test Refresh Co.")
            Ctl(f, "CommandRefresh1").PerformClick()
            Ctl(f, "CommandRefresh1").PerformClick()
            ' The clicks are followed by WaitFor, which pumps messages until ZT02 is in the table
            ' or 20 seconds pass.
            WaitFor(Function() accounts().Contains("ZT02"))
            Assert.Contains("ZT02", accounts())
            ' FindIndex over GetRows gives the position of ZT01, which is the index the grid's Row
            ' property takes.
            grid.Row = grid.GetRows().ToList().FindIndex(Function(r) CStr(r.Cells("Account").Value) = "ZT01")
            Ctl(f, "CommandDefault1").PerformClick()
            ' Messages containing "Create Failed" are tolerated; any other message fails the test.
            Assert.Empty(d.Messages.Where(Function(m) Not m.Contains("Create Failed")))
        End Using
        ' AccountChanged must fire exactly once, for the single Set As Current click.
        Assert.Equal(1, changed)
        Assert.Equal("ZT01", Profiler.CurrentCompany)
        Assert.Equal("ZT01", Profiler.CurrentCatalog)
        Assert.Equal("Test Switch Co.", Profiler.CompanyName)
        Assert.Equal("RENO", Profiler.CompanyCity)
        ' Both companies are removed and Profiler is reset, since Set As Current left it on ZT01.
        Scalar("DELETE FROM dbo.Company WHERE Account IN ('ZT01', 'ZT02')")
        PointProfilerAtStandIn()
    End Sub
    ''' <summary>Opens Account Setup as an administrator (its password check) and waits for the options.</summary>
    Private Shared Function OpenAccountSetup(ByVal d As Dialogs) As frmAccountSetup
        Dim f As New frmAccountSetup
        ' Showing the form brings up the password check, so the caller's Dialogs must already be
        ' running to answer it.
        f.Show()
        Dim grid As Janus.Windows.GridEX.GridEX = Ctl(f, "GridEXOptions")
        ' The options grid gets its DataSource once the options are loaded. If it never does,
        ' WaitFor gives up after 20 seconds and NotNull fails.
        WaitFor(Function() grid.DataSource IsNot Nothing)
        Assert.NotNull(grid.DataSource)
        Return f
    End Function

    <Fact>
    Public Sub AccountSetupSavesCompaniesAndTheLogoButtonShowsTheLogo()
        PointProfilerAtStandIn()
        ' ZT03 is removed beforehand, so the new-record line cannot collide with a leftover row.
        Scalar("DELETE FROM dbo.Company WHERE Account = 'ZT03'")
        Using d As New Dialogs(Login("admin", "admin")), f = OpenAccountSetup(d)
            ' After an administrator's password check, the Accounts tab is enabled.
            Assert.True(CType(Ctl(f, "TabAccounts"), Control).Enabled)
            ' Accounts tab: a new company typed into the new-record line, its name and the other fields the
            ' DataSet allows empty left empty, Save while the city is still in edit.
            Ctl(f, "DetailTab1").SelectedTab = Ctl(f, "TabAccounts")
            Dim g As Janus.Windows.GridEX.GridEX = Ctl(f, "GridEXCustomers")
            g.MoveToNewRecord()
            TypeInto(g, g.Row, "Account", "ZT03")
            TypeInto(g, g.Row, "CITY", "FRESNO")
            Ctl(f, "SaveToolStripButton").PerformClick()
            ' FRESNO in the database shows the city cell still in edit was committed before the
            ' save.
            Assert.Equal("FRESNO", Scalar("SELECT CITY FROM dbo.Company WHERE Account = 'ZT03'"))
            ' An edited company.
            Dim hs61 = CType(Ctl(f, "PUBDataSetCompanies"), PUBDataSetCompanies).Company.Rows.Cast(Of DataRow).First(Function(r) CStr(r("Account")) = "HS61")
            hs61("PHONE") = "213-555-0199"
            Ctl(f, "SaveToolStripButton").PerformClick()
            Assert.Equal("213-555-0199", Scalar("SELECT PHONE FROM dbo.Company WHERE Account = 'HS61'"))
            ' The LOGO button of the HS61 row opens the photo window on that account.
            Dim grid As Janus.Windows.GridEX.GridEX = Ctl(f, "GridEXCustomers")
            grid.Row = grid.GetRows().ToList().FindIndex(Function(r) CStr(r.Cells("Account").Value) = "HS61")
            ' The cells are in the grid's first DataGridView child. WaitFor holds until that view
            ' has a row at the selected index.
            Dim cells = grid.Controls.OfType(Of DataGridView)().First()
            WaitFor(Function() cells.RowCount > grid.Row)
            Dim logo = cells.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.HeaderText = "Logo").Index
            ' OnCellClick is protected, so it is invoked by reflection on the Logo column of the
            ' selected row, as a click there would be.
            cells.GetType().GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cells, {New DataGridViewCellEventArgs(logo, grid.Row)})
            ' Single fails if the photo window is not open, or is open more than once.
            Dim photo = Application.OpenForms.OfType(Of LANREROPhoto.FrmMain)().Single()
            Assert.Equal("HS61", photo.HPMainFieldValue)
            ' A logo stored while the photo window is open is kept by the next save.
            Scalar("UPDATE dbo.Company SET LOGO = @p0 WHERE Account = 'HS61'", New Byte() {1, 2, 3})
            photo.Close()
            ' The row is looked up again in the DataSet, not reused from the reference taken
            ' earlier.
            hs61 = CType(Ctl(f, "PUBDataSetCompanies"), PUBDataSetCompanies).Company.Rows.Cast(Of DataRow).First(Function(r) CStr(r("Account")) = "HS61")
            hs61("PHONE") = "213-555-0100"
            Ctl(f, "SaveToolStripButton").PerformClick()
            Assert.Equal(New Byte() {1, 2, 3}, Scalar("SELECT LOGO FROM dbo.Company WHERE Account = 'HS61'"))
            Assert.Empty(d.Messages)
        End Using
        ' LOGO is restored and ZT03 removed, so HS61 is as the other tests expect.
        Scalar("UPDATE dbo.Company SET LOGO = NULL WHERE Account = 'HS61'")
        Scalar("DELETE FROM dbo.Company WHERE Account = 'ZT03'")
    End Sub

    <Fact>
    Public Sub AccountSetupSavesUsers()
        PointProfilerAtStandIn()
        Scalar("DELETE FROM dbo.Users WHERE UserName = 'zmtest'")
        AddCompany("ZT05", "Test Users Co.")
        Using d As New Dialogs(Login("admin", "admin")), f = OpenAccountSetup(d)
            Ctl(f, "DetailTab1").SelectedTab = Ctl(f, "TabUSERS")
            ' A complete row is added straight to the form's Users table, then saved through the
            ' navigator.
            Dim table As DataTable = CType(Ctl(f, "PUBDataSet"), PUBDataSet).Users
            Dim row = table.NewRow()
            row("UserName") = "zmtest" : row("UserPassword") = "pw" : row("UserFullName") = "Test User"
            row("UserEmail") = "" : row("IsAccountLocked") = False : row("IsAdministrator") = False
            row("DateCreated") = Date.Today : row("CurrentCompany") = "HS61" : row("CurrentCatalog") = "HS61" : row("HPSessionName") = "MGR"
            table.Rows.Add(row)
            Ctl(f, "UsersBindingNavigatorSaveItem").PerformClick()
            Assert.Equal("Test User", Scalar("SELECT UserFullName FROM dbo.Users WHERE UserName = 'zmtest'"))
            ' This change is only in the DataTable. The next save writes it together with the
            ' Catalog edit.
            row("UserFullName") = "Test User Two"
            ' Picking ZT05 in the Catalog cell copies the account into Company.
            Dim grid As Janus.Windows.GridEX.GridEX = Ctl(f, "GridEXUsers")
            Dim cells = grid.Controls.OfType(Of DataGridView)().First()
            ' The grid position of zmtest is also its index in the DataGridView, once that view
            ' has loaded enough rows.
            Dim r = Array.FindIndex(grid.GetRows(), Function(x) CStr(x.Cells("UserName").Value) = "zmtest")
            WaitFor(Function() cells.RowCount > r)
            ' Setting CurrentCell, then BeginEdit, setting EditingControl.Text and EndEdit
            ' reproduces typing into the Catalog cell.
            cells.CurrentCell = cells(cells.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.HeaderText = "Catalog").Index, r)
            cells.BeginEdit(True)
            cells.EditingControl.Text = "ZT05"
            cells.EndEdit()
            Ctl(f, "UsersBindingNavigatorSaveItem").PerformClick()
            Assert.Equal("Test User Two", Scalar("SELECT UserFullName FROM dbo.Users WHERE UserName = 'zmtest'"))
            ' The row is matched on both columns. If CurrentCatalog is not also ZT05, Scalar
            ' returns Nothing and the assertion fails.
            Assert.Equal("ZT05", Scalar("SELECT CurrentCompany FROM dbo.Users WHERE UserName = 'zmtest' AND CurrentCatalog = 'ZT05'"))
            Assert.Empty(d.Messages)
        End Using
        ' The new user is no administrator: Account Setup then leaves only the User tab.
        Using d As New Dialogs(Login("zmtest", "pw")), f = OpenAccountSetup(d)
            Assert.False(CType(Ctl(f, "TabUSERS"), Control).Enabled)
            Assert.True(CType(Ctl(f, "TabUser"), Control).Enabled)
        End Using
        Scalar("DELETE FROM dbo.Users WHERE UserName = 'zmtest'")
        Scalar("DELETE FROM dbo.Company WHERE Account = 'ZT05'")
    End Sub

    <Fact>
    Public Sub AccountSetupSavesANewUserWithItsBoxesLeftAlone()
        PointProfilerAtStandIn()
        Scalar("DELETE FROM dbo.Users WHERE UserName = 'zmnew'")
        Using d As New Dialogs(Login("admin", "admin")), f = OpenAccountSetup(d)
            ' Users tab: a new user typed into the new-record line, Locked, Admin, Created, e-mail and
            ' session left alone.
            Ctl(f, "DetailTab1").SelectedTab = Ctl(f, "TabUSERS")
            Dim g As Janus.Windows.GridEX.GridEX = Ctl(f, "GridEXUsers")
            g.MoveToNewRecord()
            ' Only these five columns are typed; every other column keeps what the form supplies
            ' on its own.
            TypeInto(g, g.Row, "UserName", "zmnew")
            TypeInto(g, g.Row, "UserPassword", "pw")
            TypeInto(g, g.Row, "UserFullName", "New User")
            TypeInto(g, g.Row, "CurrentCompany", "HS61")
            TypeInto(g, g.Row, "CurrentCatalog", "HS61")
            Ctl(f, "UsersBindingNavigatorSaveItem").PerformClick()
            Assert.Empty(d.Messages)
        End Using
        ' COUNT(*) is 1 only if the form stored an unlocked, non-administrator row created today
        ' or later.
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM dbo.Users WHERE UserName = 'zmnew' AND IsAccountLocked = 0 AND IsAdministrator = 0 AND DateCreated >= @p0", Date.Today))
        ' The new user logs in.
        Using d As New Dialogs(Login("zmnew", "pw")), f As New LoginFormDALREREL
            f.ChooseLogin(True)
            Assert.Empty(d.Messages)
        End Using
        Assert.Equal("New User", Profiler.FullName)
        ' Logging in as admin again restores the profile for the tests that follow.
        Using d As New Dialogs(Login("admin", "admin")), f As New LoginFormDALREREL
            f.ChooseLogin(True)
        End Using
        Scalar("DELETE FROM dbo.Users WHERE UserName = 'zmnew'")
        PointProfilerAtStandIn()
    End Sub

    <Fact>
    Public Sub AccountSetupShowsTheSignedInUserAndCompanyAndKeepsTheirProfile()
        PointProfilerAtStandIn()
        AddCompany("ZT06", "Second Co.")
        Scalar("DELETE FROM dbo.Users WHERE UserName = 'zmsecond'")
        ' @p2 fills both CurrentCompany and CurrentCatalog with ZT06.
        Scalar("INSERT INTO dbo.Users (UserName, UserPassword, UserFullName, UserEmail, IsAccountLocked, IsAdministrator, DateCreated, CurrentCompany, CurrentCatalog, HPSessionName) " &
               "VALUES (@p0, 'pw', @p1, '', 0, 0, '2026-01-01', @p2, @p2, 'MGR')", "zmsecond", "Second User", "ZT06")
        Dim second = CInt(Scalar("SELECT UserID FROM dbo.Users WHERE UserName = 'zmsecond'"))
        ' Logging in as zmsecond makes it the signed-in profile.
        Using d As New Dialogs(Login("zmsecond", "pw")), f As New LoginFormDALREREL
            f.ChooseLogin(True)
        End Using
        ' Opened with admin's password and closed without a pick.
        Using d As New Dialogs(Login("admin", "admin")), f = OpenAccountSetup(d)
            Assert.Equal("Second User", Ctl(f, "txtFullName").Text)
            Assert.Equal("Second Co.", Ctl(f, "txtCompanyName").Text)
            ' Closing with no pick leaves Profiler on zmsecond and ZT06, as the assertions below
            ' check.
            f.Close()
        End Using
        Assert.Equal({CStr(second), "Second User", "ZT06", "ZT06", "Second Co."},
                     {CStr(Profiler.UserID), Profiler.FullName, Profiler.CurrentCompany, Profiler.CurrentCatalog, Profiler.CompanyName})
        ' The connection string Profiler builds names the ZT06 catalog.
        Assert.Contains("database=ZT06;", Profiler.SQLConnection)
        ' A user and a company picked in the boxes are loaded.
        Using d As New Dialogs(Login("admin", "admin")), f = OpenAccountSetup(d)
            Dim users As Janus.Windows.GridEX.EditControls.MultiColumnCombo = Ctl(f, "txtFullName")
            ' Changing SelectedIndex loads the picked user into Profiler at once, with no save.
            users.SelectedIndex = users.FindStringExact("Administrator")
            Assert.Equal(1, Profiler.UserID)
            Dim companies As Janus.Windows.GridEX.EditControls.MultiColumnCombo = Ctl(f, "txtCompanyName")
            companies.SelectedIndex = companies.FindStringExact("Example Apparel Co.")
            Assert.Equal("HS61", Profiler.CompanyAccount)
        End Using
        ' Logging in as admin restores the user and company changed above.
        Using d As New Dialogs(Login("admin", "admin")), f As New LoginFormDALREREL
            f.ChooseLogin(True)
        End Using
        Scalar("DELETE FROM dbo.Users WHERE UserName = 'zmsecond'")
        Scalar("DELETE FROM dbo.Company WHERE Account = 'ZT06'")
        PointProfilerAtStandIn()
    End Sub

    <Fact>
    Public Sub AccountSetupSavesAndCopiesOptions()
        PointProfilerAtStandIn()
        Scalar("DELETE FROM dbo.Users WHERE UserName = 'zmcopy'")
        Scalar("INSERT INTO dbo.Users (UserName, UserPassword, UserFullName, UserEmail, IsAccountLocked, IsAdministrator, DateCreated, CurrentCompany, CurrentCatalog, HPSessionName) " &
               "VALUES ('zmcopy', 'pw', 'Copy Target', '', 0, 0, '2026-01-01', 'HS61', 'HS61', 'MGR')")
        Dim target = CInt(Scalar("SELECT UserID FROM dbo.Users WHERE UserName = 'zmcopy'"))
        AddCompany("ZT04", "Test Options Co.")
        ' The options of ZT04 and of the target user are cleared, so the counts below start from
        ' nothing.
        Scalar("DELETE FROM dbo.UserOptions WHERE Account = 'ZT04' OR UserID = @p0", target)
        ' Finally turns admin's A6150 on again even when an assertion fails, since later tests
        ' read it.
        Try
            ' The copy dialog is filled with user 1 and HS61 as the source and the target user and
            ' HS61 as the destination, then Copy is pressed. Other forms go to the admin login.
            Using d As New Dialogs(Function(w)
                                       If TypeOf w Is frmCopyUser Then
                                           Ctl(w, "txtFromUser").Value = 1 : Ctl(w, "txtfromAccount").Text = "HS61"
                                           Ctl(w, "txtToUser").Value = target : Ctl(w, "txtTOAccount").Text = "HS61"
                                           Ctl(w, "UiButtonCopy").PerformClick()
                                           Return True
                                       End If
                                       Return Login("admin", "admin")(w)
                                   End Function), f = OpenAccountSetup(d)
                ' The Options table has an Option and a Grouping column, plus one Boolean column
                ' per account, such as HS61 and ZT04.
                Dim options As DataTable = CType(Ctl(f, "GridEXOptions").DataSource, DataSet).Tables("Options")
                Dim a6150 = options.Rows.Cast(Of DataRow).First(Function(r) CStr(r("Option")) = "A6150")
                Assert.Equal(True, a6150("HS61"))
                Assert.Equal("Views", a6150("Grouping"))
                ' Untick A6150 for HS61 (an existing option: UpdateUserOption) and tick it for ZT04 (new: InsertUserOption).
                a6150("HS61") = False
                a6150("ZT04") = True
                Ctl(f, "CommandSaveOptions1").PerformClick()
                Assert.Contains("Save Options: Options have been saved.", d.Messages)
                Assert.Equal(False, Scalar("SELECT IsAvailable FROM dbo.UserOptions WHERE UserID = 1 AND Account = 'HS61' AND [Option] = 'A6150'"))
                ' The ZT04 row exists only if saving inserted it.
                Assert.Equal("Materials", Scalar("SELECT Description FROM dbo.UserOptions WHERE UserID = 1 AND Account = 'ZT04' AND [Option] = 'A6150' AND IsAvailable = 1"))
                ' Copy the options of admin/HS61 to the new user.
                Ctl(f, "CommandCopyUserOptions1").PerformClick()
                Assert.Contains(d.Messages, Function(m) m.StartsWith("Copy Options: Options copied"))
                ' Equal counts mean every admin option for HS61 reached the target user.
                Assert.Equal(Scalar("SELECT COUNT(*) FROM dbo.UserOptions WHERE UserID = 1 AND Account = 'HS61'"),
                             Scalar("SELECT COUNT(*) FROM dbo.UserOptions WHERE UserID = @p0 AND Account = 'HS61'", target))
                ' The copy carries the unticked A6150, so the target's row is unavailable too.
                Assert.Equal(False, Scalar("SELECT IsAvailable FROM dbo.UserOptions WHERE UserID = @p0 AND Account = 'HS61' AND [Option] = 'A6150'", target))
            End Using
        Finally
            Scalar("UPDATE dbo.UserOptions SET IsAvailable = 1 WHERE UserID = 1 AND Account = 'HS61' AND [Option] = 'A6150'")
            Scalar("DELETE FROM dbo.UserOptions WHERE Account = 'ZT04' OR UserID = @p0", target)
            Scalar("DELETE FROM dbo.Users WHERE UserName = 'zmcopy'")
            Scalar("DELETE FROM dbo.Company WHERE Account = 'ZT04'")
        End Try
    End Sub

    <Fact>
    Public Sub CustomOptionsAreEditedAndSaved()
        PointProfilerAtStandIn()
        Scalar("DELETE FROM dbo.UserOptions WHERE [Option] = 'ZMCUSTOM'")
        ' The INSERT names no columns, so its values follow dbo.UserOptions' column order.
        Scalar("INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'ZMCUSTOM', 'Custom view', 'ZMC', 0, 0, 1, 0, 1, 0, 1)")
        Using d As New Dialogs(Function(w) True), f As New frmCustomOptions
            f.Show()
            Dim grid As Janus.Windows.GridEX.GridEX = Ctl(f, "GridEXOptions")
            ' Assert.Single below requires exactly one grid row for ZMCUSTOM.
            Dim rows = grid.GetRows().Where(Function(r) CStr(r.Cells("Option").Value) = "ZMCUSTOM").ToList()
            Assert.Single(rows)
            grid.Row = grid.GetRows().ToList().IndexOf(rows(0))
            ' SetValue writes the Description of the current row, which the navigator's save then
            ' sends to the database.
            grid.SetValue("Description", "Custom view two")
            Ctl(f, "UserOptionsBindingNavigatorSaveItem").PerformClick()
            Assert.Equal("Custom view two", Scalar("SELECT Description FROM dbo.UserOptions WHERE [Option] = 'ZMCUSTOM'"))
        End Using
        ' The custom option row is removed, so later runs start without it.
        Scalar("DELETE FROM dbo.UserOptions WHERE [Option] = 'ZMCUSTOM'")
    End Sub
End Class
