Imports SyleVio
Imports System.Threading
Imports ZenvoMex
Imports System.ComponentModel

Public Class AddTaskForm

    Dim Project_Name As String
    Dim Project_ID As Integer
    Dim User_ID As Integer

    Dim Profile As New ZenvoMex.Profiler

    ' SQL Class
    Dim RBSSQLThread As Thread
    Dim RBSSQL As ClassSQL

    ' Create a new DataSet 
    Dim DTSTasks As DataSet
    Dim DTSUsers As DataSet
    Dim DTSProgress As DataSet
    Dim DTSStatus As DataSet
    Dim DTSPriority As DataSet

    ' Name of the table located in the Tasks
    Dim TableTasks As String
    Dim TableUsers As String

#Region "Custom Events"

    Public Event TaskAdded()

#End Region

#Region "Properties"

    <Category("LANRERO"), _
    Description("The Project Identification for Tasks.Use the Program Number like A6150 and Key Item like Fabric Color."), _
    DefaultValue("ProgramKeyItem")> _
    Public Property ProjectName() As String
        Get
            Return Project_Name
        End Get
        Set(ByVal Value As String)
            If Value > "" Then
                Project_Name = Value
                LabelProject.Text = Value
            End If
        End Set
    End Property

    <Category("LANRERO"), _
    Description("The Project Identification ID for Task Projects."), _
    DefaultValue("1")> _
    Public Property ProjectID() As Integer
        Get
            Return Project_ID
        End Get
        Set(ByVal Value As Integer)
            If Value > 0 Then
                Project_ID = Value
            End If
        End Set
    End Property

#End Region

#Region "Add Task"

    Private Sub AddTask()

        '===================================Concert DATE and Time 
        'Date and time in Sql have to be split in "Date" part and "Time" part

        Dim TimeDue As Date
        Dim Mydb As New SyleVio.SQL(SyleVio.SQL.DatabaseType.MSSQL2008)
        'Catenated Combo.Value(Date) and combo.Value (Time) in in one Date/Time description
        TimeDue = cbDueDate.Value.Date & " " & cbDueTime.Text
        Dim TimeRemind As Date = cbRemindDate.Value.Date & " " & cbRemindTime.Text

        Dim Remind As Integer
        ' Remind for Reminder Status represented to SQL as a bit where 0 is off and 1 On  , we switch the boolean propertis to the integer state(bit)
        If ckReminder.Checked = False Then
            Remind = 0
        Else
            Remind = 1
        End If

        User_ID = Profiler.UserID

        Mydb.DBupdate("EXEC InsertTask  " & CStr(Project_ID) & "," & " " & CStr(User_ID) & "," & " " & cbAssignedTo.Value & "," & "'" & txtSummary.Text.Replace("'", "''") & "'," & "'" & txtDescription.Text.Replace("'", "''") & "'," & " " & cbPriority.Value & "," & " " & cbStatus.Value & "," & " " & TrackBar1.Value & "," & " '" & TimeDue.ToString("s") & "'," & " " & Remind & "," & " '" & TimeRemind.ToString("s") & "' ", Profiler.SQLConnectionStringPUB)

        RaiseEvent TaskAdded()

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

#End Region

#Region "Form Load"

    Private Sub AddTaskForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Add the current selected status in the combo box by grabing the status ID from the database
        GetStatusesTableAdapter.Connection = New System.Data.SqlClient.SqlConnection(Profiler.SQLConnectionStringPUB)
        Me.GetStatusesTableAdapter.Fill(Me.PUBDataSet.GetStatuses)

        GetPrioritiesTableAdapter.Connection = New System.Data.SqlClient.SqlConnection(Profiler.SQLConnectionStringPUB)
        Me.GetPrioritiesTableAdapter.Fill(Me.PUBDataSet.GetPriorities)

        GetUsersTableAdapter.Connection = New System.Data.SqlClient.SqlConnection(Profiler.SQLConnectionStringPUB)
        Me.GetUsersTableAdapter.Fill(Me.PUBUsersDataSet.GetUsers)


        ' Passing the user full name and ID
        cbAssignedTo.Text = Profiler.FullName
        cbDueTime.Value = Now
        cbRemindTime.Value = Now
        User_ID = Profiler.UserID
    End Sub

#End Region

#Region "Add Task"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        AddTask()
    End Sub

#End Region

#Region "Progress"
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        TrackBar1.Text = TrackBar1.Value
        LabelProgress.Text = "Progress " & TrackBar1.Value & "%"
    End Sub
#End Region

End Class
