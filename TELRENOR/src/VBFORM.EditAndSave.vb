' Lets the user find, edit and save business-contact rows held in PUBDataSet, with lookup boxes
' that fill description fields from SQL queries. The side panel uiPanelInfo hosts
' UserControlInfoGrid2: each button sets WhatToList and a panel title, and a double-click in the
' grid routes the chosen value back to a box by those two values. Pressing Enter in the account
' box, or picking an account from the panel, starts BackgroundWorkerStart. Save validates, ends
' the pending edits and starts BackgroundWorkerODBC, and ProcessTable then writes the added,
' modified and deleted rows to the host in one ODBC transaction. Only after that commit are the
' SQL tables updated and the dataset cleared, and closing is refused while ProcessFinished is
' False.
Imports SyleVio
Imports ZenvoMex
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports TELRENOR.MOD_Global

Partial Public Class VBFORM
    Inherits System.Windows.Forms.Form

    Private Sub vbform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window title and status panels are built from Profiler values before any data is
        ' loaded.
        Me.Text = Profiler.CurrentCatalog.Trim & "-Business Contacts"
        UiStatusBar1.Panels(2).Text = "Welcome " & Profiler.FullName
        UiStatusBar1.Panels(1).Text = "Business Contacts " & Profiler.CurrentCompany.Trim & "-" & Profiler.CompanyName.Trim
        Me.KeyPreview = True
        uiPanelInfo.Closed = True
        FillUPDataset()
        ' Clear empties every table of PUBDataSet, so after loading only Company holds rows,
        ' filled next through a new connection on the PUB connection string.
        Me.PUBDataSet.Clear()
        CompanyTableAdapter.Connection = New SqlConnection(Profiler.SQLConnectionStringPUB)
        CompanyTableAdapter.Fill(Me.PUBDataSet.Company)
    End Sub

    Private Sub VBFORM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub VBFORM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The close is cancelled outright while ProcessFinished is False, before any question
            ' about unsaved changes is asked.
            If Not ProcessFinished Then
                MsgBox("Haven't finished updating. Can't close until finished. Try agian Later.")
                e.Cancel = True
                Exit Sub
            End If
            ' Edits are ended before HasChanges is read so that a value still being typed counts
            ' as a change; if validation fails, only edits already ended are seen.
            If Me.Validate Then
                Me.ALNETO_VENDORBindingSource.EndEdit()
                Me.DALREREL_Import_BusinessContactsBindingSource.EndEdit()
            End If
            If Me.PUBDataSet.HasChanges Then
                If MsgBox("You haven't saved your changes. Are you sure you want to exit?", MsgBoxStyle.YesNo, "TELRENOR-Business Contacts") = MsgBoxResult.No Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            ' An edit that cannot be ended is unsaved too, so the same question is asked.
            If MsgBox(ex.Message & vbLf & "You haven't saved your changes. Are you sure you want to exit?", MsgBoxStyle.YesNo, "TELRENOR-Business Contacts") = MsgBoxResult.No Then
                e.Cancel = True
            End If
        End Try
    End Sub

    Private Sub txt_account_no_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_account_no.Enter
        ' sender is late-bound; starting at 0 with a length of MaxLength selects the whole text,
        ' because the text is never longer than MaxLength.
        sender.SelectionStart = 0
        sender.SelectionLength = sender.MaxLength
    End Sub

    Private Sub txt_account_no_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_account_no.KeyDown
        ' RunWorkerAsync throws if BackgroundWorkerStart is still busy. A search still running
        ' fills the dataset with the account in the box when it completes, so none is started then.
        If e.KeyCode = Keys.Enter AndAlso Not BackgroundWorkerStart.IsBusy Then
            BackgroundWorkerStart.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Searches the vendor list on the ACCOUNT-NO column for the trimmed box text, so " 123 " is
    ''' looked up as "123". Find returns -1 when no row matches, and the saved position is then put
    ''' back.
    ''' </summary>
    Private Sub FindAccount()
        Try
            Dim position As Integer = Me.ALNETO_VENDORBindingSource.Position
            ' Ensure that the list supports searching.
            If Not Me.ALNETO_VENDORBindingSource.SupportsSearching Then
                MessageBox.Show("Cannot search the list.")
                Return
            End If

            ' Use the Find method if the list supports searching.
            Dim index As Integer = Me.ALNETO_VENDORBindingSource.Find("ACCOUNT-NO", txt_account_no.Text.Trim)
            If index > -1 Then
                Me.ALNETO_VENDORBindingSource.Position = index
            Else
                MessageBox.Show("Account was not found.")
                Me.ALNETO_VENDORBindingSource.Position = position
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Find Account Error")
        End Try

    End Sub

    Private Sub txt_processCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_processCode.TextChanged
        Try
            ' The literal is cleared first, so a code with no matching row leaves the box empty.
            txt_ProcessLiteral.Text = ""
            Dim reader As SqlDataReader
            ' The key is "PL" followed by the trimmed code, with quotes doubled: a code of "AB"
            ' reads TABLE-KEY 'PLAB'. This runs on every change of the text, so each keystroke
            ' runs a query.
            reader = SQL.GetDataReader("select LITERAL FROM AMS2_TABLE WHERE [TABLE-KEY]='PL" & txt_processCode.Text.Trim.Replace("'", "''") & "'", Profiler.SQLConnection)
            ' If several rows match, the last row read supplies the literal.
            While reader.Read
                txt_ProcessLiteral.Text = reader.GetString(0)
            End While
            reader.Close()
            reader = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Process Code Text Changed error")
        End Try

    End Sub

    Private Sub txt_factor_no_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_factor_no.TextChanged
        Try
            Dim reader As SqlDataReader
            reader = Nothing
            txt_FactorName.Text = ""
            ' The table searched depends on the account type: "BY" reads NABASE_NA by CUST-NO, and
            ' any other type reads ALNETO_VENDOR by ACCOUNT-NO, both through the PUB connection
            ' string.
            Select Case txt_AccountType.Text.Trim
                Case "BY" 'Search Buyers Table
                    reader = SQL.GetDataReader("select NAME FROM [PUB].dbo.NABASE_NA WHERE [CUST-NO]='" & txt_factor_no.Text.Trim.Replace("'", "''") & "'", Profiler.SQLConnectionStringPUB)
                Case Else
                    reader = SQL.GetDataReader("select NAME FROM [PUB].dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO]='" & txt_factor_no.Text.Trim.Replace("'", "''") & "'", Profiler.SQLConnectionStringPUB)
            End Select
            While reader.Read
                txt_FactorName.Text = reader.GetString(0)
            End While
            reader.Close()
            reader = Nothing


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Factor No Text Changed Error")
        End Try

    End Sub

    Private Sub txt_AccountType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_AccountType.TextChanged
        Dim InputString As String = sender.text.ToString.Trim
        ' The match is exact and case-sensitive after trimming. A code outside this list, such as
        ' "m", leaves the description that was already shown.
        Select Case InputString
            Case "M"
                txt_accountTypeDescr.Text = "Mill/Supplier"
            Case "C"
                txt_accountTypeDescr.Text = "Contractor"
            Case "AG"
                txt_accountTypeDescr.Text = "Agent"
            Case "PE"
                txt_accountTypeDescr.Text = "Port of Entry"
            Case "PS"
                txt_accountTypeDescr.Text = "Port of Shipment"
            Case "VA"
                txt_accountTypeDescr.Text = "Vessel/Airline"
            Case "BY"
                txt_accountTypeDescr.Text = "Buyers"
        End Select

    End Sub

    Private Sub ALNETO_VENDORBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles ALNETO_VENDORBindingSource.AddingNew
        Try
            ' ACCOUNT-NO is made writable so the key of the new row can be typed. It is locked
            ' again when an account is picked from the panel.
            Me.PUBDataSet.Tables("ALNETO_VENDOR").Columns("ACCOUNT-NO").ReadOnly = False
            txt_account_no.Focus()
            ' Yellow marks the key still to be entered; txt_account_no_Validating turns it white
            ' once a value other than the placeholder is given.
            txt_account_no.BackColor = Color.Yellow
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ALNETO_VENDOR Binding Source Adding New error")
        End Try

    End Sub

    ' Mono's BindingSource.AddNew (the navigator's Add new) leaves the position on the old row;
    ' .NET moves it to the new row, where the user types.
    Private Sub ALNETO_VENDORBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ALNETO_VENDORBindingSource.ListChanged
        ' DataRowView.IsNew is true only for the row still pending from AddNew, so rows appended
        ' by a fill do not move the position.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(ALNETO_VENDORBindingSource(e.NewIndex), DataRowView).IsNew Then
            ALNETO_VENDORBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txt_Name_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt_processCode.Validating, txt_Name.Validating
        ' Empty text, or a single space, does not compare greater than " " and gets the error.
        ' e.Cancel is never set, so the icon shows but focus can still leave the box.
        If Not sender.Text > " " Then
            ErrorProvider1.SetError(sender, "Field Can't be blank.")
        Else
            ErrorProvider1.SetError(sender, "")
        End If
    End Sub

    Private Sub txt_account_no_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt_account_no.Validating
        ' The placeholder that Add new fills in ({new}) is refused and e.Cancel keeps focus in the
        ' box. Only a real value clears the yellow set when a row is added.
        If UCase(sender.text) = "{NEW}" Then
            MsgBox("You must enter a valid account number", MsgBoxStyle.Exclamation, "Invalid Account Number")
            e.Cancel = True
        Else
            sender.backcolor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' Opens the panel with the list and title that the A6910F011 event supplies, the same way the
    ''' button handlers below do.
    ''' </summary>
    Private Sub A6910F011_InfowinClick1(ByVal WhatToView As String, ByVal Title As String) Handles A6910F011.InfowinClick
        uiPanelInfo.Text = Title
        UserControlInfoGrid2.ProgramName = "TELRENOR.NET"
        UserControlInfoGrid2.WhatToList = WhatToView
        UserControlInfoGrid2.LoadPanelInfo()
        uiPanelInfo.Closed = False
    End Sub

    Private Sub UserControlInfoGrid2_GridDoubleClick(ByVal Gridvalues As String) Handles UserControlInfoGrid2.GridDoubleClick
        Try
            ' Routing is by WhatToList, and for the vendor list also by the panel title, because
            ' one list code serves several boxes. A title not matched below does nothing.
            Select Case UserControlInfoGrid2.WhatToList
                Case "TABLE PL|0|0|0"
                    ' Only the first two characters of the chosen row become the process code. A
                    ' value shorter than two characters throws in Substring and is reported by the
                    ' Catch.
                    txt_processCode.Text = Gridvalues.Substring(0, 2)
                    txt_processCode.Focus()
                Case "TABLE 03|0|0|0"
                    txt_terms.Text = Gridvalues
                    txt_terms.Focus()
                Case "GetVendorList|0|0|0"
                    Select Case uiPanelInfo.Text
                        Case "Business Contacts"
                            ' The key is locked again before the chosen number is written, and
                            ' then the worker runs the search for it, unless a search still
                            ' running will read the number when it completes.
                            Me.PUBDataSet.Tables("ALNETO_VENDOR").Columns("ACCOUNT-NO").ReadOnly = True
                            txt_account_no.Text = Gridvalues
                            txt_account_no.Focus()
                            If Not BackgroundWorkerStart.IsBusy Then BackgroundWorkerStart.RunWorkerAsync()
                        Case "Factors"
                            txt_factor_no.Text = Gridvalues
                            txt_factor_no.Focus()
                        Case "Business Contact"
                            A6910F011.GetBusinessContact(Gridvalues)
                    End Select

                ' Both the customer and factor lists (suffix 6) fill the factor number, and its
                ' TextChanged handler then looks up the name.
                Case "GetCustomerList|0|0|6", "GetVendorList|0|0|6"
                    txt_factor_no.Text = Gridvalues
                    txt_factor_no.Focus()
                Case "ACCOUNT TYPES|0|0|0"
                    ' Writing the code raises txt_AccountType_TextChanged, which shows its
                    ' description.
                    txt_AccountType.Text = Gridvalues
                    txt_AccountType.Focus()

            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Grid DoubleClick error")
        End Try

    End Sub

    Private Sub txt_processCode_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_processCode.ButtonClick
        uiPanelInfo.Text = "Process Codes TABLE PL"
        UserControlInfoGrid2.ProgramName = "TELRENOR.NET"
        UserControlInfoGrid2.WhatToList = "TABLE PL|0|0|0"
        UserControlInfoGrid2.LoadPanelInfo()
        uiPanelInfo.Closed = False
    End Sub

    Private Sub uiPanelInfo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiPanelInfo.VisibleChanged
        ' The form widens by the grid's width when the panel opens and narrows by the same amount
        ' when it closes, so the edit area keeps its size.
        Select Case uiPanelInfo.Closed
            Case False
                Me.Width = Me.Width + UserControlInfoGrid2.Width
            Case True
                Me.Width = Me.Width - UserControlInfoGrid2.Width
        End Select
    End Sub

    Private Sub txt_terms_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_terms.ButtonClick
        uiPanelInfo.Text = "Terms TABLE 03"
        UserControlInfoGrid2.ProgramName = "TELRENOR.NET"
        UserControlInfoGrid2.WhatToList = "TABLE 03|0|0|0"
        UserControlInfoGrid2.LoadPanelInfo()
        uiPanelInfo.Closed = False
    End Sub

    ''' <summary>
    ''' Also handles the toolbar Open button, and both show the vendor list titled "Business
    ''' Contacts", which GridDoubleClick routes to the account search.
    ''' </summary>
    Private Sub txt_account_no_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_account_no.ButtonClick, OpenToolStripButton.Click
        uiPanelInfo.Text = "Business Contacts"
        UserControlInfoGrid2.ProgramName = "TELRENOR.NET"
        UserControlInfoGrid2.WhatToList = "GetVendorList|0|0|0"
        UserControlInfoGrid2.LoadPanelInfo()
        uiPanelInfo.Closed = False
    End Sub

    Private Sub txt_factor_no_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_factor_no.ButtonClick
        ' TELRENOR.NET is the default and is replaced only for buyers. The title set here is not
        ' used for routing, because GridDoubleClick matches the "|0|0|6" lists by WhatToList
        ' alone.
        UserControlInfoGrid2.ProgramName = "TELRENOR.NET"
        Select Case txt_AccountType.Text.Trim
            Case "BY"
                ' The buyer list uses the ".NET" program name rather than "TELRENOR.NET".
                UserControlInfoGrid2.ProgramName = ".NET"
                uiPanelInfo.Text = "Customers"
                UserControlInfoGrid2.WhatToList = "GetCustomerList|0|0|6"
            Case Else
                uiPanelInfo.Text = "Factors"
                UserControlInfoGrid2.WhatToList = "GetVendorList|0|0|6"
        End Select

        UserControlInfoGrid2.LoadPanelInfo()
        uiPanelInfo.Closed = False
    End Sub

    Private Sub txt_AccountType_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_AccountType.ButtonClick
        uiPanelInfo.Text = "Account Types"
        UserControlInfoGrid2.ProgramName = ".NET"
        UserControlInfoGrid2.WhatToList = "ACCOUNT TYPES|0|0|0"
        UserControlInfoGrid2.LoadPanelInfo()
        uiPanelInfo.Closed = False
    End Sub

    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function

    Private Sub ALNETO_VENDORBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALNETO_VENDORBindingNavigatorSaveItem.Click
        ' Moving focus to the account box raises Validating on the control being left, so its
        ' checks run before the save.
        txt_account_no.Focus()
        Me.Cursor = Cursors.WaitCursor
        Try
            If Me.Validate Then
                Me.ALNETO_VENDORBindingSource.EndEdit()
                Me.DALREREL_Import_BusinessContactsBindingSource.EndEdit()
                If Me.PUBDataSet.HasChanges Then
                    ' The worker is started only when ending the edits produced changes.
                    ' RunWorkerAsync throws if the worker is still busy, and the Catch reports
                    ' that.
                    BackgroundWorkerODBC.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ALNETO_VENDOR Binding Navigator Save Click error")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the pending rows to the host before the SQL copy, using the progress bar and status
    ''' text to show how far it has got.
    ''' </summary>
    Private Sub ProcessTable()
        UiStatusBar1.Panels(1).Text = "Processing..."
        UiStatusBar1.Panels(0).ProgressBarValue = 0
        ' DoEvents lets the status text repaint before the long host work begins.
        Application.DoEvents()
        If Me.PUBDataSet.HasChanges Then
            Dim committed As Boolean = False
            Using cn As OdbcConnection = New OdbcConnection(Profiler.ODBCConnection)
                ' The single command carries the transaction, and each Process... method is given
                ' cm, so inserts, updates and deletes all share one commit.
                Dim cm As OdbcCommand = New OdbcCommand()
                Try
                    cn.Open()
                    Dim OdbcTrans As OdbcTransaction = cn.BeginTransaction
                    cm.Connection = cn
                    cm.Transaction = OdbcTrans
                    ' Added rows are sent first, then modified rows, then deleted rows, each step
                    ' only when rows in that state exist.
                    If Me.PUBDataSet.HasChanges(DataRowState.Added) Then
                        ProcessALNETOInsertedValues(cm)
                    End If
                    If Me.PUBDataSet.HasChanges(DataRowState.Modified) Then
                        ProcessALNETOChanges(cm)
                    End If
                    If Me.PUBDataSet.HasChanges(DataRowState.Deleted) Then
                        ProcessALNETODeletes(cm)
                    End If
                    UiStatusBar1.Panels(1).Text = "Committing Changes"
                    Application.DoEvents()
                    OdbcTrans.Commit()
                    committed = True
                    Application.DoEvents()
                Catch ex As Exception
                    ' After a failure committed stays False, and leaving the Using block disposes
                    ' the connection without a commit.
                    MsgBox(ex.Message)
                End Try
            End Using
            Try
                ' The value is 100 divided by the number of changed rows in the first table, then
                ' by 4. For 5 rows that is 100 / 5 / 4 = 5. GetChanges returns Nothing when that
                ' table has no changes, the call then throws, and the value falls back to 1.
                progressvalue = CInt(100 / Me.PUBDataSet.Tables(0).GetChanges.Rows.Count / 4)
            Catch ex As Exception
                progressvalue = 1
            End Try
            ' The SQL copy is written only when the host committed: after a host error the
            ' disposed connection rolls the host work back and the changes stay pending.
            If committed Then
                ' Both tables are written through their table adapters. AcceptChanges then marks
                ' every row unchanged, and Clear empties the dataset, so the next edit begins with
                ' a fresh search.
                ALNETO_VENDORTableAdapter.Update(Me.PUBDataSet.ALNETO_VENDOR)
                DALREREL_Import_BusinessContactsTableAdapter.Update(Me.PUBDataSet.DALREREL_Import_BusinessContacts)
                Me.PUBDataSet.AcceptChanges()
                Me.PUBDataSet.Clear()
            End If
        End If
        ' The progress panel is hidden and "Finished Processing" shown whether or not anything was
        ' committed.
        UiStatusBar1.Panels(0).Visible = False
        UiStatusBar1.Panels(1).Text = "Finished Processing"
    End Sub
    Private Sub ConnectOdbc()
        UiStatusBar1.Panels(1).Text = "Connecting to HP..."
        Application.DoEvents()
        ' Only "ODBCse" and "Minisoft" set a connection string and call ConnectHP; for any other
        ' HPODBCType value nothing is connected.
        Select Case Profiler.HPODBCType
            Case "ODBCse"
                ' The DSN name is fixed text followed by the trimmed company code, so company "01"
                ' gives "AMS200001".
                RBSODBC.ConnectionString = "DSN=AMS2000" & Profiler.CurrentCompany.Trim & ";"
                RBSODBC.ConnectHP()
            Case "Minisoft"
                ' The driver string lists the host databases and takes the server address, user,
                ' group and account names and their passwords from Profiler.
                RBSODBC.ConnectionString = "DRIVER=HP3000 Data Access Driver;2" & _
                    "DriverTable=;" & _
                    "Database0=AMS2,TWO,N,4;" & _
                      "Database1=AMSAUX,TWO,N,4;" & _
                      "Database2=NABASE.PUB,TWO,N,4;" & _
                      "Database3=EDI,TWO,N,4;" & _
                      "Database4=EDP,TWO,N,4;" & _
                      "Database5=DALREREL,TWO,N,4;2" & _
                      "HostTable=;Server=" & Profiler.HPIPAddress & ";Server Port=30006;Jobname=MSJOB;" & _
                      "User=" & Profiler.HPUser & ";" & _
                      "User Password=" & Profiler.HPUserPass & " ;" & _
                      "Group=" & Profiler.HPGroup & ";" & _
                      "Group Password=" & Profiler.HPGroupPass & ";" & _
                      "Account=" & Profiler.HPAccount & ";" & _
                      "Account Password=" & Profiler.HPAccountPass

                RBSODBC.ConnectHP()

        End Select

    End Sub
    ''' <summary>
    ''' Reports the connection on the status bar only; no data is touched here.
    ''' </summary>
    Private Sub ConnectedToOdbc()
        UiStatusBar1.Panels(1).Text = "Connected to HP...Begin Work"
        Application.DoEvents()
        Application.DoEvents()
    End Sub

    Private Sub CantConnectToODBC()
        MsgBox("Could not connect to HP3000." & vbLf & _
            "Make sure the ODBC listener is running." & vbLf & _
            "If not sure then contact LANRERO. ", MsgBoxStyle.Critical, "ODBC Connection Problem")
        ' CancelAsync only requests cancellation of the save worker; it does not stop the worker
        ' itself.
        BackgroundWorkerODBC.CancelAsync()
        ' Close runs VBFORM_FormClosing, which refuses to close while ProcessFinished is False.
        Me.Close()
    End Sub
End Class
