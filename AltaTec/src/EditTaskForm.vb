' Edits one existing task. On load, the form fills the status, priority and user lookup tables and
' reads the task into its controls, keeping each value it read in a matching Original_ field. On
' OK, it calls the Updatetask procedure with the edited values followed by those originals, raises
' TaskAdded, and closes. TaskID has to be set before the form loads, because the Load handler
' reads the task right away.
Imports System.Data.SqlClient

Public Class EditTaskForm

    Dim Project_Name As String
    Dim Project_ID As Integer
    Dim Task_ID As Integer
    Dim User_ID As Integer
    Dim Profile As New ZenvoMex.Profiler
    Dim RBSSQLThread As Threading.Thread
    Dim RBSSQL As SyleVio.ClassSQL
    Dim DTSTasks, DTSTaskH, DTSUsers, DTSProgress, DTSStatus, DTSPriority As DataSet
    Dim TableTasks, TableUsers As String

    Public Event TaskAdded()
    Dim Original_ProjectID As Integer
    Dim Original_ModifiedBy As Integer
    Dim Original_AssignedTo As Integer
    Dim Original_TaskSummary As String
    Dim Original_TaskDescription As String
    Dim Original_PriorityID As Integer
    Dim Original_StatusID As Integer
    Dim Original_Progress As Integer
    Dim Original_IsDeleted As Boolean
    Dim Original_DateDue As DateTime
    Dim Original_DateModified As DateTime
    Dim Original_DateCreated As DateTime
    Dim Original_Remind As Integer
    Dim Original_RemindDateTime As DateTime

    <System.ComponentModel.DefaultValue("ProgramKeyItem"), _
     System.ComponentModel.Category("LANRERO"), _
     System.ComponentModel.Description("The Project Identification for Tasks.Use the Program Number like A6150 and Key Item like Fabric Color.")> _
    Public Property ProjectName() As String
        Get
            Return Project_Name
        End Get
        Set(ByVal Value As String)
            ' Only a non-empty string passes this comparison, since Nothing compares equal to "".
            ' An empty value leaves the old name and the label unchanged.
            If Value > "" Then
                Project_Name = Value
                LabelProject.Text = Value
            End If
        End Set
    End Property

    <System.ComponentModel.DefaultValue("1"), _
     System.ComponentModel.Category("LANRERO"), _
     System.ComponentModel.Description("The Project Identification ID for Task Projects.")> _
   Public Property ProjectID() As Integer
        Get
            Return Project_ID
        End Get
        Set(ByVal Value As Integer)
            ' Zero or negative IDs are ignored, so the field keeps its earlier value, which is 0
            ' if it was never set.
            If Value > 0 Then
                Project_ID = Value
            End If
        End Set
    End Property

    Public Property TaskID() As Integer
        Get
            Return Task_ID
        End Get
        Set(ByVal Value As Integer)
            If Value > 0 Then
                Task_ID = Value
            End If
        End Set
    End Property

    Private Sub GetTask()
        Dim reader As SqlDataReader
        ' Every row the reader returns overwrites the fields, so the last row wins. If no row
        ' comes back, the controls keep their defaults and the Original_ fields stay 0 or Nothing.
        reader = SyleVio.SQL.GetDataReader("EXEC GetOneTask " & Task_ID, ZenvoMex.Profiler.SQLConnectionStringPUB)
        Do While reader.Read()
            Original_ProjectID = reader.GetValue(1)
            Project_ID = reader.GetValue(1)
            Original_ModifiedBy = reader.GetValue(2)
            ' The lookup ID is turned into a list position by subtracting one, so ID 3 selects
            ' index 2. This works only while IDs start at 1 and follow the list order; the same
            ' holds for priority and status.
            cbAssignedTo.SelectedIndex = reader.GetValue(3) - 1
            Original_AssignedTo = reader.GetValue(3)
            txtSummary.Text = reader.GetString(4)
            Original_TaskSummary = reader.GetString(4)
            txtDescription.Text = reader.GetString(5)
            Original_TaskDescription = reader.GetString(5)
            cbPriority.SelectedIndex = reader.GetValue(6) - 1
            Original_PriorityID = reader.GetValue(6)
            cbStatus.SelectedIndex = reader.GetValue(7) - 1
            Original_StatusID = reader.GetValue(7)
            TrackBar1.Value = reader.GetValue(8)
            LabelProgress.Text = "Progress " & reader.GetValue(8) & "%"
            Original_Progress = reader.GetValue(8)
            Original_IsDeleted = reader.GetBoolean(9)
            cbDueDate.Text = reader.GetDateTime(10).ToShortDateString
            cbDueTime.Text = reader.GetDateTime(10).ToShortTimeString
            Original_DateDue = reader.GetDateTime(10)
            Original_DateModified = reader.GetDateTime(11)
            Original_DateCreated = reader.GetDateTime(12)

            ' Columns 17 and 18 are read only when not null. Otherwise Original_Remind stays 0 and
            ' Original_RemindDateTime stays DateTime.MinValue, which UpdateTask later sends as
            ' DBNull.
            If Not reader.IsDBNull(17) Then
                ckReminder.Checked = reader.GetBoolean(17)
                ' A Boolean converts to Integer here, so True is stored as -1.
                Original_Remind = reader.GetBoolean(17)
            End If
            If Not reader.IsDBNull(18) Then
                cbRemindDate.Text = reader.GetDateTime(18).ToShortDateString
                cbRemindTime.Text = reader.GetDateTime(18).ToShortTimeString
                Original_RemindDateTime = reader.GetDateTime(18)
            End If

        Loop
    End Sub
    Private Sub UpdateTask()
        ' The date picker value and the time text are joined into one string, which is then
        ' converted back into a DateTime. The text in cbDueTime has to parse as a time in the
        ' current culture.
        Dim datedue As DateTime = cbDueDate.Value & " " & cbDueTime.Text
        ' Taking .Date drops the picker's own time part, so only the text in cbRemindTime supplies
        ' the reminder time.
        Dim daterem As DateTime = cbRemindDate.Value.Date & " " & cbRemindTime.Text
        ' The checkbox becomes 1 or 0 for @p13.
        Dim rememInt As Integer
        If ckReminder.Checked = False Then
            rememInt = 0
        Else
            rememInt = 1
        End If
        User_ID = ZenvoMex.Profiler.UserID

        Using conn As New SqlConnection(ZenvoMex.Profiler.SQLConnectionStringPUB)
            ' Parameters @p0 to @p14 carry the edited values, and @p15 to @p28 carry the values
            ' GetTask read, in the same column order. Both IsDeleted slots, @p9 and @p23, are sent
            ' as a fixed 0.
            Using cmd As New SqlCommand("EXEC Updatetask @p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28", conn)
                cmd.Parameters.AddWithValue("@p0", Task_ID)
                cmd.Parameters.AddWithValue("@p1", Project_ID)
                cmd.Parameters.AddWithValue("@p2", User_ID)
                cmd.Parameters.AddWithValue("@p3", cbAssignedTo.Value)
                cmd.Parameters.AddWithValue("@p4", txtSummary.Text)
                cmd.Parameters.AddWithValue("@p5", txtDescription.Text)
                cmd.Parameters.AddWithValue("@p6", cbPriority.Value)
                cmd.Parameters.AddWithValue("@p7", cbStatus.Value)
                cmd.Parameters.AddWithValue("@p8", TrackBar1.Value)
                cmd.Parameters.AddWithValue("@p9", 0)
                cmd.Parameters.AddWithValue("@p10", datedue)
                cmd.Parameters.AddWithValue("@p11", Now)
                cmd.Parameters.AddWithValue("@p12", Original_DateCreated)
                cmd.Parameters.AddWithValue("@p13", rememInt)
                cmd.Parameters.AddWithValue("@p14", daterem)
                cmd.Parameters.AddWithValue("@p15", Original_ProjectID)
                cmd.Parameters.AddWithValue("@p16", Original_ModifiedBy)
                cmd.Parameters.AddWithValue("@p17", Original_AssignedTo)
                ' The If fallbacks cover the case where GetTask found no row and the strings are
                ' still Nothing.
                cmd.Parameters.AddWithValue("@p18", If(Original_TaskSummary, String.Empty))
                cmd.Parameters.AddWithValue("@p19", If(Original_TaskDescription, String.Empty))
                cmd.Parameters.AddWithValue("@p20", Original_PriorityID)
                cmd.Parameters.AddWithValue("@p21", Original_StatusID)
                cmd.Parameters.AddWithValue("@p22", Original_Progress)
                cmd.Parameters.AddWithValue("@p23", 0)
                cmd.Parameters.AddWithValue("@p24", Original_DateDue)
                cmd.Parameters.AddWithValue("@p25", Original_DateModified)
                cmd.Parameters.AddWithValue("@p26", Original_DateCreated)
                cmd.Parameters.AddWithValue("@p27", Original_Remind)
                cmd.Parameters.AddWithValue("@p28", If(Original_RemindDateTime = DateTime.MinValue, CObj(DBNull.Value), Original_RemindDateTime))
                conn.Open()
                ' If the call throws, the exception leaves this method before the event is raised
                ' and before the form closes.
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' Listeners are notified only after the update has run, and before the form closes.
        RaiseEvent TaskAdded()

        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
    End Sub

    Private Sub EditTaskForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter gets its own connection built from the shared Profiler connection string.
        ' All three lookup tables are filled before GetTask, so the lookup data is in place when
        ' GetTask selects entries by index.
        GetStatusesTableAdapter.Connection = New SqlConnection(ZenvoMex.Profiler.SQLConnectionStringPUB)
        GetStatusesTableAdapter.Fill(Me.PUBDataSet.GetStatuses)
        GetPrioritiesTableAdapter.Connection = New SqlConnection(ZenvoMex.Profiler.SQLConnectionStringPUB)
        GetPrioritiesTableAdapter.Fill(Me.PUBDataSet.GetPriorities)
        GetUsersTableAdapter.Connection = New SqlConnection(ZenvoMex.Profiler.SQLConnectionStringPUB)
        GetUsersTableAdapter.Fill(Me.PUBUsersDataSet.GetUsers)
        User_ID = ZenvoMex.Profiler.UserID
        GetTask()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        UpdateTask()
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' This uses the same "Progress N%" format that GetTask writes when it loads the task.
        LabelProgress.Text = "Progress " & TrackBar1.Value & "%"
    End Sub
End Class
