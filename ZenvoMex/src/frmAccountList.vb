' Lists the companies available to the current profile in a grid, highlights the active one, and
' lets the user switch account, edit settings, refresh or close. The grid is filled directly on
' load and again on the form's thread each time the background worker completes, so Refresh and
' Modify both end by refilling it. Choosing an account copies the row's Account into the shared
' Profiler values and reads the company's details through the GetCompany procedure. It then
' rebuilds an ODBC DSN for that company, raises AccountChanged and closes the form.
Imports SyleVio

Public Class frmAccountList
    ''' <summary>
    ''' Raised after an account switch, and also forwarded whenever the setup dialog reports a
    ''' profile change; listeners read the new values from Profiler.
    ''' </summary>
    Public Event AccountChanged()

    ''' <summary>
    ''' Escape reaches this handler even while the grid has focus only because Load turns on
    ''' KeyPreview.
    ''' </summary>
    Private Sub frmAccountList_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        '' Close  form on Escape key press
        Select Case e.KeyChar
            Case ChrW(Keys.Escape)
                Me.Close()
        End Select
    End Sub

    Private Sub frmAccountList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        Me.Text = " Account List for " & Profiler.FullName
        ' The first load runs directly rather than through the worker.
        GetCompanyList()
    End Sub

    ''' <summary>
    ''' Receives the setup dialog's ProfileChanged and re-raises it as this form's AccountChanged.
    ''' </summary>
    Private Sub AcctCHanged()
        RaiseEvent AccountChanged()
    End Sub

    Private Sub UiCommandManagerList_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManagerList.CommandClick
        Select Case e.Command.Key
            Case Is = "CommandFinish"
                ' Finish points the current catalog back at Profiler.SQLCatalogName before
                ' closing, while Cancel closes without touching it.
                Profiler.CurrentCatalog = Profiler.SQLCatalogName
                Me.Close()
            Case Is = "CommandCancel"
                Me.Close()
            Case Is = "CommandModify"
                ModifySettings()
            Case Is = "CommandDefault"
                ChangeAccount()
            Case "CommandRefresh"
                ' Refresh does nothing while a load is running, since RunWorkerAsync throws on a
                ' busy worker; the dataset is cleared first so rows from the previous fill don't
                ' linger.
                If Not Me.BackgroundWorkerGetCompanyList.IsBusy Then
                    Me.GetcompaniesDTS.Clear()
                    Me.BackgroundWorkerGetCompanyList.RunWorkerAsync()
                End If
        End Select
    End Sub

    '############################################################
#Region " LOAD LIST "
    '############################################################
    ' Refresh and Modify start the worker; the list is reloaded on the form's thread when it completes.
    Private Sub BackgroundWorkerGetCompanyList_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerGetCompanyList.RunWorkerCompleted
        GetCompanyList()
    End Sub
    Private Sub GetCompanyList()
        ' A new connection is built from the profile's connection string on every load, so a
        ' string changed in the setup dialog takes effect on the next refill.
        Me.GetCompaniesTableAdapter.Connection = New SqlClient.SqlConnection(Profiler.SQLConnectionStringPUB)
        Try
            Me.GetCompaniesTableAdapter.Fill(Me.GetcompaniesDTS.GetCompanies)
            Me.Text = " Account List for " & Profiler.FullName

        Catch ex As Exception
            ' On a SQL failure the user can keep the form with whatever the table holds, or answer
            ' No to close it; either way the formatting and selection steps below still run.
            If MsgBox("There was a problem with SQL Server - message : " & Chr(13) & ex.Message & Chr(13) & _
            "Do you want to continue?", MsgBoxStyle.YesNo, "SQL Server Error") = MsgBoxResult.No Then
                Me.Close() : Exit Try
            End If
        End Try
        ' Reapplied after every fill so the highlight follows Profiler.CurrentCompany.
        Me.AddGridexCustomerListFormat()

        Me.GridEXCompanyList.SelectedItems.Clear()
    End Sub
#End Region

    ''' <summary>
    ''' Colours the first column lime on the row whose Account equals Profiler.CurrentCompany; old
    ''' conditions are cleared first, so after switching from account A to B only B stays marked.
    ''' </summary>
    Private Sub AddGridexCustomerListFormat()
        '### Display Current Customer
        Dim fcCurrentCompany As New Janus.Windows.GridEX.GridEXFormatCondition( _
           Me.GridEXCompanyList.RootTable.Columns("Account"), _
           Janus.Windows.GridEX.ConditionOperator.Equal, _
          Profiler.CurrentCompany)
        fcCurrentCompany.FormatStyle.BackColor = Color.Lime
        fcCurrentCompany.TargetColumn = Me.GridEXCompanyList.RootTable.Columns.Item(0)
        Me.GridEXCompanyList.RootTable.FormatConditions.Clear()
        Me.GridEXCompanyList.RootTable.FormatConditions.Add(fcCurrentCompany)
    End Sub

#Region "CHANGE ACCT"
    '############################################################
    Private Sub ModifySettings()
        '############################################################
        Dim AccountSetupForm As New frmAccountSetup
        AddHandler AccountSetupForm.ProfileChanged, AddressOf AcctCHanged
        AccountSetupForm.ShowDialog(Me)
        ' The handler is detached once the modal dialog returns, before it is disposed.
        RemoveHandler AccountSetupForm.ProfileChanged, AddressOf AcctCHanged
        AccountSetupForm.Dispose()
        ' The worker's completed handler refills the grid after the dialog closes.
        Me.BackgroundWorkerGetCompanyList.RunWorkerAsync()
    End Sub
    '############################################################
    Private Sub ChangeAccount()
        '############################################################
        Profiler.CurrentCompanyIndex = 1
        ' The selected row's Account becomes both the current company and the current catalog.
        Profiler.CurrentCompany = CStr(Me.GridEXCompanyList.GetValue("Account"))
        Profiler.CurrentCatalog = CStr(Me.GridEXCompanyList.GetValue("Account"))
        AddGridexCustomerListFormat()

        '' Get profiled account info
        Dim drCompanyAcctData As SqlClient.SqlDataReader = SQL.GetDataReader _
        ("EXEC GetCompany '" & Me.GridEXCompanyList.GetValue("Account").ToString.Trim.Replace("'", "''") & "'", _
        Profiler.SQLConnectionStringPUB)
        Try
            ' Every returned row overwrites the same Profiler values, so with several rows the
            ' last one wins and with none the previous values stay.
            While drCompanyAcctData.Read

                ' Each column is copied only when it isn't NULL, otherwise its value becomes an
                ' empty string; column 11 is never read.
                If Not drCompanyAcctData.IsDBNull(0) Then Profiler.CompanyAccount = drCompanyAcctData.GetValue(0) Else Profiler.CompanyAccount = ""
                If Not drCompanyAcctData.IsDBNull(1) Then Profiler.CompanyName = drCompanyAcctData.GetValue(1) Else Profiler.CompanyName = ""
                If Not drCompanyAcctData.IsDBNull(2) Then Profiler.CompanyAddress = drCompanyAcctData.GetValue(2) Else Profiler.CompanyAddress = ""
                ' Column 3 is appended with no separator and skipped when NULL, so "12 Main St"
                ' and "Suite 4" become "12 Main StSuite 4".
                If Not drCompanyAcctData.IsDBNull(3) Then Profiler.CompanyAddress += drCompanyAcctData.GetValue(3)
                If Not drCompanyAcctData.IsDBNull(4) Then Profiler.CompanyCity = drCompanyAcctData.GetValue(4) Else Profiler.CompanyCity = ""
                If Not drCompanyAcctData.IsDBNull(5) Then Profiler.CompanyState = drCompanyAcctData.GetValue(5) Else Profiler.CompanyState = ""
                If Not drCompanyAcctData.IsDBNull(6) Then Profiler.CompanyZip = drCompanyAcctData.GetValue(6) Else Profiler.CompanyZip = ""
                If Not drCompanyAcctData.IsDBNull(7) Then Profiler.CompanyPhone = drCompanyAcctData.GetValue(7) Else Profiler.CompanyPhone = ""
                If Not drCompanyAcctData.IsDBNull(8) Then Profiler.CompanyFax = drCompanyAcctData.GetValue(8) Else Profiler.CompanyFax = ""
                If Not drCompanyAcctData.IsDBNull(9) Then Profiler.CompanyEmail = drCompanyAcctData.GetValue(9) Else Profiler.CompanyEmail = ""
                If Not drCompanyAcctData.IsDBNull(10) Then Profiler.CompanyWebsite = drCompanyAcctData.GetValue(10) Else Profiler.CompanyWebsite = ""
                If Not drCompanyAcctData.IsDBNull(12) Then Profiler.HPIPAddress = drCompanyAcctData.GetValue(12) Else Profiler.HPIPAddress = ""
                ' Columns 13 to 21 are read with GetString, which requires string columns, unlike
                ' the GetValue reads above.
                If Not drCompanyAcctData.IsDBNull(13) Then Profiler.HPUser = drCompanyAcctData.GetString(13) Else Profiler.HPUser = ""
                If Not drCompanyAcctData.IsDBNull(14) Then Profiler.HPUserPass = drCompanyAcctData.GetString(14) Else Profiler.HPUserPass = ""
                If Not drCompanyAcctData.IsDBNull(15) Then Profiler.HPAccount = drCompanyAcctData.GetString(15) Else Profiler.HPAccount = ""
                If Not drCompanyAcctData.IsDBNull(16) Then Profiler.HPAccountPass = drCompanyAcctData.GetString(16) Else Profiler.HPAccountPass = ""
                If Not drCompanyAcctData.IsDBNull(17) Then Profiler.HPGroup = drCompanyAcctData.GetString(17) Else Profiler.HPGroup = ""
                If Not drCompanyAcctData.IsDBNull(18) Then Profiler.HPGroupPass = drCompanyAcctData.GetString(18) Else Profiler.HPGroupPass = ""
                If Not drCompanyAcctData.IsDBNull(19) Then Profiler.HPFtpUser = drCompanyAcctData.GetString(19) Else Profiler.HPFtpUser = ""
                If Not drCompanyAcctData.IsDBNull(20) Then Profiler.HPFtpPass = drCompanyAcctData.GetString(20) Else Profiler.HPFtpPass = ""
                If Not drCompanyAcctData.IsDBNull(21) Then Profiler.HPODBCType = drCompanyAcctData.GetString(21) Else Profiler.HPODBCType = ""
            End While

            ' The DSN named after the current company is removed and created again from the values
            ' just read, with "HP" put before the trimmed ODBC type, so type "3000" gives
            ' "HP3000".
            Profiler.REMOVE_odbc_DSN(Profiler.CurrentCompany.Trim)
            Profiler.CREATE_odbc_DSN(Profiler.HPIPAddress, Profiler.CurrentCompany, Profiler.HPLogon, "HP" & Profiler.HPODBCType.Trim)

        Catch ex As Exception
            ' A failure while reading or rebuilding the DSN is only shown: the reader is still
            ' closed, AccountChanged is still raised and the form still closes.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GetAccountFromDB Exception")
        Finally
            drCompanyAcctData.Close()
        End Try

        RaiseEvent AccountChanged()
        Me.Close()
    End Sub
#End Region

    Private Sub GridEXCompanyList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXCompanyList.DoubleClick
        ' Double-clicking a row does the same as the Default command.
        Me.ChangeAccount()
    End Sub

End Class
