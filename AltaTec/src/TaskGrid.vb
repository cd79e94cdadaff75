' Shows a project's tasks, or the logged-on user's tasks, in a GridEX grid and lets the user add,
' edit, delete, filter and print them. GetTasks, GetUsersTasks and NewTask set the UsersTasks mode
' and call FillupProject. That lookup turns a name into Project_ID through ViewProject, or through
' AddProject and ViewAddProject when no project row comes back. Project mode then loads that
' project's tasks; user mode loads the user's list through one of two procedures chosen by
' IsAssignedTo. Each load rebinds the grid on the UI thread and raises TasksRetrieved. Add, edit
' and delete actions reload the same way, and in user mode they raise TaskUpdated first.
Imports SyleVio
Imports ZenvoMex
Imports Janus.Windows.GridEX
Imports System.ComponentModel
Imports System.Threading


Public Class TaskGrid
    Inherits System.Windows.Forms.UserControl

    Private Project_Name As String
    Private Project_ID As Integer
    ''' <summary>
    ''' Supplies the connection string, the user ID and the full name used in every query below.
    ''' </summary>
    Private Profile As New ZenvoMex.Profiler

    Private RBSSQLThread As Thread
    ''' <summary>
    ''' Replaced by a new instance for each project lookup or insert, so handlers are attached only
    ''' to that request's object.
    ''' </summary>
    Private RBSSQL As ClassSQL
    ''' <summary>
    ''' Holds the last task result so the parameterless Rebind methods, which may be called through
    ''' Invoke, can reach it.
    ''' </summary>
    Private DTSTasks As DataSet
    Private TableTasks As String
    ''' <summary>
    ''' Mode flag. False shows one project's tasks and True shows the user's list across projects;
    ''' reloads, edits and printing branch on it.
    ''' </summary>
    Private UsersTasks As Boolean
    ''' <summary>
    ''' Chooses the user-mode query: False runs GetTaskCreatedBY and True runs GetTaskCalendar.
    ''' </summary>
    Public IsAssignedTo As Boolean
    ''' <summary>
    ''' Set by NewTask: the add form opens once the project lookup has given Project_ID.
    ''' </summary>
    Private NewTaskPending As Boolean


    <Category("LANRERO")> _
    <DefaultValue("ProgramKeyItem")> _
    <Description("The Project Identification for Tasks.Use the Program Number like A6150 and Key Item like Fabric Color.")> _
    Public Property ProjectName() As String
        Get
            Return Project_Name

        End Get
        Set(ByVal Value As String)
            Project_Name = Value
        End Set
    End Property

    <Category("LANRERO")> _
    <DefaultValue("ProjectKey")> _
    <Description("Retrieves all the Tasks for The Project Name Specified")> _
    Public Sub GetTasks()
        ' A Nothing, empty or single-space name fails this string comparison, so no lookup or grid
        ' clear happens.
        If Project_Name > " " Then
            GridEXTask.ClearStructure()
            UsersTasks = False
            FillupProject()

        End If

    End Sub

    <Category("LANRERO")> _
    <DefaultValue("GetUsersTask")> _
    <Description("Get all the Tasks for the logged on user.Set IsAssignedTo.True=Tasked assigned to user. False Task modified by user.")> _
    Public Sub GetUsersTasks()
        ' Runs the user's project lookup and then the user's task list; only the second fills the
        ' grid, because ViewProject skips FillUpTasks in user mode.
        If Profiler.FullName > " " Then          'Make sure they are logged in first
            GridEXTask.ClearStructure()
            UsersTasks = True
            FillupProject()
            FillUpUsersTasks()
        End If
    End Sub

    <Category("LANRERO")> _
   <DefaultValue("FindUsersTask")> _
   <Description("Find the logged on users tasks by the date Specified.")> _
   Public Sub FindUsersTasks(ByVal DueDate As DateTime)
        ' FindAll marks rows whose DateDue is on or after DueDate; an empty grid is skipped.
        If GridEXTask.RecordCount > 0 Then

            GridEXTask.FindAll(GridEXTask.RootTable.Columns("DateDue"), ConditionOperator.GreaterThanOrEqualTo, DueDate)
        End If
    End Sub

    <Category("LANRERO")> _
    <DefaultValue("Change a Task")> _
    <Description("Find the task specified and edit it.")> _
    Public Sub ChangeTask(ByVal tid As Integer)
        ' Forcing user mode means a save from the form makes ReviewTasks raise TaskUpdated and
        ' reload the user's list, not one project.
        Dim f As New EditTaskForm
        AddHandler f.TaskAdded, New EditTaskForm.TaskAddedEventHandler(AddressOf ReviewTasks)
        UsersTasks = True
        ' The GetValue reads below take the grid's current row, so they depend on this Find having
        ' moved it to the row whose column 0 equals tid.
        GridEXTask.Find(GridEXTask.RootTable.Columns(0), ConditionOperator.Equal, tid, 0, 1)
        f.ProjectID = CInt(GridEXTask.GetValue(1))
        f.TaskID = CInt(GridEXTask.GetValue(0))
        f.ProjectName = CStr(GridEXTask.GetValue("ProjectName"))
        f.ShowDialog(Me)
    End Sub

    <Category("LANRERO")> _
    <DefaultValue("Add Task")> _
    <Description("Add a new users task.")> _
    Public Sub NewTask()
        ' The add form needs Project_ID, which exists only after the asynchronous lookup, so the
        ' flag defers opening it to ViewProject or ViewAddProject.
        UsersTasks = True
        NewTaskPending = True
        FillupProject()
        

    End Sub

    ''' <summary>
    ''' Starts a project lookup whose result arrives through DBGetComplete (ViewProject) or
    ''' NoDataRetrieved (AddProject).
    ''' </summary>
    Private Sub FillupProject()

        RBSSQL = New ClassSQL
        AddHandler RBSSQL.DBGetComplete, AddressOf ViewProject
        AddHandler RBSSQL.NoDataRetrieved, AddressOf AddProject
        Select Case UsersTasks
            Case False

                ' Doubling single quotes keeps the name inside the SQL literal, for example Blue's
                ' Fabric becomes 'Blue''s Fabric'.
                RBSSQL.dbget("EXEC GetProject '" & Replace(Project_Name, "'", "''") & "'", Profile.SQLConnectionStringPUB, "Project")
            Case True
                ' In user mode the user's full name is the project key, so each user gets a
                ' personal project for new tasks.
                RBSSQL.dbget("EXEC GetProject '" & Replace(Profile.FullName, "'", "''") & "'", Profile.SQLConnectionStringPUB, "Project")
        End Select


    End Sub


    Protected Sub ViewProject(ByVal PDTS As DataSet, ByVal PTable As String)

        ' The first cell of the first row is taken as the project ID. A result with no tables, or
        ' a null first cell, ends the chain with no grid load and no pending form.
        If PDTS.Tables.Count > 0 Then
            If PDTS.Tables(0).Rows.Count > 0 Then
                If Not IsDBNull(PDTS.Tables(0).Rows(0).Item(0)) Then
                    Project_ID = CInt(PDTS.Tables(0).Rows(0).Item(0))
                    ' In user mode the project only gives Project_ID; the grid keeps the user's list.
                    If UsersTasks = False Then FillUpTasks(Project_ID)
                    ' Runs after the task load is started, so the add form opens with Project_ID
                    ' already set.
                    If NewTaskPending Then OpenNewTask()
                End If
            Else
                ' An empty table is handled like NoDataRetrieved: the project is created.
                AddProject("Project")
            End If
        End If
    End Sub

    Protected Sub AddProject(ByVal dtable As String)
        RBSSQL = New ClassSQL
        AddHandler RBSSQL.DBGetComplete, AddressOf ViewAddProject
        ' The project is made under the name FillupProject looked up: the user's full name in user mode.
        Dim Name As String = If(UsersTasks, Profile.FullName, Project_Name)
        ' The same escaped name is passed as both procedure arguments.
        RBSSQL.dbget("EXEC InsertProject '" & Replace(Name, "'", "''") & "','" & Replace(Name, "'", "''") & "'", Profile.SQLConnectionStringPUB, "Project")

    End Sub
    ''' <summary>
    ''' Mirrors ViewProject for the insert result: the first cell of the first row becomes
    ''' Project_ID.
    ''' </summary>
    Protected Sub ViewAddProject(ByVal PDTS As DataSet, ByVal PTable As String)
        If PDTS.Tables.Count > 0 Then
            If PDTS.Tables(0).Rows.Count > 0 Then
                If Not IsDBNull(PDTS.Tables(0).Rows(0).Item(0)) Then
                    Project_ID = CInt(PDTS.Tables(0).Rows(0).Item(0))

                    If UsersTasks = False Then
                        FillUpTasks(Project_ID)

                    End If
                    If NewTaskPending Then OpenNewTask()
                End If
            Else
                ' Reached when the insert returns an empty table; Project_ID keeps its earlier
                ' value.
                MsgBox("Couldn't Add the Project")
            End If

        End If
    End Sub

    Private Sub FillUpTasks(ByVal ProjID As Integer)
        Dim TaskSQL As New ClassSQL
        AddHandler TaskSQL.DBGetComplete, AddressOf ViewTasks
        AddHandler TaskSQL.NoDataRetrieved, AddressOf NoTasks
        ' The integer is appended unquoted, for example 42 gives EXEC GetTasks 42.
        TaskSQL.dbget("EXEC GetTasks " & ProjID, Profile.SQLConnectionStringPUB, "Tasks")

    End Sub

    Public Event TasksRetrieved()
    ''' <summary>
    ''' The result callback may arrive off the UI thread, so the grid is rebound directly only when
    ''' no Invoke is required.
    ''' </summary>
    Protected Sub ViewTasks(ByVal TDTS As DataSet, ByVal TTable As String)
        DTSTasks = TDTS
        TableTasks = TTable
        If Not GridEXTask.InvokeRequired Then
            RebindTasksGrid()
        Else
            Dim dlg As New MethodInvoker(AddressOf RebindTasksGrid)
            GridEXTask.Invoke(dlg)
        End If

    End Sub
    Protected Sub RebindTasksGrid()
        ' RetrieveStructure rebuilds the columns from the bound table, so the hiding, captions and
        ' image column below must come after it or they would be lost.
        GridEXTask.SetDataBinding(DTSTasks, TableTasks)
        GridEXTask.RetrieveStructure()
        GridEXTask.SelectedFormatStyle.BackColor = Color.DodgerBlue
        GridEXTask.GroupByBoxVisible = False
        GridEXTask.GroupByBoxFormatStyle.BackColor = Color.SlateGray
        GridEXTask.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 177, 182, 199)
        GridEXTask.GroupByBoxInfoFormatStyle.ForeColor = Color.SlateGray
        GridEXTask.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        GridEXTask.GroupRowFormatStyle.BackColor = Color.SlateGray
        GridEXTask.GroupRowFormatStyle.ForeColor = Color.Yellow
        GridEXTask.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
        GridEXTask.AlternatingRowFormatStyle.BackColor = Color.AliceBlue
        GridEXTask.AlternatingColors = True
        ' Column setup runs only when rows exist, because the named columns are configured only
        ' then.
        If DTSTasks.Tables(0).Rows.Count > 0 Then
            GridEXTask.RowFormatStyle.ForeColor = Color.Black

            GridEXTask.RootTable.Columns("TaskID").Visible = False
            GridEXTask.RootTable.Columns("ProjectID").Visible = False
            GridEXTask.RootTable.Columns("ModifiedBy").Visible = False
            GridEXTask.RootTable.Columns("ModifiedByText").Visible = False
            GridEXTask.RootTable.Columns("AssignedTo").Visible = False
            GridEXTask.RootTable.Columns("PriorityID").Visible = False
            GridEXTask.RootTable.Columns("StatusID").Visible = False
            GridEXTask.RootTable.Columns("TaskDescription").Visible = False
            GridEXTask.RootTable.Columns("DateModified").Visible = False
            GridEXTask.RootTable.Columns("DateCreated").Visible = False
            GridEXTask.RootTable.Columns("IsDeleted").Visible = False
            GridEXTask.RootTable.Columns("AssignedTo").Visible = False

            GridEXTask.RootTable.Columns("TaskSummary").Caption = "Task"
            GridEXTask.RootTable.Columns("AssignedToText").Caption = "Assigned To"
            GridEXTask.RootTable.Columns("DateDue").Caption = "Due Date"
            GridEXTask.RootTable.Columns("PriorityText").Caption = "Priority"
            GridEXTask.RootTable.Columns("StatusText").Caption = "Status"

            ' Adds an unbound image column and moves it to the front as a row icon; the
            ' empty-space caption keeps its header blank.
            GridEXTask.RootTable.Columns.Add("Task", ColumnType.Image)
            GridEXTask.RootTable.Columns("Task").ImageIndex = 0
            GridEXTask.RootTable.Columns("Task").Position = 0
            GridEXTask.RootTable.Columns("Task").Caption = " "
            GridEXTask.RootTable.Columns("Task").HeaderImageIndex = 2
            GridEXTask.ColumnAutoResize = True
        End If
        GridEXTask.CellSelectionMode = CellSelectionMode.None
        ' With rows, the detail panel is filled from the current row after binding; with none the
        ' grid is hidden and the labels keep their old text.
        If DTSTasks.Tables(0).Rows.Count > 0 Then
            GridEXTask.AutoSizeColumns()
            GridEXTask.Visible = True
            txtTaskDescription.Text = CStr(GridEXTask.GetValue(5))
            lbl_AssignedTo.Text = CStr(GridEXTask.GetValue("AssignedToText"))
            lbl_modifiedBy.Text = CStr(GridEXTask.GetValue("ModifiedByText"))
            Lbl_ModDate.Text = CStr(GridEXTask.GetValue("DateModified"))
            lbl_Created.Text = CStr(GridEXTask.GetValue("DateCreated"))
        Else
            GridEXTask.Visible = False
        End If
        
        ' Lets pending messages, such as repaints, run before listeners of TasksRetrieved react.
        Application.DoEvents()
        RaiseEvent TasksRetrieved()

    End Sub
    ''' <summary>
    ''' Raises the same event on an empty result, so listeners always learn that a load finished,
    ''' but the grid keeps its earlier binding.
    ''' </summary>
    Protected Sub NoTasks(ByVal dtable As String)

        RaiseEvent TasksRetrieved()

    End Sub

#Region "UserTasks"

   
    Private Sub FillUpUsersTasks()

        
        Dim TaskSQL As New ClassSQL
        AddHandler TaskSQL.DBGetComplete, AddressOf ViewUsersTasks
        AddHandler TaskSQL.NoDataRetrieved, AddressOf NoUsersTasks
        Select Case IsAssignedTo
            Case False
                ' Profile.UserID is appended as a number; the table name "Tasks" matches the
                ' project-mode load.
                TaskSQL.dbget("EXEC GetTaskCreatedBY " & Profile.UserID, Profile.SQLConnectionStringPUB, "Tasks")
            Case True
                TaskSQL.dbget("EXEC GetTaskCalendar " & Profile.UserID, Profile.SQLConnectionStringPUB, "Tasks")

        End Select
       
    End Sub

    ''' <summary>
    ''' Same thread marshalling as ViewTasks, but it rebinds with the user-list layout.
    ''' </summary>
    Protected Sub ViewUsersTasks(ByVal TDTS As DataSet, ByVal TTable As String)
        DTSTasks = TDTS
        TableTasks = TTable
        If Not GridEXTask.InvokeRequired Then
            RebindUsersTasksGrid()
        Else
            Dim dlg As New MethodInvoker(AddressOf RebindUsersTasksGrid)
            GridEXTask.Invoke(dlg)
        End If

    End Sub
    Protected Sub RebindUsersTasksGrid()
        GridEXTask.SetDataBinding(DTSTasks, TableTasks)
        GridEXTask.RetrieveStructure()
        GridEXTask.SelectedFormatStyle.BackColor = Color.DodgerBlue
        GridEXTask.GroupByBoxVisible = False
        GridEXTask.GroupByBoxFormatStyle.BackColor = Color.SlateGray
        GridEXTask.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 177, 182, 199)
        GridEXTask.GroupByBoxInfoFormatStyle.ForeColor = Color.SlateGray
        GridEXTask.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        GridEXTask.GroupRowFormatStyle.BackColor = Color.SlateGray
        GridEXTask.GroupRowFormatStyle.ForeColor = Color.Yellow
        GridEXTask.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
        GridEXTask.AlternatingRowFormatStyle.BackColor = Color.AliceBlue
        GridEXTask.AlternatingColors = True
        If DTSTasks.Tables(0).Rows.Count > 0 Then

            GridEXTask.RowFormatStyle.ForeColor = Color.Black

            GridEXTask.RootTable.Columns("TaskID").Visible = False
            GridEXTask.RootTable.Columns("ProjectID").Visible = False
            GridEXTask.RootTable.Columns("ModifiedBy").Visible = False
            GridEXTask.RootTable.Columns("ModifiedByText").Visible = False
            GridEXTask.RootTable.Columns("AssignedTo").Visible = False
            GridEXTask.RootTable.Columns("PriorityID").Visible = False
            GridEXTask.RootTable.Columns("StatusID").Visible = False
            GridEXTask.RootTable.Columns("TaskDescription").Visible = False
            GridEXTask.RootTable.Columns("DateModified").Visible = False
            GridEXTask.RootTable.Columns("DateCreated").Visible = False
            GridEXTask.RootTable.Columns("IsDeleted").Visible = False
            GridEXTask.RootTable.Columns("AssignedTo").Visible = False
            ' The only layout difference from RebindTasksGrid: a user's list spans projects, and
            ' the click handler shows ProjectName in a label instead.
            GridEXTask.RootTable.Columns("ProjectName").Visible = False

            GridEXTask.RootTable.Columns("TaskSummary").Caption = "Task"
            GridEXTask.RootTable.Columns("AssignedToText").Caption = "Assigned To"
            GridEXTask.RootTable.Columns("DateDue").Caption = "Due Date"
            GridEXTask.RootTable.Columns("PriorityText").Caption = "Priority"
            GridEXTask.RootTable.Columns("StatusText").Caption = "Status"


            GridEXTask.RootTable.Columns.Add("Task", ColumnType.Image)
            GridEXTask.RootTable.Columns("Task").ImageIndex = 0
            GridEXTask.RootTable.Columns("Task").Position = 0
            GridEXTask.RootTable.Columns("Task").Caption = " "
            GridEXTask.RootTable.Columns("Task").HeaderImageIndex = 2
            GridEXTask.ColumnAutoResize = True
        End If
        GridEXTask.CellSelectionMode = CellSelectionMode.None

        If DTSTasks.Tables(0).Rows.Count > 0 Then
            GridEXTask.AutoSizeColumns()
            GridEXTask.Visible = True
            txtTaskDescription.Text = CStr(GridEXTask.GetValue(5))
            lbl_AssignedTo.Text = CStr(GridEXTask.GetValue("AssignedToText"))
            lbl_modifiedBy.Text = CStr(GridEXTask.GetValue("ModifiedByText"))
            Lbl_ModDate.Text = CStr(GridEXTask.GetValue("DateModified"))
            lbl_Created.Text = CStr(GridEXTask.GetValue("DateCreated"))
        Else
            GridEXTask.Visible = False
        End If
        Application.DoEvents()
        RaiseEvent TasksRetrieved()

    End Sub

    ''' <summary>
    ''' Like NoTasks, it signals completion without touching the grid.
    ''' </summary>
    Protected Sub NoUsersTasks(ByVal dtable As String)

        RaiseEvent TasksRetrieved()
    End Sub

#End Region

    ''' <summary>
    ''' Uses whatever Project_ID the last lookup set; the toolbar and double-click call it directly
    ''' without a new lookup.
    ''' </summary>
    Private Sub AddTask()
        Dim f As New AddTaskForm
        AddHandler f.TaskAdded, New AddTaskForm.TaskAddedEventHandler(AddressOf ReviewTasks)

        f.ProjectID = Project_ID
        f.ProjectName = ProjectName
        f.ShowDialog(Me)

    End Sub

    Private Sub OpenNewTask()
        ' The flag is cleared before the modal dialog opens, so each NewTask call opens the form
        ' at most once even if another lookup finishes later.
        NewTaskPending = False
        AddTask()
    End Sub

    Protected Sub EditTask(ByVal tid As Integer)

        Dim f As New EditTaskForm
        AddHandler f.TaskAdded, New EditTaskForm.TaskAddedEventHandler(AddressOf ReviewTasks)
        ' In project mode the IDs come from the control's project and the argument. A user list
        ' spans projects, so both IDs are read from the current row, where cell 0 is TaskID and
        ' cell 1 is ProjectID.
        Select Case UsersTasks
            Case False
                f.ProjectID = Project_ID
                f.TaskID = tid
            Case True
                f.ProjectID = CInt(GridEXTask.GetValue(1))
                f.TaskID = CInt(GridEXTask.GetValue(0))
        End Select
        f.ProjectName = ProjectName
        f.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Handler for the forms' TaskAdded event; it reloads whichever list is on screen.
    ''' </summary>
    Protected Sub ReviewTasks()
        Select Case UsersTasks
            Case False
                FillUpTasks(Project_ID)
            Case True
                RaiseEvent TaskUpdated()
                FillUpUsersTasks()
        End Select


    End Sub

    Private Sub DeleteTask(ByVal ProjID As Integer)
        Dim TaskUpdateSQL As New SyleVio.SQL(SyleVio.SQL.DatabaseType.SQLDatabase)

        TaskUpdateSQL.ConnectionString = Profile.SQLConnectionStringPUB
        TaskUpdateSQL.flag = "SQL"
        ' UpdateData commits pending grid edits into DTSTasks, so the grid's row removal shows up
        ' as a Deleted change.
        GridEXTask.UpdateData()
        If (DTSTasks.HasChanges) Then
            If (DTSTasks.HasChanges(DataRowState.Deleted)) Then
                ' GetChanges returns a separate table. Its values cannot be read while the rows
                ' are marked Deleted, so RejectChanges restores them in this copy only.
                Dim Dtmp As DataTable = DTSTasks.Tables(0).GetChanges(DataRowState.Deleted)
                Dtmp.RejectChanges()
                For i As Integer = 0 To Dtmp.Rows.Count - 1
                    ' Each restored row gives one DELETE keyed on ProjectID (cell 1) and TaskID
                    ' (cell 0), for example ProjectID 7 and TaskID 19 give WHERE ([ProjectID]=7)
                    ' AND ([TaskID]=19).
                    TaskUpdateSQL.SQLStatement = " DELETE FROM [PUB].dbo.Tasks WHERE ([ProjectID]=" & Dtmp.Rows(i)(1) & ")" & " AND" & " ([TaskID]=" & Dtmp.Rows(i)(0) & ")"
                    TaskUpdateSQL.DBupdate()
                Next

            End If
        End If

        ' Reloading from the database replaces the edited DataSet, whatever the deletes did.
        Select Case UsersTasks
            Case False
                FillupTasks(Project_ID)
            Case True
                RaiseEvent TaskUpdated()
                FillUpUsersTasks()
        End Select

    End Sub
    Private Sub GridEXTask_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXTask.DoubleClick
        Dim pos As Point
        pos = GridEXTask.PointToClient(MousePosition)
        Dim row As Integer
        row = GridEXTask.RowPositionFromPoint(pos.X, pos.Y)

        'check the which area of grid was click (column,header,row,etc.)
        Dim area As Janus.Windows.GridEX.GridArea
        ' HitTest is called without coordinates; only a hit on a cell acts.
        area = GridEXTask.HitTest() 'set GridArea 

        If area = Janus.Windows.GridEX.GridArea.Cell Then
            If row < 0 Then
                ' A cell hit with a negative row position opens the add form instead of editing.
                AddTask()
            Else
                EditTask(CInt(GridEXTask.GetValue(0)))
            End If

        End If

    End Sub

    Private Sub GridEXTask_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXTask.Click

        Dim pos As Point
        pos = GridEXTask.PointToClient(MousePosition)
        Dim row As Integer
        row = GridEXTask.RowPositionFromPoint(pos.X, pos.Y)

        'check the which area of grid was click (column,header,row,etc.)
        Dim area As Janus.Windows.GridEX.GridArea
        area = GridEXTask.HitTest() 'set GridArea 

        ' Refreshes the detail panel from the clicked row; these fields are hidden in the grid, so
        ' this is where they show.
        If area = Janus.Windows.GridEX.GridArea.Cell Then
            If row >= 0 Then
                txtTaskDescription.Text = CStr(GridEXTask.GetValue(5))
                lbl_AssignedTo.Text = CStr(GridEXTask.GetValue("AssignedToText"))
                lbl_modifiedBy.Text = CStr(GridEXTask.GetValue("ModifiedByText"))
                Lbl_ModDate.Text = CStr(GridEXTask.GetValue("DateModified"))
                lbl_Created.Text = CStr(GridEXTask.GetValue("DateCreated"))
                If UsersTasks = True Then
                    lbl_ProjectName.Text = CStr(GridEXTask.GetValue("ProjectName"))
                Else
                    lbl_ProjectName.Text = Project_Name
                End If
            End If
        End If

    End Sub

    'When a record is deleted must confirm the record must be removed from the databse
    Private Sub GridEXTask_RecordsDeleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXTask.RecordsDeleted

        Dim iResponse As MsgBoxResult
        ' Answering No or Cancel reloads the list, which brings the removed rows back from the
        ' database.
        iResponse = MsgBox("Are you sure you want to delete this task?", MsgBoxStyle.YesNoCancel)

        If iResponse = MsgBoxResult.Yes Then
            DeleteTask(Project_ID)
        Else
            Select Case UsersTasks
                Case False
                    FillupTasks(Project_ID)
                Case True
                    FillUpUsersTasks()
            End Select
        End If


    End Sub

    Private Sub UiCommandBar1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandBar1.CommandClick

        Dim Cmd As String
        Cmd = e.Command.Key
        Select Case Cmd
            Case "CommandNew"

                AddTask()
            Case "CommandDelete"
                GridEXTask.Delete()
            Case "CommandFind"
                ' The Find button toggles the grid's automatic filter row on its checked state.
                If e.Command.Checked = Janus.Windows.UI.InheritableBoolean.True Then
                    GridEXTask.FilterMode = FilterMode.Automatic
                Else
                    GridEXTask.FilterMode = FilterMode.None
                End If
            Case "CommandPrint"
                ' The print header is the project name in project mode; in user mode it is the
                ' user's name with a suffix chosen by IsAssignedTo.
                Select Case UsersTasks
                    Case False
                        GridEXPrintDocument1.PageHeaderCenter = ProjectName
                    Case True
                        If IsAssignedTo Then
                            GridEXPrintDocument1.PageHeaderCenter = Profiler.FullName & " Tasks"
                        Else
                            GridEXPrintDocument1.PageHeaderCenter = Profiler.FullName & " Assignments "
                        End If

                End Select
                PrintPreviewDialog1.ShowDialog(Me)
            Case "CommandRefresh"
                Select Case UsersTasks
                    Case False
                        FillupTasks(Project_ID)
                    Case True
                        RaiseEvent TaskUpdated()
                        FillUpUsersTasks()
                End Select

        End Select
    End Sub
    ''' <summary>
    ''' Raised before each user-mode reload caused by an edit, delete or refresh; project-mode
    ''' reloads do not raise it.
    ''' </summary>
    Public Event TaskUpdated()


End Class
