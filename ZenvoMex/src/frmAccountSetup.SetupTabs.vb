' Loads the account-setup form's tabs from the database and shared profile values, and saves user
' and company edits back. AcountSetup drives it: a login check decides which tabs stay usable,
' then the user and company rows are read into Profiler's shared fields and copied into text
' boxes. The HP, SQL and EDI tabs are then filled from shared values. The options grid is built on
' a background worker, which adds one Boolean column per company and one row per option before the
' grid is bound on completion. Choosing another user or company in the lookup boxes re-reads that
' record, so Profiler holds whatever record was read last.
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports SyleVio.SQL
Imports ZenvoMex.DbAccess
Imports ZenvoMex.Profiler
Imports Janus.Windows.GridEX
Partial Public Class frmAccountSetup
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Raised only from the OK toolbar button, after M_OK is set, so handlers can read the
    ''' confirmed state before the form closes.
    ''' </summary>
    Public Event ProfileChanged As ProfileChangedEventHandler
    '*******************************************
    Public Sub AcountSetup()
        ' SetupSecurity runs first so the tabs are locked before any data is loaded. SetupUser
        ' runs before SetupCompany because the company lookup passes CurrentCompany, which
        ' GetUserIDfromDB assigns through Profiler.
        SetupSecurity()
        SetupUser()
        SetupCompany()
        SetupHP()
        FillUPSqlSetupTab()
        FillUPHPSetupTab()
        FillUpEDITab()
        ' Kept disabled until RunWorkerCompleted re-enables it, so a manual reload cannot clear
        ' UserOptionsDTS while the worker is filling it.
        Me.CommandGetOptions1.Enabled = Janus.Windows.UI.InheritableBoolean.False
        BackgroundWorkerOptions.RunWorkerAsync()
    End Sub
    '************************************************
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)
        ' Evaluate  which Item was pressed
        ' and process accordingly
        Select Case e.Button.Text
            ' Matched against the button caption exactly, so renaming or changing the case of the
            ' button text stops this branch from running.
            Case "OK"
                M_OK = True
                RaiseEvent ProfileChanged()
                Me.Close()
                ' End of OK section
            Case "CANCEL"
                Me.Close()
                ' End of Cancel section
                '   End of Select
        End Select
    End Sub
    '************************************************
    Private Sub SetupSecurity()
        ' LoginUser is always True, so the ElseIf branch takes a successful login and leaves every
        ' tab enabled.
        Dim LoginUser As Boolean
        LoginUser = True
        Dim frmLOG As New LoginFormDALREREL
        ' A False result locks every admin-style tab and makes the name boxes read-only, leaving
        ' the user only the User tab.
        Dim LOGON As Boolean = frmLOG.ChooseLogin(False)
        If LOGON = False Then
            TabEDI.Enabled = False
            TabHp.Enabled = False
            TabSQL.Enabled = False
            TabOptions.Enabled = False
            TabUSERS.Enabled = False
            TabAccounts.Enabled = False
            txtFullName.ReadOnly = True
            txtCompanyName.ReadOnly = True
            ' Switches to the one tab still enabled, so the form does not open on a disabled page.
            DetailTab1.SelectedTab = TabUser
        ElseIf LOGON = LoginUser Then

        Else
            Exit Sub
        End If
    End Sub
    Private Sub SetupUser()
        'set up data for selection of users and company account
        Me.GridEXUsers.DropDowns(0).SetDataBinding(PUBDataSetCompanies, "Company")
        ' Setup connection and fill tables
        UsersTableAdapter.Connection = New SqlClient.SqlConnection(SQLConnectionStringPUB)
        ' The adapter gets its own new connection from SQLConnectionStringPUB before filling the
        ' Users table that the users grid shows.
        UsersTableAdapter.Fill(Me.PUBDataSet.Users)
        GetUserIDfromDB(UserID)
        FillUpUserInformation()
    End Sub

    ''' <summary>
    ''' Reads one row from GetUserID by column position: 0 id, 1 user name, 2 password, 3 full name,
    ''' 4 email, 5 admin flag, 6 locked flag, 8 company, 9 catalog, 10 HP session. Nulls become
    ''' empty strings, False, or 1 for the id.
    ''' </summary>
    Private Sub GetUserIDfromDB(ByVal UserID As Integer)
        Dim reader As SqlDataReader = SyleVio.SQL.GetDataReader("EXEC GetUserID " & UserID, SQLConnectionStringPUB)
        Try
            ' The result of Read is not checked; with no row, the first IsDBNull throws, the Catch
            ' shows the message, and Profiler keeps the values from the previous read.
            reader.Read()
            If Not reader.IsDBNull(0) Then
                Profiler.UserID = reader.GetValue(0)
            Else
                Profiler.UserID = 1
            End If
            If Not reader.IsDBNull(1) Then
                Profiler.UserName = reader.GetString(1)
            Else
                Profiler.UserName = ""
            End If
            If Not reader.IsDBNull(2) Then
                Profiler.UserPassword = reader.GetString(2)
            Else
                Profiler.UserPassword = ""
            End If
            If Not reader.IsDBNull(3) Then
                Profiler.FullName = reader.GetString(3)
            Else
                Profiler.FullName = ""
            End If
            If Not reader.IsDBNull(4) Then
                Profiler.UserEmail = reader.GetString(4)
            Else
                Profiler.UserEmail = ""
            End If
            If Not reader.IsDBNull(5) Then
                Profiler.IsAdministrator = reader.GetBoolean(5)
            Else
                Profiler.IsAdministrator = False
            End If
            If Not reader.IsDBNull(6) Then
                Profiler.IsAccountLocked = reader.GetBoolean(6)
            Else
                Profiler.IsAccountLocked = False
            End If
            ' Column 7 is skipped, so its contents never reach Profiler.
            If Not reader.IsDBNull(8) Then
                Profiler.CurrentCompany = reader.GetString(8)
            Else
                Profiler.CurrentCompany = ""
            End If
            If Not reader.IsDBNull(9) Then
                Profiler.CurrentCatalog = reader.GetString(9)
            Else
                Profiler.CurrentCatalog = ""
            End If
            If Not reader.IsDBNull(10) Then
                Profiler.HPSession = reader.GetString(10)
            Else
                Profiler.HPSession = ""
            End If

        Catch e As Exception
            ' Errors are only shown, not rethrown, so AcountSetup carries on with whatever
            ' Profiler already holds.
            MsgBox(e.Message)
        Finally
            ' Runs on success and failure alike; an exception from GetDataReader itself happens
            ' before the Try and propagates to the caller.
            reader.Close()
        End Try
    End Sub

    Private Sub FillUpUserInformation()
        Me.txtFullName.Text = Profiler.FullName
        ' A fresh BindingContext gives txtUser its own currency manager, so its position does not
        ' move with other controls bound to the same data.
        Me.txtUser.BindingContext = New BindingContext
        ' txtUser is given the full name, not the login name, just as txtFullName is.
        Me.txtUser.Text = Profiler.FullName
        Me.txtUserName.Text = Profiler.UserName
        Me.txtUserPassword.Text = Profiler.UserPassword
        Me.txtUserEmail.Text = Profiler.UserEmail
    End Sub

    ''' <summary>
    ''' Shared by both lookup boxes; notinlist is late-bound on sender, so any control without that
    ''' member throws at run time.
    ''' </summary>
    Private Sub txtFullName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFullName.Validating, txtUser.Validating
        ' Validates that the related textbox "SelectedText" value
        ' is present in the DropDown List.
        If sender.notinlist = True Then
            MsgBox("I'm Sorry. You can only type in a value from the list." & vbLf &
                "Use the Users Tab to add users to the list." & vbLf &
                "You must have Administrator rights to use the Users Tab.", MsgBoxStyle.Critical, "Error Entering User Name")
            ' Cancelling keeps focus in the box until a listed value is chosen.
            e.Cancel = True
        End If
    End Sub

    Private Sub txtFullName_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFullName.ValueChanged
        Dim dvr As DataRowView
        dvr = sender.SelectedItem
        ' SelectedItem is Nothing when the typed text matches no list row, in which case Profiler
        ' and the boxes are left unchanged.
        If dvr Is Nothing Then Exit Sub
        GetUserIDfromDB(dvr.Item("UserID"))
        FillUpUserInformation()
    End Sub

    ''' <summary>
    ''' Keeps the two columns in step: picking either one copies the drop-down row's Account value
    ''' into the other. For example, choosing a company whose Account is X also sets CurrentCatalog
    ''' to X.
    ''' </summary>
    Private Sub GridEXUsers_CellValueChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles GridEXUsers.CellValueChanged
        Select Case e.Column.Key
            Case "CurrentCatalog"
                e.Column.GridEX.SetValue("CurrentCompany", CType(e.Column.DropDown, GridEX).GetValue("Account"))
            Case "CurrentCompany"
                e.Column.GridEX.SetValue("CurrentCatalog", CType(e.Column.DropDown, GridEX).GetValue("Account"))
        End Select
    End Sub
    '**********************************************************************************
    Private Sub UsersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersBindingNavigatorSaveItem.Click
        ' Order matters: Validate commits the pending control edit, EndEdit pushes it into the
        ' Users table, and only then does Update write the inserted, changed and deleted rows.
        Me.Validate()
        Me.UsersBindingSource.EndEdit()
        Me.UsersTableAdapter.Update(Me.PUBDataSet.Users)
    End Sub
    '**********************************************************************************
    Protected Sub ViewAddUser(ByVal UDTS As DataSet, ByVal UTable As String)
        ' Both arguments are ignored; the method only shows the confirmation box.
        MsgBox("User has been updated on the Database.", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub SetupCompany()
        ' As with users, the company adapter gets a new connection before it fills the Company
        ' table, which also feeds the users grid drop-down.
        CompanyTableAdapter.Connection = New SqlClient.SqlConnection(SQLConnectionStringPUB)
        CompanyTableAdapter.Fill(Me.PUBDataSetCompanies.Company)
        GetAccountfromDB(CurrentCompany)
        FillUPCompanyInformation()
    End Sub

    ''' <summary>
    ''' Reads one GetCompany row by position: 0 to 10 company details, 12 to 21 HP settings. Quotes
    ''' in the account are doubled, so O'Neil is sent as 'O''Neil'.
    ''' </summary>
    Private Sub GetAccountfromDB(ByVal Account As String)
        Dim reader As SqlDataReader = SyleVio.SQL.GetDataReader("EXEC GetCompany '" & Replace(Account, "'", "''") & "'", SQLConnectionStringPUB)
        Try
            reader.Read()
            If Not reader.IsDBNull(0) Then
                Profiler.CompanyAccount = reader.GetValue(0)
            Else
                Profiler.CompanyAccount = ""
            End If
            If Not reader.IsDBNull(1) Then
                Profiler.CompanyName = reader.GetValue(1)
            Else
                Profiler.CompanyName = ""
            End If
            If Not reader.IsDBNull(2) Then
                Profiler.CompanyAddress = reader.GetValue(2)
            Else
                Profiler.CompanyAddress = ""
            End If
            If Not reader.IsDBNull(3) Then
                ' Column 3 is appended with no separator, so "12 Main St" and "Suite 4" become "12
                ' Main StSuite 4".
                Profiler.CompanyAddress = Profiler.CompanyAddress + reader.GetValue(3)
            End If
            If Not reader.IsDBNull(4) Then
                Profiler.CompanyCity = reader.GetValue(4)
            Else
                Profiler.CompanyCity = ""
            End If
            If Not reader.IsDBNull(5) Then
                Profiler.CompanyState = reader.GetValue(5)
            Else
                Profiler.CompanyState = ""
            End If
            If Not reader.IsDBNull(6) Then
                Profiler.CompanyZip = reader.GetValue(6)
            Else
                Profiler.CompanyZip = ""
            End If
            If Not reader.IsDBNull(7) Then
                Profiler.CompanyPhone = reader.GetValue(7)
            Else
                Profiler.CompanyPhone = ""
            End If
            If Not reader.IsDBNull(8) Then
                Profiler.CompanyFax = reader.GetValue(8)
            Else
                Profiler.CompanyFax = ""
            End If
            If Not reader.IsDBNull(9) Then
                Profiler.CompanyEmail = reader.GetValue(9)
            Else
                Profiler.CompanyEmail = ""
            End If
            If Not reader.IsDBNull(10) Then
                Profiler.CompanyWebsite = reader.GetValue(10)
            Else
                Profiler.CompanyWebsite = ""
            End If
            ' Column 11 is skipped.
            If Not reader.IsDBNull(12) Then
                Profiler.HPIPAddress = reader.GetValue(12)
            Else
                Profiler.HPIPAddress = ""
            End If
            If Not reader.IsDBNull(13) Then
                Profiler.HPUser = reader.GetString(13)
            Else
                Profiler.HPUser = ""
            End If
            If Not reader.IsDBNull(14) Then
                Profiler.HPUserPass = reader.GetString(14)
            Else
                Profiler.HPUserPass = ""
            End If
            If Not reader.IsDBNull(15) Then
                Profiler.HPAccount = reader.GetString(15)
            Else
                Profiler.HPAccount = ""
            End If
            If Not reader.IsDBNull(16) Then
                Profiler.HPAccountPass = reader.GetString(16)
            Else
                Profiler.HPAccountPass = ""
            End If
            If Not reader.IsDBNull(17) Then
                Profiler.HPGroup = reader.GetString(17)
            Else
                Profiler.HPGroup = ""
            End If
            If Not reader.IsDBNull(18) Then
                Profiler.HPGroupPass = reader.GetString(18)
            Else
                Profiler.HPGroupPass = ""
            End If
            If Not reader.IsDBNull(19) Then
                Profiler.HPFtpUser = reader.GetString(19)
            Else
                Profiler.HPFtpUser = ""
            End If
            If Not reader.IsDBNull(20) Then
                Profiler.HPFtpPass = reader.GetString(20)
            Else
                Profiler.HPFtpPass = ""
            End If
            If Not reader.IsDBNull(21) Then
                Profiler.HPODBCType = reader.GetString(21)
            Else
                Profiler.HPODBCType = ""
            End If

        Catch e As Exception
            ' As with the user read, failures are shown and swallowed, leaving earlier Profiler
            ' values in place.
            MsgBox(e.Message, MsgBoxStyle.Critical, "GetAccountFromDB Exception")
        Finally
            reader.Close()
        End Try
    End Sub
    Private Sub FillUPCompanyInformation()
        ' Same separate BindingContext as txtUser, so txtAccount's list position is independent.
        Me.txtAccount.BindingContext = New BindingContext
        ' The account box shows CurrentCompany from the user row rather than CompanyAccount from
        ' the company row.
        Me.txtAccount.Text = Profiler.CurrentCompany
        Me.txtCompanyName.Text = Profiler.CompanyName
        Me.txtCompanyAddress.Text = Profiler.CompanyAddress
        Me.txtCompanyCity.Text = Profiler.CompanyCity
        Me.txtCompanyState.Text = Profiler.CompanyState
        Me.txtCompanyZIP.Text = Profiler.CompanyZip
        Me.txtCompanyPhone.Text = Profiler.CompanyPhone
        Me.txtCompanyFax.Text = Profiler.CompanyFax

    End Sub

    Private Sub txtCompanyName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCompanyName.Validating, txtAccount.Validating
        ' Validates that the related textbox "SelectedText" value
        ' is present in the DropDown List.
        If sender.notinlist = True Then
            MsgBox("I'm Sorry. You can only type in a value from the list." & vbLf &
                "Use Accounts Tab to add Catalogs/Accounts to the List." & vbLf &
                "You must have Administrator rights to use the Accounts Tab.", MsgBoxStyle.Critical, "Error Entering Company")
            e.Cancel = True
        End If
    End Sub

    Private Sub txtCompanyName_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyName.ValueChanged
        Dim dvr As DataRowView
        dvr = sender.SelectedItem
        If dvr Is Nothing Then Exit Sub
        ' Re-reads the chosen company, then refreshes both the company boxes and the HP tab, whose
        ' connection type comes from the company row.
        GetAccountfromDB(dvr.Item("Account"))
        FillUPCompanyInformation()
        FillUPHPSetupTab()
    End Sub
    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        ' Callers in this form ignore the returned Boolean.
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        ' Same order as the users save: validate, end the edit, then update the Company table.
        Me.Validate()
        Me.CompanyBindingSource.EndEdit()
        Me.CompanyTableAdapter.Update(Me.PUBDataSetCompanies.Company)
    End Sub

    Private Sub SetupHP()
        ' Only delegates; AcountSetup also calls FillUPHPSetupTab afterwards, so the HP boxes are
        ' filled twice.
        FillUPHPSetupTab()
    End Sub

    Private Sub FillUPHPSetupTab()
        txtHPaddress.Text = HPIPAddress
        txtHPUser.Text = HPUser
        TxtHPUserPass.Text = HPUserPass
        TxtHPAccount.Text = HPAccount
        txtHPAccountPass.Text = HPAccountPass
        txtHPGroup.Text = HPGroup
        txtHPGroupPass.Text = HPGroupPass
        txtHPSession.Text = HPSession
        txtHPftpUser.Text = HPFtpUser
        txtHPftpPassword.Text = HPFtpPass
        txtHPPrinter.Text = HPPrinter
        txtHPPrinterL.Text = HPPrinterL
        txtHPPrinterP.Text = HPPrinterP
        ' Trimmed so padded values still match, e.g. "SQL   " becomes "SQL". Matching is
        ' case-sensitive.
        Dim HPODBCType As String = Profiler.HPODBCType.Trim()
        ' Any other value, including an empty one, leaves all three radio buttons as they already
        ' were.
        Select Case HPODBCType
            Case "ODBCse"
                rbODBCse.Checked = True
                rbMinisoft.Checked = False
                rbSQLonly.Checked = False
            Case "Minisoft"
                rbMinisoft.Checked = True
                rbODBCse.Checked = False
                rbSQLonly.Checked = False
            Case "SQL"
                rbMinisoft.Checked = False
                rbODBCse.Checked = False
                rbSQLonly.Checked = True
        End Select

    End Sub
    Private Sub FillUPSqlSetupTab()
        ' Copies the shared SQL connection settings into the SQL tab.
        TxtSQLServerName.Text = SQLServerName
        txtSQLCatalogName.Text = SQLCatalogName
        TxtSQLUserName.Text = SQLUserName
        TxtSQLUserPassword.Text = SQLPassword
    End Sub
    Private Sub txtSQLCatalogName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSQLCatalogName.Validating
        ' Validates that the related textbox "SelectedText" value
        ' is present in the DropDown List.
        If sender.notinlist = True Then
            MsgBox("I'm Sorry. You can only type in a value from the list." & vbLf &
                "Use Accounts Tab to add Catalogs/Accounts to the List." & vbLf &
                "You must have Administrator rights to use the Accounts Tab.", MsgBoxStyle.Critical, "Error Entering SQL Catalog Name")
            e.Cancel = True
        End If
    End Sub
    Private Sub TxtSQLServerName_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSQLServerName.ButtonClick
        ' The instance picker is shown modally and disposed by Using; the current server name is
        ' kept when nothing is chosen.
        Using SQL As New frmSQLInstances
            SQL.ShowDialog(Me)
            If Not String.IsNullOrEmpty(SQL.SQLServer) Then TxtSQLServerName.Text = SQL.SQLServer
        End Using
    End Sub
    Private Sub FillUpEDITab()
        ' Fills the EDI tab from PROFILE's stored FTP, mailbox, inbound and email settings.
        txtQRSFTPaddress.Text = PROFILE.QRSFTPAddress
        txtQRSFTPpass.Text = PROFILE.QRSFTPPass
        txtQRSFTPuser.Text = PROFILE.QRSFTPUser
        txtQRSacct.Text = PROFILE.QRSAccount
        txtQRSbox.Text = PROFILE.QRSMailbox
        txtQRSpass.Text = PROFILE.QRSMailboxPass
        txtHPinfile.Text = PROFILE.HPInboundFile
        txtIBMinJob.Text = PROFILE.HPInboundJob
        txtEmails.Text = PROFILE.EDI_Emails
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and touches no controls; any exception surfaces in
    ''' RunWorkerCompleted's e.Error.
    ''' </summary>
    Private Sub BackgroundWorkerOptions_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerOptions.DoWork
        CreateUserOptionsDataset()
        GetOptions(UserID)
    End Sub

    Private Sub BackgroundWorkerOptions_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerOptions.RunWorkerCompleted
        ' On failure the grid is not bound and the Get Options command stays disabled.
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message, MsgBoxStyle.Critical, "GetOptions Exception")
            Exit Sub
        End If
        Me.GridEXOptions.SetDataBinding(UserOptionsDTS, "Options")
        ' Builds the grid columns from the table as it now stands, including the per-company
        ' Boolean columns GetOptions added.
        Me.GridEXOptions.RetrieveStructure()
        ' Two grouping levels: first OptionGroup, then the Grouping category derived in
        ' GetOptions.
        Me.GridEXOptions.RootTable.Groups.Add(New GridEXGroup(Me.GridEXOptions.Tables("Options").Columns("OptionGroup"), Janus.Windows.GridEX.SortOrder.Ascending))
        Me.GridEXOptions.RootTable.Groups.Add(New Janus.Windows.GridEX.GridEXGroup(Me.GridEXOptions.Tables("Options").Columns("Grouping"), Janus.Windows.GridEX.SortOrder.Ascending))
        ' Empty prefixes make each header caption just the group value, which
        ' GridEXOptions_FormattingRow matches on.
        Me.GridEXOptions.Tables("Options").Groups(0).GroupPrefix = ""
        Me.GridEXOptions.Tables("Options").Groups(1).GroupPrefix = ""
        Me.GridEXOptions.Tables("Options").Columns("UserID").Visible = False
        Me.GridEXOptions.CollapseGroups()
        Me.GridEXOptions.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXOptions.RootTable.Columns("OptionGroup").EditType = Janus.Windows.GridEX.EditType.NoEdit
        Me.GridEXOptions.RootTable.Columns("Option").EditType = Janus.Windows.GridEX.EditType.NoEdit
        ' OptionGroup is shown as an image column and cannot be edited, like Option.
        Me.GridEXOptions.RootTable.Columns("OptionGroup").ColumnType = Janus.Windows.GridEX.ColumnType.Image
        Me.GridEXOptions.RootTable.Columns("OptionGroup").Caption = "Group"
        Me.GridEXOptions.RootTable.GroupRowFormatStyle.ImageHorizontalAlignment = Janus.Windows.GridEX.ImageHorizontalAlignment.Far
        ' Re-enables manual reload only after the grid is fully set up.
        Me.CommandGetOptions1.Enabled = Janus.Windows.UI.InheritableBoolean.True
    End Sub

    ''' <summary>
    ''' Adds the Options table with the fixed columns. A second call would fail because the table
    ''' name already exists. UserID is Int16, so ids above 32767 cannot be stored.
    ''' </summary>
    Private Sub CreateUserOptionsDataset()
        UserOptionsDTS.Tables.Add("Options")
        UserOptionsDTS.Tables("Options").Columns.Add("UserID", Type.GetType("System.Int16"))
        UserOptionsDTS.Tables("Options").Columns.Add("OptionGroup", Type.GetType("System.String"))
        UserOptionsDTS.Tables("Options").Columns.Add("Option", Type.GetType("System.String"))
        UserOptionsDTS.Tables("Options").Columns.Add("Description", Type.GetType("System.String"))
        UserOptionsDTS.Tables("Options").Columns.Add("Grouping", Type.GetType("System.String"))
    End Sub

    ''' <summary>
    ''' Builds one row per option. For each row it walks every company, adding a Boolean column
    ''' named after that company the first time it is seen, and asks GetUserOption for that user,
    ''' company, option and group. With 20 options and 3 companies this makes 20 rows, 3 company
    ''' columns and 60 GetUserOption calls.
    ''' </summary>
    Private Sub GetOptions(ByVal UserID As Integer)
        Dim TempDataReader As SqlDataReader
        Dim OptionsDataReader As SqlDataReader
        Dim OptionRow As DataRow
        ' The option list is requested with the fixed arguments 1 and 'Default'; UserID is used
        ' only for the UserID column and the per-company lookups.
        OptionsDataReader = SyleVio.SQL.GetDataReader("GetUserOptions 1,'Default'", SQLConnectionStringPUB)
        Try
        While OptionsDataReader.Read()
            OptionRow = UserOptionsDTS.Tables("Options").NewRow()
            OptionRow("UserID") = UserID
            ' Columns 1, 2 and 5 are read by position, and GetString throws on a null, which ends
            ' the whole load.
            OptionRow("OptionGroup") = OptionsDataReader.GetString(1)
            OptionRow("Option") = OptionsDataReader.GetString(2)
            OptionRow("Description") = OptionsDataReader.GetString(5)
            ' A new company reader is opened for every option row, so each row sees the current
            ' company list.
            TempDataReader = SyleVio.SQL.GetDataReader("GetCompanies", SQLConnectionStringPUB)
            Try
            While TempDataReader.Read()
                ' The Contains check ensures each company column is added once, no matter how many
                ' option rows follow.
                If Not UserOptionsDTS.Tables("Options").Columns.Contains(TempDataReader.GetString(0)) Then
                    UserOptionsDTS.Tables("Options").Columns.Add(TempDataReader.GetString(0), Type.GetType("System.Boolean"))
                    ' The False default makes companies with no stored setting show as unchecked.
                    UserOptionsDTS.Tables("Options").Columns(TempDataReader.GetString(0)).DefaultValue = False
                End If
                Dim UserOptionsDataReader As SqlDataReader = SyleVio.SQL.GetDataReader("GetUserOption " & CType(UserID, String) & ",'" & Replace(TempDataReader.GetString(0).Trim(), "'", "''") & "','" & Replace(OptionsDataReader.GetString(2).Trim(), "'", "''") & "','" & Replace(OptionsDataReader.GetString(1).Trim(), "'", "''") & "'", SQLConnectionStringPUB)
                Try
                While UserOptionsDataReader.Read()
                    ' When several rows come back, the last one's value wins.
                    OptionRow(TempDataReader.GetString(0)) = UserOptionsDataReader.GetBoolean(3)
                End While
                Finally
                UserOptionsDataReader.Close()
                End Try
            End While
            Finally
            TempDataReader.Close()
            End Try
            ' Flags 6 to 11 are tested in order, and a later True overwrites an earlier one: with
            ' 6 and 9 both True, Grouping ends as "Reports". With none True, Grouping stays empty.
            If OptionsDataReader.GetBoolean(6) = True Then
                OptionRow("Grouping") = "Group"
            End If
            If OptionsDataReader.GetBoolean(7) = True Then
                OptionRow("Grouping") = "Programs"
            End If
            If OptionsDataReader.GetBoolean(8) = True Then
                OptionRow("Grouping") = "Views"
            End If
            If OptionsDataReader.GetBoolean(9) = True Then
                OptionRow("Grouping") = "Reports"
            End If
            If OptionsDataReader.GetBoolean(10) = True Then
                OptionRow("Grouping") = "Programs"
            End If
            If OptionsDataReader.GetBoolean(11) = True Then
                OptionRow("Grouping") = "Reports"
            End If
            ' If we got to here then add the data row to the datatable
            UserOptionsDTS.Tables("Options").Rows.Add(OptionRow)
        End While
        Finally
        OptionsDataReader.Close()
        End Try
        ' Marks every loaded row unchanged, so later grid edits are tracked against the loaded
        ' values.
        UserOptionsDTS.AcceptChanges()
    End Sub

    Private Sub GridEXOptions_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles GridEXOptions.FormattingRow
        ' Gives each group header an image chosen by its trimmed caption; Production and Imports
        ' share an index, and unlisted captions keep the default image.
        If e.Row.RowType = RowType.GroupHeader Then
            Select Case e.Row.GroupCaption.Trim
                Case "Accounting"
                    e.Row.GroupImageIndex = 18
                Case "Commerce"
                    e.Row.GroupImageIndex = 19
                Case "Billing"
                    e.Row.GroupImageIndex = 20
                Case "EDI"
                    e.Row.GroupImageIndex = 10
                Case "Products"
                    e.Row.GroupImageIndex = 14
                Case "Production"
                    e.Row.GroupImageIndex = 16
                Case "Imports"
                    e.Row.GroupImageIndex = 16
                Case "Shipping"
                    e.Row.GroupImageIndex = 21
                Case "Management"
                    e.Row.GroupImageIndex = 13
                Case "Reports"
                    e.Row.GroupImageIndex = 22
                Case "Programs"
                    e.Row.GroupImageIndex = 24
                Case "Views"
                    e.Row.GroupImageIndex = 23
                Case "Group"
                    e.Row.GroupImageIndex = 25
            End Select
        End If
    End Sub

    Private Sub CommandCopyUserOptions1_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandCopyUserOptions1.Click
        ' Opens the copy dialog modally; the options grid is not reloaded afterwards.
        Dim copyuser As New frmCopyUser()
        copyuser.ShowDialog(Me)
    End Sub

    Private Sub CommandGetOptions1_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandGetOptions1.Click
        Me.Cursor = Cursors.WaitCursor
        sender.enabled = False
        ' Clear removes rows but keeps columns, so company columns stay and GetOptions' Contains
        ' check skips adding them again.
        Me.UserOptionsDTS.Clear()
        ' Reloads on the UI thread for the user chosen in txtUser, whose value is converted to
        ' Integer, so the form waits until every query has finished.
        GetOptions(txtUser.Value)
        ' The grid is still bound to the same table, so only the groups are collapsed again and no
        ' structure is rebuilt.
        GridEXOptions.CollapseGroups()
        Me.CommandGetOptions1.Enabled = Janus.Windows.UI.InheritableBoolean.True
        Me.Cursor = Cursors.Default
    End Sub

End Class
