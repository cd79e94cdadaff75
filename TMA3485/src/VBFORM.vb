Imports System.ComponentModel
Imports System.Threading
Imports ZenvoMex
Imports AltaTec

Public Class VBFORM

    Private Sub VBFORM_FormClosed(ByVal sender As Object, ByVal e As _
        System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Close Visual FoxPro obejcts
        RBSODBC.CloseHP()

    End Sub

    Private Sub VBFORM_FormClosing(ByVal sender As Object, ByVal e As _
        System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        'Adds row in the  table
        If Me.Validate Then
            ' Commits the pending edit into the dataset so HasChanges below can see it.
            Me.DALREREL_Import_AgreementBindingSource.EndEdit()

        End If

        'Ask the user to save anything not yet saved before exiting
        If TMADataset.HasChanges() Then
            If MsgBox("You haven't saved your changes. Are you sure you want to exit?", MsgBoxStyle.YesNo, "TELRENOR-Business Contacts") = MsgBoxResult.No Then
                ' Cancelling keeps the form open; answering Yes closes and drops the unsaved rows.
                e.Cancel = True
            End If
        End If

    End Sub

    'Populates the Program tab of Info table with data from the database
    Private Sub vbform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DALREREL_Import_AgreementTableAdapter.Connection = New SqlClient.SqlConnection(Profiler.SQLConnection)
            Me.DALREREL_Import_AgreementTableAdapter.Fill(Me.TMADataset.DALREREL_Import_Agreement)
        Catch ex As Exception
            ' The worker's completed handler fills again and offers the settings dialog.
        End Try

        Me.Text = Profiler.CurrentCatalog.Trim & "-Contract Terms Of Agreement"

        'Assign current user and loged on server to status bar
        Me.UiStatusBar1.Panels.Item(2).Text = "Welcome " & Profiler.FullName
        ' Panel 0 is the hidden progress bar used by UpdateProgress.
        Me.UiStatusBar1.Panels.Item(1).Text = "Contract Terms of Agreement " & Profiler.CurrentCompany.Trim & "-" & Profiler.CompanyName.Trim

        'Start a background worker to establish a connection with Visual FoxPro
        BackgroundWorkerODBC.RunWorkerAsync()

        'disable tables and panels
        DALREREL_Import_AgreementBindingNavigator.Enabled = False
        ' Mono's bindings would write an unchanged text on every focus change and mark the row as
        ' modified: they wait for Validate, which writes a changed text (ZenvoMex.ValidateActiveControl).
        HOUSETextBox.DataBindings("Text").DataSourceUpdateMode = DataSourceUpdateMode.Never
        AgreementTextBox.DataBindings("Text").DataSourceUpdateMode = DataSourceUpdateMode.Never

        'Set form key preview to enabled to capture shortcuts for save and help
        Me.KeyPreview = True

        Me.uiPanelInfo.Closed = True
    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'If user selects tasks and changes the record, update the tasks
        If Me.BindingNavigatorPositionItem.Text > "0" Then
            GetTasks()
        End If
    End Sub

    Private Sub uiPanelInfo_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiPanelInfo.VisibleChanged
        If Me.uiPanelInfo.Closed = False Then
            'if open show info...widen form
            Me.Width = Me.Width + Me.UserControlInfoGrid2.Width
        ElseIf Me.uiPanelInfo.Closed = True Then
            'info tab closed..nothing showed in tab
            Me.Width = Me.Width - Me.UserControlInfoGrid2.Width
        End If
    End Sub

    'This event is raised when working with Visual Foxpro in a background thread
    Private Sub BackgroundWorkerODBC_DoWork(ByVal sender As Object, _
    ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerODBC.DoWork

    End Sub
    'This event is raised when the Working thread is completed
    'Thus allowing this thread to find all the controls and populate
    'them
    Private Sub BackgroundWorkerODBC_RunWorkerCompleted(ByVal sender As Object, _
        ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles _
        BackgroundWorkerODBC.RunWorkerCompleted

' Only error number 53 opens the settings dialog and jumps back here to retry, with no retry
' limit; the form stays in this handler until Fill succeeds or a different error occurs.
restart:
        Try
            ' The connection is rebuilt from Profiler.SQLConnection on each pass, so settings
            ' changed in the dialog take effect on the retry.
            Me.DALREREL_Import_AgreementTableAdapter.Connection = New SqlClient.SqlConnection(Profiler.SQLConnection)
            Me.DALREREL_Import_AgreementTableAdapter.Fill(Me.TMADataset.DALREREL_Import_Agreement)
        Catch ex As SqlClient.SqlException
            ' Any SqlException other than 53 is only shown, and the code after the Try still runs
            ' and enables the navigator.
            MsgBox(ex.Message, , Nothing)
            If ex.Number = 53 Then
                MsgBox("The SQL Server Settings are incorrect." & vbLf & _
                       "Please correct the following settings." & vbLf & _
                       "If you need further assistance, please contact your network administrator.", MsgBoxStyle.Critical, "SQL Settings Error")
                Dim frmSQLSetup1 As New ZenvoMex.frmSQLSetup
                frmSQLSetup1.ShowDialog()
                GoTo restart
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , Nothing)
            Exit Sub
        End Try


        'Retrieve Task for this program
        GetTasks()

        'Fetch  records
        Me.DALREREL_Import_AgreementBindingNavigator.Enabled = True

    End Sub

    'Will show the users the progress
    Private Sub UpdateProgress()

        'validate underlying info to avoid screen blackout
        Me.Validate()
        'Set the value updating the progress bar with the global variable progeress value

        If Me.UiStatusBar1.Panels(0).ProgressBarValue + progressvalue < 100 Then
            ' The bar wraps to 0 once the sum would reach 100, e.g. 90 + 15 gives 0, not 105.
            Me.UiStatusBar1.Panels(0).ProgressBarValue += progressvalue
        Else
            Me.UiStatusBar1.Panels(0).ProgressBarValue = 0
        End If

        'Give a chance to update UI
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Protected Sub EnableTaskTab()
        Me.uiPanelTask.Enabled = True
    End Sub
    Private Sub GetTasks()
        'Populate the tasks for this program
        Me.TaskGrid1.ProjectName = "TMA3485"
        'Add a handler for Tasks retrieved event
        AddHandler TaskGrid1.TasksRetrieved, AddressOf EnableTaskTab
        Me.TaskGrid1.GetTasks()

    End Sub

    'Pads a character with another e.g. pad single quotes with a previous single quote
    Private Function padQuotes(ByVal instring As String) As String
        Dim tempString As String = ""
        Dim origString As String = instring
        Dim ctr As Integer
        For ctr = 1 To Len(origString)
            tempString = tempString & Mid(origString, ctr, 1)
            If Mid(origString, ctr, 1) = Chr(39) Then
                tempString = tempString & Mid(origString, ctr, 1)
            End If
        Next ctr
        Return tempString


    End Function

    ' Mono's BindingSource.AddNew (the navigator's Add new) leaves the position on the old row;
    ' .NET moves it to the new row, where the user types.
    Private Sub DALREREL_Import_AgreementBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DALREREL_Import_AgreementBindingSource.ListChanged
        If e.ListChangedType = ListChangedType.ItemAdded AndAlso CType(DALREREL_Import_AgreementBindingSource(e.NewIndex), DataRowView).IsNew Then
            DALREREL_Import_AgreementBindingSource.Position = e.NewIndex
        End If
    End Sub

    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function

    Private Sub DALREREL_Import_AgreementBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DALREREL_Import_AgreementBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must come first so the value still in the text box reaches the row
        ' before Update sends it.
        Me.Validate()
        Me.DALREREL_Import_AgreementBindingSource.EndEdit()
        Me.DALREREL_Import_AgreementTableAdapter.Update(Me.TMADataset.DALREREL_Import_Agreement)

    End Sub
End Class
