Imports System.Data.SqlClient
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Janus.Windows.ButtonBar
Imports Xunit

' The main window of DALREREL against the stand-in SQL Server: frmMainNet opened as
' Main opens it, the login answered as a user would, then the navigator, the Tools and Help
' commands, the colour picker, the panel keys and the AMS bar. Modal dialogs and message boxes are
' answered by a timer that runs inside their message loop.
Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowOpensAndTheRightLoginFillsStatusBarAndNavigator()
        Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = MainWindow.Open()
            Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
            Dim bar = MainWindow.Ctl(f, "UiStatusBar1")
            Assert.Equal("HS61-Example Apparel Co.", bar.Panels(1).Text)
            Assert.Equal("Welcome Administrator", bar.Panels(2).Text)
            Assert.Equal("SQL:" & MainWindow.Server, bar.Panels(3).Text)
            ' Load ran to its end: the quick-launch box is upper-casing and the four schemes exist.
            Dim quick As TextBox = MainWindow.Ctl(f, "CommandQuickLaunch1").GetTextBox()
            Assert.Equal(CharacterCasing.Upper, quick.CharacterCasing)
            Assert.Equal(4, MainWindow.Ctl(f, "VisualStyleManager1").ColorSchemes.Count)
            Assert.False(CBool(MainWindow.Ctl(f, "uiPanelGroup1").Closed))
            Assert.Empty(d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AnErrorWhileTheWindowLoadsIsShownAndTheLoginStillFollows()
        ' A file where the per-user DALREREL folder belongs makes Load fail at its first step.
        Dim folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "DALREREL")
        If IO.Directory.Exists(folder) Then IO.Directory.Move(folder, folder & ".kept")
        IO.File.WriteAllText(folder, "")
        Try
            Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = MainWindow.Open()
                Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
                Assert.Single(d.Messages)
            End Using
        Finally
            IO.File.Delete(folder)
            If IO.Directory.Exists(folder & ".kept") Then IO.Directory.Move(folder & ".kept", folder)
        End Try
    End Sub

    <Fact>
    Public Sub AWrongPasswordSaysSoAndCancelClosesTheProgram()
        Dim f As Form = Nothing
        Using d As New MainWindow.Dialogs(Function(w)
                                              If Not TypeOf w Is ZenvoMex.LoginFormDALREREL Then Return True
                                              MainWindow.Ctl(w, "UsernameTextBox").Text = "admin"
                                              MainWindow.Ctl(w, "PasswordTextBox").Text = "wrong"
                                              ' Run from the message loop, so the answering timer can close the message box.
                                              w.BeginInvoke(Sub()
                                                                MainWindow.Ctl(w, "UiButtonOK").PerformClick()
                                                                MainWindow.Ctl(w, "UiButtonCancel").PerformClick()
                                                            End Sub)
                                              Return True
                                          End Function)
            f = MainWindow.Open()
            Assert.True(MainWindow.WaitFor(Function() f.IsDisposed OrElse Not f.Visible))
            Assert.Contains("Invalid Password: Password Invalid. Please try again", d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub NavigatorFollowsTheOptionsAndASecondLoginOrAccountChangeAddsNoDuplicates()
        ' A database-driven view and report item on the Products bar, and the Billing group switched off.
        MainWindow.Sql("DELETE FROM dbo.UserOptions WHERE Account = 'HS61' AND [Option] = 'ZV01'")
        MainWindow.Sql("INSERT INTO dbo.UserOptions VALUES ('HS61', 1, 'Products', 'ZV01', 'Test View', 'A4150', 0, 0, 1, 1, 1, 0, 1)")
        MainWindow.Sql("UPDATE dbo.UserOptions SET IsAvailable = 0 WHERE Account = 'HS61' AND [Option] = 'Billing Group'")
        Try
            Using d As New MainWindow.Dialogs(Function(w)
                                                  If TypeOf w Is ZenvoMex.frmAccountList Then
                                                      Dim grid As Janus.Windows.GridEX.GridEX = MainWindow.Ctl(w, "GridEXCompanyList")
                                                      MainWindow.WaitFor(Function() grid.RowCount > 0)
                                                      grid.Row = grid.GetRows().ToList().FindIndex(Function(r) CStr(r.Cells("Account").Value) = "HS61")
                                                      w.BeginInvoke(Sub()
                                                                        MainWindow.Ctl(w, "CommandDefault1").PerformClick()
                                                                        w.Close()
                                                                    End Sub)
                                                      Return True
                                                  End If
                                                  Return MainWindow.Login("admin", "admin")(w)
                                              End Function), f = MainWindow.Open()
                Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
                Dim views As ButtonBarGroup = MainWindow.Ctl(f, "ButtonBarProducts").Groups(0)
                Dim reports As ButtonBar = MainWindow.Ctl(f, "ButtonBarProducts_Rep")
                Assert.False(CBool(MainWindow.Ctl(f, "uiPanelBilling").Enabled))
                Assert.True(CBool(MainWindow.Ctl(f, "uiPanelCommerce").Enabled))
                Assert.Equal("A4150", views.Items("ZV01").TagString)
                ' Also a report: the report bar shows its own item, and the view keeps its text.
                Assert.Equal("Test View", views.Items("ZV01").Text)
                Assert.Equal("ZV01-Test View", reports.Groups(1).Items("ZV01").Text)
                Assert.Equal("MPC242-ORDERS ON HOLD FILE", reports.Groups(1).Items("MPC242").Text)
                Dim count = Function() views.Items.Cast(Of ButtonBarItem).Count(Function(i) i.Key = "ZV01")
                ' Tools > Change Login, then Tools > Account Setup > Set As Current.
                MainWindow.Ctl(f, "UiCommandManager1").Commands("CommandLogin").PerformClick()
                Assert.Equal(1, count())
                MainWindow.Ctl(f, "UiCommandManager1").Commands("CommandAcct").PerformClick()
                Assert.Equal(1, count())
                Assert.Equal(1, reports.Groups(1).Items.Cast(Of ButtonBarItem).Count(Function(i) i.Key = "MPC242"))
                Assert.Empty(d.Messages.Where(Function(m) Not m.Contains("Create Failed")))
            End Using
        Finally
            MainWindow.Sql("DELETE FROM dbo.UserOptions WHERE Account = 'HS61' AND [Option] = 'ZV01'")
            MainWindow.Sql("UPDATE dbo.UserOptions SET IsAvailable = 1 WHERE Account = 'HS61' AND [Option] = 'Billing Group'")
        End Try
    End Sub

    <Fact>
    Public Sub HelpAboutShowsDalrerelsVersionCompanyAndCopyright()
        Dim shown As String = Nothing
        Using d As New MainWindow.Dialogs(Function(w)
                                              If Not TypeOf w Is DALREREL.SplashForm Then Return MainWindow.Login("admin", "admin")(w)
                                              shown = MainWindow.Ctl(w, "LabelVersion2").Text & "|" & MainWindow.Ctl(w, "labelCompany").Text & "|" & MainWindow.Ctl(w, "LabelCopyright").Text
                                              MainWindow.Ctl(w, "btnOK").PerformClick()
                                              Return True
                                          End Function), f = MainWindow.Open()
            Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
            MainWindow.Ctl(f, "UiCommandManager1").Commands("CommandHelpAbout").PerformClick()
            Assert.Equal(GetType(DALREREL.frmMainNet).Assembly.GetName().Version.ToString() & "|DALREREL|Copyright © DALREREL", shown)
        End Using
    End Sub

    <Fact>
    Public Sub ColourPickerPanelKeysAndAmsItemsReachTheirTargets()
        Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = MainWindow.Open()
            Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
            ' Visual style: picking a colour leaves one "Default" scheme built on it.
            MainWindow.Ctl(f, "cmdVisualStyle1").GetUIColorPicker().SelectedColor = Drawing.Color.FromArgb(200, 140, 140)
            Dim schemes = MainWindow.Ctl(f, "VisualStyleManager1").ColorSchemes
            Assert.Equal(1, schemes.Count)
            Assert.Equal("Default", schemes(0).Name)
            ' F12 moves to the next main panel, F11 goes back to the one before.
            Dim group = MainWindow.Ctl(f, "uiPanelGroupMain")
            Dim before As Integer = group.Panels.IndexOf(group.SelectedPanel)
            MainWindow.Key(f, Keys.F12)
            Assert.Equal((before + 1) Mod group.Panels.Count, group.Panels.IndexOf(group.SelectedPanel))
            MainWindow.Key(f, Keys.F11)
            Assert.Equal(before, group.Panels.IndexOf(group.SelectedPanel))
            ' The AMS bar's Orders, Production and Tasks items show their dashboards.
            Dim container As Control = MainWindow.Ctl(f, "uiPanelViewContainer")
            For Each pair In {Tuple.Create("TODAY", GetType(UCToday.UCToday)), Tuple.Create("TODAY WIP", GetType(UCTodayWIP.UCTodayWIP)), Tuple.Create("Today Tasks", GetType(UCTasks.UCTasks))}
                MainWindow.ClickItem(f, "ButtonBarAMS", pair.Item1)
                Assert.Contains(container.Controls.Cast(Of Control), Function(c) pair.Item2.IsInstanceOfType(c) AndAlso c.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MaterialsInventoryOpenedFirstAfterTheLoginIsShown()
        Using d As New MainWindow.Dialogs(MainWindow.Login("admin", "admin")), f = MainWindow.Open()
            Assert.True(MainWindow.WaitFor(Function() CBool(MainWindow.Ctl(f, "uiPanelProducts").Enabled)))
            MainWindow.ClickItem(f, "ButtonBarProducts", "A6170")
            Assert.True(CBool(MainWindow.Ctl(f, "UCA6170s").Visible))
        End Using
    End Sub
End Class

''' <summary>Drives frmMainNet for MainWindowTests and GridViewsTests.</summary>
Friend Module MainWindow

    Public ReadOnly Server As String = "127.0.0.1," & If(Environment.GetEnvironmentVariable("SQLSERVER_PORT"), "1433")

    Public Function Sql(ByVal text As String, ByVal Optional db As String = "PUB") As Object
        Using cn As New SqlConnection("server=" & Server & ";database=" & db & ";user id=sa;password=sa;Pooling=False"), cmd As New SqlCommand(text, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens the main window as Main does, on the stand-in; the login follows on its own.</summary>
    Public Function Open() As Form
        ZenvoMex.Profiler.SQLServerName = Server
        ZenvoMex.Profiler.SQLUserName = "sa"
        ZenvoMex.Profiler.SQLPassword = "sa"
        Dim f As New DALREREL.frmMainNet
        f.Show()
        Return f
    End Function

    Public Function Login(ByVal user As String, ByVal password As String) As Func(Of Form, Boolean)
        Return Function(w)
                   If Not TypeOf w Is ZenvoMex.LoginFormDALREREL Then Return True
                   Ctl(w, "UsernameTextBox").Text = user
                   Ctl(w, "PasswordTextBox").Text = password
                   Ctl(w, "UiButtonOK").PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>Logs in as admin and hands each form of this type name to answer.</summary>
    Public Function LoginAnd(ByVal typeName As String, ByVal answer As Action(Of Form)) As Func(Of Form, Boolean)
        Return Function(w)
                   If w.GetType().Name <> typeName Then Return Login("admin", "admin")(w)
                   answer(w)
                   Return True
               End Function
    End Function

    ''' <summary>A designer field (Friend WithEvents) of a form or control.</summary>
    Public Function Ctl(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(o, Nothing)
    End Function

    Public Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim until = Date.Now.AddSeconds(seconds)
        While Not done() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return done()
    End Function

    ''' <summary>A key pressed on the main window (KeyPreview is on).</summary>
    Public Sub Key(ByVal f As Form, ByVal k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    ''' <summary>Clicks the item with this tag in group 0 of a navigator button bar: its ItemClick handler runs.</summary>
    Public Sub ClickItem(ByVal f As Form, ByVal bar As String, ByVal tag As String)
        Dim b As ButtonBar = Ctl(f, bar)
        Dim handler = GetType(ButtonBar).GetField("ItemClickEvent", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(b)
        Dim item = b.Groups(0).Items.Cast(Of ButtonBarItem).First(Function(i) i.TagString = tag)
        CType(handler, [Delegate]).DynamicInvoke(b, New ItemEventArgs(item))
    End Sub

    ''' <summary>Answers the forms that open while it runs: each is offered to the handler once
    ''' (False offers it again); message boxes are recorded as "caption: text" and closed.</summary>
    Public Class Dialogs
        Implements IDisposable
        Public ReadOnly Messages As New List(Of String)
        Private ReadOnly _seen As New HashSet(Of Form)
        Private ReadOnly _handler As Func(Of Form, Boolean)
        Private WithEvents _timer As New Timer With {.Interval = 150}

        Public Sub New(ByVal handler As Func(Of Form, Boolean))
            _handler = handler
            For Each f As Form In Application.OpenForms
                _seen.Add(f)
            Next
            _timer.Start()
        End Sub

        Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                If _seen.Contains(f) OrElse Not f.Visible Then Continue For
                _seen.Add(f)
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If text IsNot Nothing Then
                    Messages.Add(f.Text & ": " & CStr(text.GetValue(f)))
                    f.Close()
                ElseIf Not _handler(f) Then
                    _seen.Remove(f)
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _timer.Dispose()
        End Sub
    End Class
End Module
