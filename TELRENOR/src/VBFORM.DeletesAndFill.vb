Imports System.Data.SqlClient
Imports SyleVio.SQL
Imports System.Data.Odbc
Imports ZenvoMex.Profiler
Imports SelmeZo.WinForms.ExControls

Partial Public Class VBFORM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GetChanges copies the deleted rows. RejectChanges on the copy makes them Unchanged so their
    ''' values can be read, while the dataset's own rows stay Deleted for the later adapter Update.
    ''' </summary>
    Private Sub ProcessALNETODeletes(ByVal command As OdbcCommand)
        Dim DR As DataRow
        Dim DT As DataTable
        UiStatusBar1.Panels(1).Text = "Processing Deletes..."
        Application.DoEvents()

        DT = Me.PUBDataSet.Tables("ALNETO_VENDOR").GetChanges(DataRowState.Deleted)
        DT.RejectChanges()
        For Each DR In DT.Rows
            ' The host record location is matched as text: "+" and 19 digits, so 42 becomes
            ' "+0000000000000000042".
            command.CommandText = " DELETE FROM ALNETO.VENDOR WHERE RECORD_LOC='" & Format(DR("RECORD-LOC"), "+000000000000000000#") & "'"
            Application.DoEvents()
            command.ExecuteNonQuery()
            Application.DoEvents()
            UpdateProgress()
            Application.DoEvents()
            ' The vendor type picks the AMS2 table prefix: M gives 34, C gives 12, VA gives VS,
            ' and AG, PE and PS use their own code. M and C are skipped when
            ' CheckForAMS2Option(2175) returns True. Any other type removes only the vendor
            ' record.
            Select Case DR("VENDOR-TYPE").ToString.Trim
                Case "M"
                    If MOD_Global.RBSSQL.CheckForAMS2Option(2175) Then Exit Select
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, DR, "34")
                Case "C"
                    If MOD_Global.RBSSQL.CheckForAMS2Option(2175) Then Exit Select
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, DR, "12")
                Case "AG"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, DR, "AG")
                Case "PE"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, DR, "PE")
                Case "PS"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, DR, "PS")
                Case "VA"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, DR, "VS")
            End Select
            UpdateProgress()
        Next
        UiStatusBar1.Panels(1).Text = "Done Processing Deletes..."
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Deletes every AMS2_TABLE row whose TABLE-KEY is the prefix followed by the account, for
    ''' example "34" and "A100" give "34A100". Each row is deleted on the host by its record
    ''' location, then in the SQL copy.
    ''' </summary>
    Private Sub DELETE_AMS2_TABLE(ByVal command As OdbcCommand, ByRef row As DataRow, ByVal TABLE_NO As String)
        Dim DR2 As SqlDataReader
        UiStatusBar1.Panels(1).Text = "Processing Deletes on HP Table " & TABLE_NO.Trim & " ..."
        Application.DoEvents()
        DR2 = GetDataReader("SELECT * FROM AMS2_TABLE WHERE [TABLE-KEY]='" & padQuotes(TABLE_NO.Trim & row("ACCOUNT-NO").ToString.Trim) & "'", ZenvoMex.Profiler.SQLConnection)
        While DR2.Read
            ' Column index 4 of the SQL row supplies the record location for both deletes.
            command.CommandText = " DELETE FROM AMS2.TABLE WHERE RECORD_LOC='" & Format(DR2.GetValue(4), "+000000000000000000#") & "'"
            Application.DoEvents()
            command.ExecuteNonQuery()
            Application.DoEvents()
            MOD_Global.RBSSQL.DBupdate(" DELETE FROM AMS2_TABLE WHERE [RECORD-LOC]=" & DR2.GetValue(4), ZenvoMex.Profiler.SQLConnection)
            Application.DoEvents()
        End While
        DR2.Close()
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Doubles each single quote, so O'NEIL becomes O''NEIL and stays inside a SQL literal.
    ''' </summary>
    Private Function padQuotes(ByVal instring As String) As String
        Dim ct As Integer
        Dim outtext As String = ""
        For ct = 1 To Len(instring)
            outtext = outtext & Mid(instring, ct, 1)
            If Mid(instring, ct, 1) = "'" Then
                outtext = outtext & Mid(instring, ct, 1)
            End If
        Next
        Return outtext
    End Function
    Private Sub BackgroundWorkerODBC_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerODBC.DoWork
        ' While ProcessFinished is False, FormClosing refuses to close the form.
        ProcessFinished = False
        ProcessTable()
    End Sub
    Private Sub BackgroundWorkerODBC_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerODBC.RunWorkerCompleted
        ProcessFinished = True
        BindingNavigatorAddNewItem.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BackgroundWorkerStart_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerStart.DoWork
    End Sub
    ''' <summary>
    ''' DoWork is empty, so this handler does the real work: it loads the dataset for the account
    ''' now in txt_account_no.
    ''' </summary>
    Private Sub BackgroundWorkerStart_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerStart.RunWorkerCompleted
        FillUPDataset()
    End Sub
    ''' <summary>
    ''' SqlException number 53 shows the SQL settings dialog and retries the whole load. Any other
    ''' SqlException stops the loading and still runs GetTasks. A non-SQL exception leaves without
    ''' GetTasks or enabling the navigator.
    ''' </summary>
    Private Sub FillUPDataset()
        Me.Cursor = Cursors.WaitCursor
        Do
            Try
                ' Each adapter gets its own new connection built from the PUB connection string.
                DALREREL_Import_BusinessContactsTableAdapter.Connection = New SqlConnection(SQLConnectionStringPUB)
                DALREREL_Import_BusinessContactsTableAdapter.Fill(Me.PUBDataSet.DALREREL_Import_BusinessContacts)
                GetStatusesTableAdapter.Connection = New SqlConnection(SQLConnectionStringPUB)
                GetStatusesTableAdapter.Fill(Me.PUBDataSet1.GetStatuses)
                ALNETO_VENDORTableAdapter.Connection = New SqlConnection(SQLConnectionStringPUB)
                ' Only the rows for the trimmed account in the box are loaded.
                ALNETO_VENDORTableAdapter.Fill(Me.PUBDataSet.ALNETO_VENDOR, txt_account_no.Text.Trim)
                CountriesFlagTableAdapter.Connection = New SqlConnection(SQLConnectionStringPUB)
                CountriesFlagTableAdapter.Fill(Me.PUBDataSet.CountriesFlag)
                CountryMultiColumnCombo.SetDataBinding(Me.PUBDataSet, "CountriesFlag")
                GetStatusesTableAdapter.Connection = New SqlConnection(SQLConnectionStringPUB)
                GetStatusesTableAdapter.Fill(Me.PUBDataSet1.GetStatuses)
            Catch sqlEx As SqlException
                MsgBox(sqlEx.Message)
                Select Case sqlEx.Number
                    Case 53
                        MsgBox("The SQL Server Settings are incorrect." & vbLf & "Please correct the following settings." & vbLf & "If you need further assistance, please contact your network administrator.", MsgBoxStyle.Critical, "SQL Settings Error")
                        Dim frmSQL As New ZenvoMex.frmSQLSetup
                        frmSQL.ShowDialog()
                        Continue Do
                End Select
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            Exit Do
        Loop
        GetTasks()
        ALNETO_VENDORBindingNavigator.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub UpdateProgress()
    End Sub
    Protected Sub EnableTaskTab()
        uiPanelTask.Enabled = True
    End Sub
    Private Sub GetTasks()
        ' The project name is "TELRENOR" followed by the account, so "A100" gives "TELRENORA100".
        TaskGrid1.ProjectName = "TELRENOR" & txt_account_no.Text.Trim
        ' Removing the handler before adding it keeps a single subscription, however often
        ' GetTasks runs.
        RemoveHandler TaskGrid1.TasksRetrieved, AddressOf EnableTaskTab
        AddHandler TaskGrid1.TasksRetrieved, AddressOf EnableTaskTab
        TaskGrid1.GetTasks()
    End Sub

End Class
