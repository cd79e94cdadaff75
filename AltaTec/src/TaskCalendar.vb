' Loads the signed-in user's tasks through ClassSQL and shows them in a Janus schedule, raising
' events when the data is bound and when a task or date is double-clicked. FillupCalendar starts
' the query, and its DBGetComplete event calls ViewDayCalendar. ViewDayCalendar stores the results
' in fields and moves to the control's thread before RebindDayCalendar binds them.
#Region "Directives"
Imports System.Threading
Imports ZenvoMex
Imports SyleVio
#End Region
Public Class TaskCalendar
    Inherits System.Windows.Forms.UserControl

    Private WithEvents CmpSQL As ClassSQL
    Private CmpSQLThread As Thread
    ''' <summary>
    ''' Hold the callback's results so that RebindDayCalendar can take no arguments and fit a
    ''' MethodInvoker.
    ''' </summary>
    Private DTSDayCalendar As DataSet
    Private TableDayCalendar As String
    Private Status As String
    Private PROFILE As New Profiler

    Public Event CalendarFilled()
    Public Event AppointmentClicked(ByVal TaskID As Integer)
    Public Event CalendarClicked(ByVal CalendarDate As Date)
    Private Sub Schedule1_AppointmentDoubleClick(ByVal sender As Object, ByVal e As Janus.Windows.Schedule.AppointmentEventArgs) Handles Schedule1.AppointmentDoubleClick
        ' Owner carries the TaskID because RebindDayCalendar binds OwnerMember to that column.
        RaiseEvent AppointmentClicked(e.Appointment.Owner)
    End Sub

    Private Sub Calendar1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Calendar1.DoubleClick
        RaiseEvent CalendarClicked(sender.currentdate)
    End Sub

    Public Sub FillupCalendar()
        CmpSQL = New ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewDayCalendar
        ' The handler is attached before dbget so the completion event has a listener.
        CmpSQL.dbget("EXEC GetTaskCalendar " & Profiler.UserID, Profiler.SQLConnectionStringPUB, "Tasks")
    End Sub
    Protected Sub ViewDayCalendar(ByVal VDDTSGrid As DataSet, ByVal VDDTSTable As String)
        DTSDayCalendar = VDDTSGrid
        TableDayCalendar = VDDTSTable
        Dim ObjectControl As System.ComponentModel.ISynchronizeInvoke = Schedule1
        ' Invoke waits, so the binding has finished on the control's thread before this method
        ' returns.
        If ObjectControl.InvokeRequired = True Then
            Dim Proc As New MethodInvoker(AddressOf RebindDayCalendar), ArgsArray() As Object = Nothing
            ObjectControl.Invoke(Proc, ArgsArray)
        Else
            RebindDayCalendar()
        End If
    End Sub
    Private Sub RebindDayCalendar()
        Schedule1.AllowEdit = False
        Schedule1.AllowAppointmentDrag = Janus.Windows.Schedule.AllowAppointmentDrag.None
        Schedule1.AddNewMode = Janus.Windows.Schedule.AddNewMode.ByClick
        Schedule1.ClockStyle = Janus.Windows.Schedule.ClockStyle.Arabic
        Schedule1.Appointments.Clear()
        Schedule1.SetDataBinding(DTSDayCalendar, TableDayCalendar)
        ' Start and end share DateDue, so each task appears as a zero-length entry at its due
        ' time.
        Schedule1.StartTimeMember = "DateDue"
        Schedule1.EndTimeMember = "DateDue"
        Schedule1.TextMember = "TaskSummary"
        Schedule1.OwnerMember = "TaskID"
        Schedule1.Date = Today
        ' Raised only after binding, on the control's thread.
        RaiseEvent CalendarFilled()
    End Sub

    Private Sub UiCommandManager1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManager1.CommandClick
        ' Command keys other than CommandPrint are ignored.
        Select Case e.Command.Key
            Case "CommandPrint"
                SchedulePrintDocument1.HeaderCenter = Profiler.FullName
                PrintPreviewDialog1.ShowDialog(Me)
        End Select
    End Sub
End Class
