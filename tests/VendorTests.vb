Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' Vendor and contractor master (TELRENOR VBFORM, opened as frmMainNet does on P=TELRENOR.NET: New,
' Show) with A6910F01 on its Document tab, and A8110 table maintenance (InfoWin.FormTable.ShowA8110),
' against the SqlServer stand-in (SQLSERVER_PORT) and the HP3000 ODBC stand-in (ODBCSYSINI).
Public Class VendorTests

    Private Const Acct = "C09901", Loc = 990101L

    Private Shared Function Sql(ByVal cs As String, ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using cn As New SqlConnection(cs), cmd As New SqlCommand(text, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Host(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using cn As New OdbcConnection(ZenvoMex.Profiler.ODBCConnection), cmd As New OdbcCommand(text, cn)
            For Each v In values
                cmd.Parameters.AddWithValue("?", v)
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' A contractor of the tests' own, in PUB and on the host, with the same record location.
    Private Shared Sub SeedContractor()
        UseCompanyHS61()
        Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "DELETE FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @p0", Acct)
        Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "INSERT INTO dbo.ALNETO_VENDOR VALUES (@p0, 'C', '', 'TEST SEWING CO', '1 Test St', '', " &
            "'TIJUANA', 'BC', '22000', 'MEXICO', 'ANA TEST', '664-555-0199', '', '', 'GR9999', '20261231', 'SW', '00000000', 'A', '', " &
            "'NET 15', '20240101', '20240101', 'WC-1', 'POL-1', '20261231', '', '', '', @p1)", Acct, Loc)
        Host("DELETE FROM ALNETO.VENDOR WHERE ACCOUNT_NO = ?", Acct)
        Host("INSERT INTO ALNETO.VENDOR (ACCOUNT_NO, VENDOR_TYPE, NAME, CONTACT_NAME, POLICY_EXP_DATE, RECORD_LOC) VALUES (?, 'C', 'TEST SEWING CO', 'ANA TEST', '20261231', ?)",
             Acct, Format(Loc, "+000000000000000000#"))
    End Sub

    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim t0 = Now
        Do Until done() OrElse (Now - t0).TotalSeconds > 20
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' The control of that name on f itself, not one of the same name inside a user control on f (A6910F01).
    Private Shared Function Ctl(ByVal f As Control, ByVal name As String) As Object
        Return f.Controls.Find(name, True).First(Function(c)
                                                     Dim p = c.Parent
                                                     Do Until p Is f OrElse TypeOf p Is UserControl
                                                         p = p.Parent
                                                     Loop
                                                     Return p Is f
                                                 End Function)
    End Function

    Private Shared Function Item(ByVal f As Control, ByVal name As String) As ToolStripItem
        Return f.Controls.Find("ALNETO_VENDORBindingNavigator", True).Cast(Of ToolStrip)().Single().Items(name)
    End Function

    Private Shared Function Member(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(o)
    End Function

    ' A user's click or double-click through the control's protected On… method.
    Private Shared Sub Raise(ByVal c As Object, ByVal method As String)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Closes the message boxes that open while it runs and keeps their texts.</summary>
    Private Class MessageBoxes
        Implements IDisposable
        Public ReadOnly Texts As New List(Of String)
        Public Answer As String
        Private WithEvents _timer As New Timer With {.Interval = 150}
        Public Sub New()
            _timer.Start()
        End Sub
        Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If f.Visible AndAlso text IsNot Nothing Then
                    Texts.Add(CStr(text.GetValue(f)))
                    Dim b = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text = Answer)
                    If b IsNot Nothing Then b.PerformClick() Else f.Close()
                End If
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            _timer.Dispose()
        End Sub
    End Class

    ' Opens the vendor master, lists the business contacts with the account's button and double-clicks one.
    Private Shared Function OpenContact(ByVal account As String) As TELRENOR.VBFORM
        Dim f As New TELRENOR.VBFORM
        f.Show()
        WaitFor(Function() CType(Ctl(f, "ALNETO_VENDORBindingNavigator"), Control).Enabled)
        PickWithButton(f, "txt_account_no", account)
        WaitFor(Function() CStr(Ctl(f, "txt_Name").Text) <> "")
        Return f
    End Function

    Private Shared Sub PickFromPanel(ByVal f As Control, ByVal account As String)
        Dim grid = Ctl(Ctl(f, "UserControlInfoGrid2"), "GridEXInfo")
        WaitFor(Function() grid.RecordCount > 0)
        For i = 0 To grid.RecordCount - 1
            grid.Row = i
            If CStr(grid.GetValue(0)).Trim = account Then Exit For
        Next
        Raise(grid, "OnDoubleClick")
    End Sub

    ' Lists with the button of a box and double-clicks the account in the list.
    Private Shared Sub PickWithButton(ByVal f As Control, ByVal box As String, ByVal account As String)
        Raise(Ctl(f, box), "OnButtonClick")
        PickFromPanel(f, account)
    End Sub

    Private Shared Sub SaveAndWait(ByVal f As Control)
        Item(f, "ALNETO_VENDORBindingNavigatorSaveItem").PerformClick()
        WaitFor(Function() CStr(Ctl(f, "UiStatusBar1").Panels(1).Text) = "Finished Processing")
        ' The worker's completion marks the save finished; closing before it asks to wait.
        WaitFor(Function() CBool(f.GetType().GetField("ProcessFinished", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
    End Sub

    ' Types into a bound box (or picks in it) and leaves it: the binding of its bound property writes on validation.
    Private Shared Sub Type(ByVal box As Control, ByVal prop As String, ByVal value As Object, Optional ByVal bound As String = Nothing)
        CallByName(box, prop, CallType.Let, value)
        box.DataBindings(If(bound, prop)).WriteValue()
    End Sub

    <Fact>
    Public Sub VendorMasterListsTheContactsAndShowsThePickedOne()
        SeedContractor()
        Using m As New MessageBoxes, f = OpenContact(Acct)
            Assert.Equal(Acct, CStr(Ctl(f, "txt_account_no").Text).Trim)
            Assert.Equal("TEST SEWING CO", CStr(Ctl(f, "txt_Name").Text).Trim)
            Assert.Equal("Contractor", CStr(Ctl(f, "txt_accountTypeDescr").Text))
            Assert.Equal("SEWING", CStr(Ctl(f, "txt_ProcessLiteral").Text).Trim)
            ' The country list is refilled after the contact is loaded: the combo still shows the contact's.
            Assert.Equal("MEXICO", CStr(Ctl(f, "CountryMultiColumnCombo").Text))
            Assert.Empty(m.Texts)
        End Using
    End Sub

    ' Enter pressed again in the account box before the first search is done: the account is shown, with no error.
    <Fact>
    Public Sub AccountEnteredTwiceIsShown()
        SeedContractor()
        Using m As New MessageBoxes, f = OpenContact(Acct)
            Dim box = Ctl(f, "txt_account_no")
            box.Text = "M00100"
            For i = 1 To 2
                box.GetType().GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {New KeyEventArgs(Keys.Enter)})
            Next
            WaitFor(Function() CStr(Ctl(f, "txt_Name").Text).Trim = "TEXTILE MILLS INC")
            Assert.Equal("TEXTILE MILLS INC", CStr(Ctl(f, "txt_Name").Text).Trim)
            Assert.Empty(m.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub EditedContactIsSavedInSqlAndOnTheHost()
        SeedContractor()
        Using m As New MessageBoxes, f = OpenContact(Acct)
            Type(Ctl(f, "txt_contactName"), "Text", "JUAN NUEVO")
            SaveAndWait(f)
            Assert.Empty(m.Texts)
        End Using
        Assert.Equal("JUAN NUEVO", CStr(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT [CONTACT-NAME] FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @p0", Acct)).Trim)
        Assert.Equal("JUAN NUEVO", CStr(Host("SELECT CONTACT_NAME FROM ALNETO.VENDOR WHERE ACCOUNT_NO = ?", Acct)).Trim)
    End Sub

    ' M00100 of the starting data has the host's empty dates (00000000) in both calendars: picked after a
    ' contact with dates, it shows no date and gives 00000000 back.
    <Fact>
    Public Sub ContactWithEmptyHostDatesIsShown()
        SeedContractor()
        Using m As New MessageBoxes, f = OpenContact(Acct)
            PickWithButton(f, "txt_account_no", "M00100")
            WaitFor(Function() CStr(Ctl(f, "txt_Name").Text).Trim = "TEXTILE MILLS INC")
            Assert.Equal("JOHN MILL", CStr(Ctl(f, "txt_contactName").Text).Trim)
            Assert.True(Ctl(f, "LanreroCalendar1").IsNullDate)
            Assert.Equal("00000000", CStr(Ctl(f, "LanreroCalendar1").HP3000Date))
        End Using
    End Sub

    ' Add new while a contact is shown: the new row becomes the current one and is saved with one record location;
    ' the contact's edit made before Add new is saved with it.
    <Fact>
    Public Sub AddedVendorIsSavedInSqlAndOnTheHost()
        SeedContractor()
        Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "DELETE FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = 'M09902'")
        Host("DELETE FROM ALNETO.VENDOR WHERE ACCOUNT_NO = 'M09902'")
        Using m As New MessageBoxes, f = OpenContact(Acct)
            Type(Ctl(f, "txt_contactName"), "Text", "JUAN NUEVO")
            Item(f, "BindingNavigatorAddNewItem").PerformClick()
            For Each v In {"txt_account_no|M09902", "txt_AccountType|M", "txt_Name|NEW MILL CO", "txt_Status|A", "txt_processCode|SW"}
                Type(Ctl(f, v.Split("|"c)(0)), "Text", v.Split("|"c)(1))
            Next
            SaveAndWait(f)
            Assert.Empty(m.Texts)
        End Using
        Dim loc = Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT [RECORD-LOC] FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = 'M09902'")
        Assert.Equal("NEW MILL CO", CStr(Host("SELECT NAME FROM ALNETO.VENDOR WHERE RECORD_LOC = ?", Format(loc, "+000000000000000000#"))).Trim)
        Assert.Equal("TEST SEWING CO", CStr(Host("SELECT NAME FROM ALNETO.VENDOR WHERE ACCOUNT_NO = ?", Acct)).Trim)
        Assert.Equal("JUAN NUEVO", CStr(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT [CONTACT-NAME] FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @p0", Acct)).Trim)
        Assert.Equal("JUAN NUEVO", CStr(Host("SELECT CONTACT_NAME FROM ALNETO.VENDOR WHERE ACCOUNT_NO = ?", Acct)).Trim)
    End Sub

    ' The host refuses the added vendor (its record location is taken there): neither it nor the contact's
    ' edit reaches SQL, and a second Save, once the host takes it, writes both.
    <Fact>
    Public Sub VendorRefusedByTheHostIsNotSavedInSqlAndIsSavedLater()
        SeedContractor()
        Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "DELETE FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = 'M09903'")
        Host("DELETE FROM ALNETO.VENDOR WHERE ACCOUNT_NO IN ('M09903', 'X09903')")
        Dim taken = Format(CLng(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT [RECORD-LOC] FROM dbo.[ALNETO_RECORD-LOC]")) + 1, "+000000000000000000#")
        Host("INSERT INTO ALNETO.VENDOR (ACCOUNT_NO, VENDOR_TYPE, RECORD_LOC) VALUES ('X09903', 'M', ?)", taken)
        Using m As New MessageBoxes, f = OpenContact(Acct)
            Type(Ctl(f, "txt_contactName"), "Text", "JUAN NUEVO")
            Item(f, "BindingNavigatorAddNewItem").PerformClick()
            For Each v In {"txt_account_no|M09903", "txt_AccountType|M", "txt_Name|REFUSED MILL CO", "txt_Status|A", "txt_processCode|SW"}
                Type(Ctl(f, v.Split("|"c)(0)), "Text", v.Split("|"c)(1))
            Next
            Item(f, "ALNETO_VENDORBindingNavigatorSaveItem").PerformClick()
            WaitFor(Function() m.Texts.Count > 0 AndAlso Not Member(f, "BackgroundWorkerODBC").IsBusy)
            Assert.Null(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT NAME FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = 'M09903'"))
            Assert.Equal("ANA TEST", CStr(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT [CONTACT-NAME] FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @p0", Acct)).Trim)
            Host("DELETE FROM ALNETO.VENDOR WHERE ACCOUNT_NO = 'X09903'")
            Item(f, "ALNETO_VENDORBindingNavigatorSaveItem").PerformClick()
            WaitFor(Function() Not Member(f, "BackgroundWorkerODBC").IsBusy)
        End Using
        Assert.Equal("REFUSED MILL CO", CStr(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT NAME FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = 'M09903'")).Trim)
        Assert.Equal("REFUSED MILL CO", CStr(Host("SELECT NAME FROM ALNETO.VENDOR WHERE ACCOUNT_NO = 'M09903'")).Trim)
        Assert.Equal("JUAN NUEVO", CStr(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT [CONTACT-NAME] FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @p0", Acct)).Trim)
    End Sub

    ' Add new fills the account with the placeholder {new}: Save refuses it, also under Mono,
    ' whose binding set the Cancel of txt_account_no's Validating back to False.
    <Fact>
    Public Sub AddedVendorLeftWithThePlaceholderAccountIsNotSaved()
        SeedContractor()
        Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "DELETE FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = '{new}'")
        Host("DELETE FROM ALNETO.VENDOR WHERE ACCOUNT_NO = '{new}'")
        Using m As New MessageBoxes, f = OpenContact(Acct)
            Item(f, "BindingNavigatorAddNewItem").PerformClick()
            Type(Ctl(f, "txt_Name"), "Text", "NO ACCOUNT CO")
            Item(f, "ALNETO_VENDORBindingNavigatorSaveItem").PerformClick()
            WaitFor(Function() m.Texts.Count > 0 AndAlso Not Member(f, "BackgroundWorkerODBC").IsBusy)
            Assert.Contains("You must enter a valid account number", m.Texts)
        End Using
        Assert.Null(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT NAME FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = '{new}'"))
        Assert.Null(Host("SELECT NAME FROM ALNETO.VENDOR WHERE ACCOUNT_NO = '{new}'"))
    End Sub

    ' The factor button lists the vendors (GetVendorList|0|0|6): the picked one goes into the factor box.
    <Fact>
    Public Sub FactorPickedFromTheVendorListFillsTheFactor()
        SeedContractor()
        Using m As New MessageBoxes, f = OpenContact(Acct)
            PickWithButton(f, "txt_factor_no", "M00100")
            Assert.Equal("M00100", CStr(Ctl(f, "txt_factor_no").Text).Trim)
            Assert.Empty(m.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub PolicyExpirationPickedInTheCalendarIsSavedAsAnHP3000Date()
        SeedContractor()
        Using m As New MessageBoxes, f = OpenContact(Acct)
            Assert.Equal("20261231", CStr(Ctl(f, "LanreroCalendar1").HP3000Date))
            Type(Ctl(f, "LanreroCalendar1"), "Value", New Date(2027, 3, 15), "HP3000Date")
            SaveAndWait(f)
            Assert.Empty(m.Texts)
        End Using
        Assert.Equal("20270315", Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT [POLICY-EXP-DATE] FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @p0", Acct))
        Assert.Equal("20270315", Host("SELECT POLICY_EXP_DATE FROM ALNETO.VENDOR WHERE ACCOUNT_NO = ?", Acct))
        ' A day-first culture reads a host date the same: 13 March, not month 13.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Using c As New TELRENOR.LANREROCalendar
                c.HP3000Date = "20270313"
                Assert.Equal(New Date(2027, 3, 13), c.Value.Date)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub DocumentTabShowsTheBusinessContactPickedFromTheList()
        SeedContractor()
        Using m As New MessageBoxes, f As New TELRENOR.VBFORM
            f.Show()
            Dim doc = Ctl(f, "A6910F011")
            Raise(Member(doc, "OpenToolStripButton"), "OnClick")
            PickFromPanel(f, Acct)
            Dim contact = Member(doc, "GetA6910F01BindingSource")
            WaitFor(Function() contact.Count > 0)
            Assert.Equal("Business Contact", Ctl(f, "uiPanelInfo").Text)
            Assert.Equal("TEST SEWING CO", CStr(contact.Current("Name")).Trim)
            Assert.Equal(New Date(2026, 12, 31), contact.Current("PolicyExpDate"))
            Assert.Empty(m.Texts)
        End Using
    End Sub

    ' The contact deleted on the Document tab and saved there leaves the host, with its contractor code (table 12).
    <Fact>
    Public Sub ContactDeletedOnTheDocumentTabIsDeletedOnTheHost()
        SeedContractor()
        Sql(ZenvoMex.Profiler.SQLConnection, "DELETE FROM AMS2_TABLE WHERE [TABLE-KEY] = @p0", "12" & Acct)
        Sql(ZenvoMex.Profiler.SQLConnection, "INSERT INTO AMS2_TABLE VALUES ('61', '12', @p0, 'TEST SEWING CO', 990301)", "12" & Acct)
        Host("DELETE FROM AMS2.TABLE WHERE TABLE_KEY = ?", "12" & Acct)
        Host("INSERT INTO AMS2.TABLE VALUES ('61', '12', ?, 'TEST SEWING CO', ?)", "12" & Acct, Format(990301, "+000000000000000000#"))
        Using m As New MessageBoxes, f As New TELRENOR.VBFORM
            f.Show()
            Dim doc = Ctl(f, "A6910F011")
            Raise(Member(doc, "OpenToolStripButton"), "OnClick")
            PickFromPanel(f, Acct)
            WaitFor(Function() Member(doc, "GetA6910F01BindingSource").Count > 0)
            Member(doc, "BindingNavigatorDeleteItem").PerformClick()
            ' Save clicked again while the deletes are under way does nothing.
            Dim again As New Timer With {.Interval = 1}
            AddHandler again.Tick, Sub()
                                       If Not CStr(Member(doc, "UiStatusBar1").Panels(1).Text).Contains("Deletes") Then Exit Sub
                                       again.Stop()
                                       Member(doc, "SaveToolStripButton").PerformClick()
                                   End Sub
            again.Start()
            Member(doc, "SaveToolStripButton").PerformClick()
            Assert.False(again.Enabled)
            Assert.Empty(m.Texts)
            ' Saved, the delete is no longer pending: Save again does not send it a second time.
            Assert.False(Member(doc, "A6910F01DataSet").HasChanges())
        End Using
        Assert.Null(Host("SELECT NAME FROM ALNETO.VENDOR WHERE ACCOUNT_NO = ?", Acct))
        Assert.Null(Host("SELECT LITERAL FROM AMS2.TABLE WHERE TABLE_KEY = ?", "12" & Acct))
        Assert.Null(Literal("12" & Acct))
        Assert.Null(Sql(ZenvoMex.Profiler.SQLConnectionStringPUB, "SELECT NAME FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @p0", Acct))
    End Sub

    ' Closed with an added contact that repeats the shown one's account and type: that edit cannot be
    ' ended, and the unsaved-changes question is still asked; No keeps the window open.
    <Fact>
    Public Sub ClosingWithAnEditThatCannotBeEndedAsksFirst()
        SeedContractor()
        Using m As New MessageBoxes With {.Answer = "No"}, f = OpenContact(Acct)
            Type(Ctl(f, "txt_contactName"), "Text", "JUAN NUEVO")
            Item(f, "BindingNavigatorAddNewItem").PerformClick()
            For Each v In {"txt_account_no|" & Acct, "txt_AccountType|C", "txt_Name|COPY CO"}
                Type(Ctl(f, v.Split("|"c)(0)), "Text", v.Split("|"c)(1))
            Next
            f.Close()
            Assert.True(f.Visible)
            Assert.Contains("You haven't saved your changes", m.Texts.Last())
        End Using
    End Sub

    <Fact>
    Public Sub ContractorWithWorkInProcessIsNotDeleted()
        UseCompanyHS61()
        Using m As New MessageBoxes, f = OpenContact("C00200")
            Item(f, "BindingNavigatorDeleteItem").PerformClick()
            WaitFor(Function() m.Texts.Count > 0)
            Assert.Contains("Can not be deleted", m.Texts.Single())
            Dim ds As DataSet = Member(f, "PUBDataSet")
            Assert.Equal(DataRowState.Unchanged, ds.Tables("ALNETO_VENDOR").Rows(0).RowState)
        End Using
    End Sub

    ' ---------------------------------------------------------------- A8110 table maintenance

    Private Shared Function OpenTable(ByVal tableNo As String) As InfoWin.FormTable
        ' Without the combo of stubs/Janus that raises ValueChanged only for a new value, the table pick recurses until the process dies.
        Assert.True(GetType(System.ComponentModel.ISupportInitialize).IsAssignableFrom(GetType(Janus.Windows.GridEX.EditControls.MultiColumnCombo)), "stubs/Janus MultiColumnCombo does not implement ISupportInitialize")
        UseCompanyHS61()
        Dim t As New InfoWin.FormTable
        t.ShowA8110()
        WaitFor(Function() CStr(Ctl(t, "UiStatusBar1").Panels(1).Text).StartsWith("Connected"))
        Dim combo = Ctl(t, "ComboTableNo")
        combo.Value = tableNo
        WaitFor(Function() Ctl(t, "GridEXInfo").RecordCount > 0)
        Return t
    End Function

    Private Shared Function Codes(ByVal t As Control) As DataTable
        Return CType(Ctl(t, "GridEXInfo").DataSource, DataSet).Tables(0)
    End Function

    Private Shared Sub SaveTable(ByVal t As Control)
        Member(t, "UiCommandManager1").Commands("CommandSave").PerformClick()
        WaitFor(Function() CStr(Ctl(t, "UiStatusBar1").Panels(1).Text) = "Finished Processing")
    End Sub

    Private Shared Function Literal(ByVal key As String) As Object
        Return Sql(ZenvoMex.Profiler.SQLConnection, "SELECT [LITERAL] FROM AMS2_TABLE WHERE [TABLE-KEY] = @p0", key)
    End Function

    <Fact>
    Public Sub TableMaintenanceListsTheCodesOfThePickedTable()
        Using m As New MessageBoxes, t = OpenTable("95")
            Assert.Equal("WOMENS", CStr(Codes(t).Select("CODE = '01'").Single()("VALUE")).Trim)
            Assert.Equal("MENS", CStr(Codes(t).Select("CODE = '02'").Single()("VALUE")).Trim)
            Assert.Equal("DIVISIONS", CStr(Ctl(t, "ComboTableNo").Text))
            Assert.Empty(m.Texts)
        End Using
    End Sub

    ' A code typed into the new-record line, where the table opens, is added; then changed and deleted.
    <Fact>
    Public Sub TableMaintenanceAddsChangesAndDeletesACode()
        UseCompanyHS61()
        Sql(ZenvoMex.Profiler.SQLConnection, "DELETE FROM AMS2_TABLE WHERE [TABLE-KEY] = '96T9'")
        Host("DELETE FROM AMS2.TABLE WHERE TABLE_KEY = '96T9'")
        Using m As New MessageBoxes, t = OpenTable("96")
            Dim g As Janus.Windows.GridEX.GridEX = Ctl(t, "GridEXInfo"), line = g.Row
            Assert.Equal(Janus.Windows.GridEX.RowType.NewRecord, g.GetRow().RowType)
            TypeInto(g, line, "CODE", "T9")
            TypeInto(g, line, "VALUE", "TEST SEASON")
            SaveTable(t)
            Assert.Equal("TEST SEASON", CStr(Literal("96T9")).Trim)
            Assert.Equal("TEST SEASON", CStr(Host("SELECT LITERAL FROM AMS2.TABLE WHERE TABLE_KEY = '96T9'")).Trim)

            Codes(t).Select("CODE = 'T9'").Single()("VALUE") = "TEST SEASON 2"
            SaveTable(t)
            Assert.Equal("TEST SEASON 2", CStr(Literal("96T9")).Trim)
            Assert.Equal("TEST SEASON 2", CStr(Host("SELECT LITERAL FROM AMS2.TABLE WHERE TABLE_KEY = '96T9'")).Trim)

            Codes(t).Select("CODE = 'T9'").Single().Delete()
            SaveTable(t)
            Assert.Null(Literal("96T9"))
            Assert.Null(Host("SELECT LITERAL FROM AMS2.TABLE WHERE TABLE_KEY = '96T9'"))
            Assert.Empty(m.Texts)
        End Using
    End Sub

    ' A click into a code opens its editor; Delete and Save then remove that code only, and the code
    ' that moves up into its line keeps its own key.
    <Fact>
    Public Sub DeletedCodeLeavesTheNextCodesKey()
        UseCompanyHS61()
        For i = 1 To 2
            Sql(ZenvoMex.Profiler.SQLConnection, "DELETE FROM AMS2_TABLE WHERE [TABLE-KEY] = @p0", "96T" & i)
            Sql(ZenvoMex.Profiler.SQLConnection, "INSERT INTO AMS2_TABLE VALUES ('61', '96', @p0, @p1, @p2)", "96T" & i, "SEASON T" & i, 990200 + i)
            Host("DELETE FROM AMS2.TABLE WHERE TABLE_KEY = ?", "96T" & i)
            Host("INSERT INTO AMS2.TABLE VALUES ('61', '96', ?, ?, ?)", "96T" & i, "SEASON T" & i, Format(990200 + i, "+000000000000000000#"))
        Next
        Using m As New MessageBoxes, t = OpenTable("96")
            Dim g As Janus.Windows.GridEX.GridEX = Ctl(t, "GridEXInfo")
            Dim line = g.GetRows().First(Function(r) CStr(r.Cells("CODE").Value).Trim = "T1").Position
            ClickCell(g, line, "CODE")
            ClickCell(g, line, "CODE")
            Member(t, "UiCommandManager1").Commands("CommandCancel").PerformClick()
            SaveTable(t)
            Assert.Null(Literal("96T1"))
            Assert.Equal("SEASON T2", CStr(Literal("96T2")).Trim)
            Assert.Equal("SEASON T2", CStr(Host("SELECT LITERAL FROM AMS2.TABLE WHERE TABLE_KEY = '96T2'")).Trim)
        End Using
    End Sub

    Private Shared Sub AddCodes(ByVal t As Control, ByVal ParamArray keys() As String)
        For Each c In keys
            Sql(ZenvoMex.Profiler.SQLConnection, "DELETE FROM AMS2_TABLE WHERE [TABLE-KEY] = @p0", "96" & c)
            Host("DELETE FROM AMS2.TABLE WHERE TABLE_KEY = ?", "96" & c)
            Dim r = Codes(t).NewRow()
            r("CODE") = c
            If c <> "T4" Then r("VALUE") = "SEASON " & c
            Codes(t).Rows.Add(r)
        Next
    End Sub

    ' Another table picked with codes unsaved: Yes saves them, then the other table opens.
    <Fact>
    Public Sub UnsavedCodesAreSavedWhenYesIsAnsweredOnAnotherTable()
        Using m As New MessageBoxes With {.Answer = "Yes"}, t = OpenTable("96")
            AddCodes(t, "T7")
            Ctl(t, "ComboTableNo").Value = "95"
            Assert.Equal("SEASON T7", CStr(Literal("96T7")).Trim)
            Assert.Equal("WOMENS", CStr(Codes(t).Select("CODE = '01'").Single()("VALUE")).Trim)
        End Using
    End Sub

    ' The host refuses the second new code: Save again adds that one, and the first only once.
    <Fact>
    Public Sub CodesSavedBeforeAHostErrorAreNotSavedTwice()
        Using m As New MessageBoxes, t = OpenTable("96")
            AddCodes(t, "T5", "T6")
            Dim taken = Format(CLng(Sql(ZenvoMex.Profiler.SQLConnection, "SELECT [RECORD-LOC] FROM [AMS2_RECORD-LOC]")) + 2, "+000000000000000000#")
            Host("INSERT INTO AMS2.TABLE VALUES ('61', '96', '96ZZ', 'TAKEN', ?)", taken)
            Member(t, "UiCommandManager1").Commands("CommandSave").PerformClick()
            Host("DELETE FROM AMS2.TABLE WHERE RECORD_LOC = ?", taken)
            SaveTable(t)
            Assert.Equal(1, CInt(Sql(ZenvoMex.Profiler.SQLConnection, "SELECT COUNT(*) FROM AMS2_TABLE WHERE [TABLE-KEY] = '96T5'")))
            Assert.Equal(1, CInt(Host("SELECT COUNT(*) FROM AMS2.TABLE WHERE TABLE_KEY = '96T5'")))
            Assert.Equal("SEASON T6", CStr(Literal("96T6")).Trim)
        End Using
    End Sub

    ' A new code left without a value is saved with a blank one.
    <Fact>
    Public Sub CodeWithoutAValueIsSaved()
        Using m As New MessageBoxes, t = OpenTable("96")
            AddCodes(t, "T4")
            SaveTable(t)
            Assert.Equal("", CStr(Literal("96T4")).Trim)
            Assert.Empty(m.Texts)
        End Using
    End Sub
End Class
