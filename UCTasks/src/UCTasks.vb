' A user control that shows the current user's tasks on several tabs: a status summary grid with a
' rotating 3D chart, a calendar of due dates, two task grids and a Crystal report viewer. Data
' comes from stored procedure calls run through a SyleVio.ClassSQL instance, which raises
' DBGetComplete when rows arrive or NoDataRetrieved when none do. Each handler stores the DataSet
' and table name in fields, then runs the rebind on the UI thread through ISynchronizeInvoke. On
' load the control fills the calendar, both task grids and the status chart. An update in either
' task grid reloads the calendar, the chart and the other grid.
Option Strict Off
Option Explicit On 

Imports System.IO
Imports System.Threading
Imports SyleVio.ClassSQL
Imports ZenvoMex.Profiler
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class UCTasks
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A new instance is created for each query, with its handlers attached through AddHandler.
    ''' Each reply therefore reaches the handlers wired for its own query, even after this field
    ''' points to a later instance.
    ''' </summary>
    Private WithEvents CmpSQL As SyleVio.ClassSQL
    Private CmpSQLThread As Thread
    Private MonthChartSELECTION As String
    Private MonthChartDateSelect As String
    ''' <summary>
    ''' Y rotation angle of the 3D chart in degrees. Timer1 advances it, and it stays within -180 to
    ''' 180.
    ''' </summary>
    Private ChartRot As Integer
    ''' <summary>
    ''' Status-count result and its table name, stored by ViewMonthChart and read later by both
    ''' rebind methods on the UI thread.
    ''' </summary>
    Private DTSMonthChart As DataSet
    ''' <summary>
    ''' Due-date result and its table name, stored by ViewDayCalendar and read by RebindDayCalendar
    ''' and RebindDayGridexYear.
    ''' </summary>
    Private DTSDayCalendar As DataSet
    Private TableMonthChart As String
    Private TableDayCalendar As String
    Private Status As String
    ''' <summary>
    ''' Five slots, indexes 0 to 4. This control writes index 2 (status grid text) and index 3 (the
    ''' current tab's view name), then calls FillupLabelInfo.
    ''' </summary>
    Private LblInfoString(4) As String
    Private crReportDocument As CrystalReport
    Private crTableLogOnInfos As TableLogOnInfos
    Private crTableLogOnInfo As TableLogOnInfo
    Private crConnectionInfo As ConnectionInfo
    Private crFieldDef As FieldDefinition
    Dim ReportName As String
    Dim ReportType As String
    Dim result As Integer
    Dim SELECTION As String
    Dim I As Integer
    Dim MYROW As Integer
    Private profile As New ZenvoMex.Profiler
    Public Event YEARSFILLED()
    Private CalendarFIlled As New MethodInvoker(AddressOf ShowCalendar)

    ''' <summary>
    ''' Each tick adds one degree, and a value past 180 wraps to -180, so the chart spins without
    ''' end: 179 becomes 180, and 180 becomes 181 and then -180.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ChartRot += 1
        If ChartRot > 180 Then ChartRot = -180
        Chart2.ChartAreas("Default").Area3DStyle.YAngle = ChartRot

    End Sub
   
    Private Sub GridEXStatus_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXStatus.DoubleClick

        ' sender is late bound under Option Strict Off, so HitTest and GetValue are resolved at
        ' run time on the grid. Only a double-click on a cell acts; headers and empty space do
        ' nothing.
        If sender.HitTest = Janus.Windows.GridEX.GridArea.Cell Then

            UiTabControl.SelectedTab = UiTabPageDay
            Status = sender.GetValue("STATUS")
            ' The customer grid is filtered on the clicked row's first column, which is the status
            ' column bound in RebindMonthChartGrid. The calendar is reloaded, and the row's third
            ' column goes into the label strings.
            GridEXCustomers.RootTable.FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, sender.GetValue(0))
            FillupDayCalendar()
            LblInfoString(2) = sender.GetValue(2)
            FillupLabelInfo()
        End If
    End Sub
   
    ''' <summary>
    ''' No Handles clause attaches this method. It looks up the user's tasks for the date under the
    ''' schedule and shows them on the summary tab.
    ''' </summary>
    Private Sub ScheduleDay_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        TaskGridMyTasks.FindUsersTasks(Schedule1.GetDateAt())
        UiTabControl.SelectedTab = UiTabPageSummary
    End Sub

    Private Sub UiTabControl_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles UiTabControl.SelectedTabChanged
        ' Indexes 0 to 3 map to view names. Any other index leaves the previous name, and the
        ' label is refreshed either way.
        Select Case UiTabControl.SelectedIndex
            Case 0
                LblInfoString(3) = "Month View"
            Case 1
                LblInfoString(3) = "Calendar View"
            Case 2
                LblInfoString(3) = "Customer View"
            Case 3
                LblInfoString(3) = "Orders View"
        End Select
        FillupLabelInfo()
    End Sub


    ''' <summary>
    ''' Both grids are the same task control. IsAssignedTo must be set before GetUsersTasks so that
    ''' each grid loads its own list (True for one grid, False for the other).
    ''' </summary>
    Private Sub FillMyTasks()
        TaskGridMyTasks.IsAssignedTo = True
        TaskGridMyTasks.GetUsersTasks()

        TaskGridAssign.IsAssignedTo = False
        TaskGridAssign.GetUsersTasks()

    End Sub

#Region "Chart Code"

    ''' <summary>
    ''' The rotation timer starts, and the grid and chart stay hidden until the reply is bound. The
    ''' user ID is placed in the command text, and the third argument is the table name that the
    ''' handlers receive back.
    ''' </summary>
    Private Sub FillupMonthChart()

        Timer1.Start()
        GridEXStatus.Visible = False
        Chart2.Visible = False
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewMonthChart
        AddHandler CmpSQL.NoDataRetrieved, AddressOf NoDataToView
        CmpSQL.dbget("EXEC GetTaskStatusCount " & ZenvoMex.Profiler.UserID, ZenvoMex.Profiler.SQLConnectionStringPUB, "GetTaskStatusCount")
    End Sub

    ''' <summary>
    ''' Runs on whichever thread raises DBGetComplete. Invoke is synchronous, so the grid is fully
    ''' rebound before the chart rebind starts, and both read the fields set here.
    ''' </summary>
    Protected Sub ViewMonthChart(ByVal VMDTSGrid As DataSet, ByVal VMDTSTable As String)
        Dim TargetInvoke As System.ComponentModel.ISynchronizeInvoke
        DTSMonthChart = VMDTSGrid
        TableMonthChart = VMDTSTable

        TargetInvoke = GridEXStatus

        If TargetInvoke.InvokeRequired Then
            Dim RebindInvoker As New MethodInvoker(AddressOf RebindMonthChartGrid)
            TargetInvoke.Invoke(RebindInvoker, Nothing)
        Else
            RebindMonthChartGrid()
        End If
        ' The grid is also the sync target for the chart rebind; both controls belong to this
        ' control's UI thread.
        TargetInvoke = GridEXStatus
        If TargetInvoke.InvokeRequired Then
            Dim RebindInvoker As New MethodInvoker(AddressOf RebindMonthchartChart)
            TargetInvoke.Invoke(RebindInvoker, Nothing)
        Else

            RebindMonthchartChart()
        End If
    End Sub

    ''' <summary>
    ''' Expects column 0 to hold the status text and column 1 the task count. The grid stays hidden
    ''' while it is rebuilt and is shown only when the result has at least one row.
    ''' </summary>
    Private Sub RebindMonthChartGrid()

        GridEXStatus.Visible = False
        GridEXStatus.SetDataBinding(DTSMonthChart, TableMonthChart)
        ' RetrieveStructure builds the columns from the bound table, so the captions, aggregate
        ' and format conditions below must come after it to reach the new columns.
        GridEXStatus.RetrieveStructure()
        GridEXStatus.AutoSizeColumns()
        GridEXStatus.RootTable.HeaderLines = 2
        GridEXStatus.AlternatingColors = True
        GridEXStatus.RootTable.AlternatingRowFormatStyle.BackColor = Color.AliceBlue
        GridEXStatus.RootTable.Columns(1).Caption = "Tasks"
        GridEXStatus.RootTable.Columns(0).Caption = "Status"
        ' Sum totals the task numbers of the status rows, so counts of 3, 5 and 2 give a total of
        ' 10.
        GridEXStatus.RootTable.Columns(1).AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
        AddGridexStatusFormat()
        GridEXStatus.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        GridEXStatus.TotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        If DTSMonthChart.Tables(0).Rows.Count > 0 Then
            GridEXStatus.Visible = True
        Else
            GridEXStatus.Visible = False

        End If


    End Sub

    ''' <summary>
    ''' No Handles clause attaches this method. On the total row it writes "Total" into the status
    ''' column, which has no sum of its own.
    ''' </summary>
    Private Sub GridEXStatus_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs)
        If e.Row.RowType = Janus.Windows.GridEX.RowType.TotalRow Then
            e.Row.Cells(0).Text = "Total"
        End If
    End Sub

    ''' <summary>
    ''' Copies status names (column 0) and counts (column 1) into parallel arrays, binds them as X
    ''' and Y values, then colors and labels each point by its status.
    ''' </summary>
    Private Sub RebindMonthchartChart()
        Dim chartstatus(DTSMonthChart.Tables(0).Rows.Count) As String
        Dim chartcount(DTSMonthChart.Tables(0).Rows.Count) As Integer
        Dim I As Integer
        Dim arraycounter As Integer = 0

        Chart2.Visible = False
        If DTSMonthChart.Tables(0).Rows.Count > 0 Then
            For I = 0 To DTSMonthChart.Tables(0).Rows.Count - 1
                ' Under Option Strict Off, each value is converted when it is assigned. A value
                ' that cannot become an Integer throws here, outside the Try below.
                chartstatus(arraycounter) = DTSMonthChart.Tables(0).Rows(I).Item(0)
                chartcount(arraycounter) = DTSMonthChart.Tables(0).Rows(I).Item(1)
                arraycounter += 1
            Next
        End If

        Try
            ' DataBindXY pairs the arrays by position, so Points(I) in the loop below belongs to
            ' chartstatus(I).
            Chart2.Series(0).Points.DataBindXY(chartstatus, New IEnumerable() {chartcount})
            Chart2.Series(0).Item("LabelStyle") = "Inside"
            Chart2.Series(0).ShowLabelAsValue = False

            For I = 0 To chartstatus.Length - 1
                ' Names are trimmed so that padded values still match the Case labels. A status
                ' not listed keeps the series' default look.
                Dim StatusName As String = Trim(chartstatus(I))
                Select Case StatusName
                    Case "In Progress"
                        Chart2.Series(0).Points(I).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(I).BackGradientEndColor = Color.Green
                        Chart2.Series(0).Points(I).Color = Color.Lime
                        Chart2.Series(0).Points(I).Label = "I #PERCENT"
                    Case "Waiting on someone else"
                        Chart2.Series(0).Points(I).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(I).BackGradientEndColor = Color.Gold
                        Chart2.Series(0).Points(I).Color = Color.Yellow
                        Chart2.Series(0).Points(I).Label = "W #PERCENT"
                    Case "Not Started"
                        Chart2.Series(0).Points(I).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(I).BackGradientEndColor = Color.DarkRed
                        Chart2.Series(0).Points(I).Color = Color.Red
                        Chart2.Series(0).Points(I).Label = "N #PERCENT"
                    Case "Defered"
                        Chart2.Series(0).Points(I).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(I).BackGradientEndColor = Color.DarkOrange
                        Chart2.Series(0).Points(I).Color = Color.Orange
                        Chart2.Series(0).Points(I).Label = "D #PERCENT"
                    Case "Completed"
                        Chart2.Series(0).Points(I).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(I).BackGradientEndColor = Color.DarkBlue
                        Chart2.Series(0).Points(I).Color = Color.Gray
                        Chart2.Series(0).Points(I).Label = "C #PERCENT"
                End Select
            Next
            If DTSMonthChart.Tables(0).Rows.Count > 0 Then
                Chart2.Visible = True
            Else
                Chart2.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Gives each status cell the same color that RebindMonthchartChart uses for that status: Lime,
    ''' Yellow, Orange, Gray and Red.
    ''' </summary>
    Sub AddGridexStatusFormat()
        'InProgress
        Dim formatcondition As New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Like, "In Progress")
        formatcondition.FormatStyle.BackColor = Color.Lime
        formatcondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(formatcondition)
        'Waiting on someone else
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Like, "Waiting")
        formatcondition.FormatStyle.BackColor = Color.Yellow
        formatcondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(formatcondition)
        'Defered
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Like, "Defered")
        formatcondition.FormatStyle.BackColor = Color.Orange
        formatcondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(formatcondition)
        'Completed
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Like, "Completed")
        formatcondition.FormatStyle.BackColor = Color.Gray
        formatcondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(formatcondition)
        'Not Started
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Like, "Not Started")
        formatcondition.FormatStyle.BackColor = Color.Red
        formatcondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(formatcondition)
    End Sub


#End Region
#Region "Calendar Code"

    ''' <summary>
    ''' The query's result goes to ViewDayCalendar, or to NoDayCalendar when nothing is returned.
    ''' </summary>
    Private Sub FillupDayCalendar()
        ' The tab stays disabled until RebindDayCalendar has bound new data or NoDayCalendar has
        ' emptied the calendar, so the calendar cannot be used halfway through a reload.
        UiTabPageDay.Enabled = False
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewDayCalendar
        AddHandler CmpSQL.NoDataRetrieved, AddressOf NoDayCalendar
        CmpSQL.SQLTable = "Tasks"
        CmpSQL.dbget("EXEC GetTaskCalendar " & ZenvoMex.Profiler.UserID, ZenvoMex.Profiler.SQLConnectionStringPUB, "GetTaskStatusCount")
    End Sub

    ''' <summary>
    ''' Stores the result, then rebinds on the UI thread through Schedule1, because DBGetComplete
    ''' may come from another thread.
    ''' </summary>
    Protected Sub ViewDayCalendar(ByVal VDDTSGrid As DataSet, ByVal VDDTSTable As String)
        DTSDayCalendar = VDDTSGrid
        TableDayCalendar = VDDTSTable


        Dim TargetInvoke As System.ComponentModel.ISynchronizeInvoke
        TargetInvoke = Schedule1

        If TargetInvoke.InvokeRequired Then
            Dim RebindInvoker As New MethodInvoker(AddressOf RebindDayCalendar)
            TargetInvoke.Invoke(RebindInvoker, Nothing)

        Else

            RebindDayCalendar()
        End If


    End Sub

    ''' <summary>
    ''' The calendar is read only: no editing, dragging or adding. Each row becomes an appointment
    ''' that starts and ends at DateDue and shows TaskSummary.
    ''' </summary>
    Private Sub RebindDayCalendar()

        Schedule1.AllowEdit = False
        Schedule1.AllowAppointmentDrag = Janus.Windows.Schedule.AllowAppointmentDrag.False
        Schedule1.AddNewMode = Janus.Windows.Schedule.AddNewMode.NotAllowed
        Schedule1.ClockStyle = Janus.Windows.Schedule.ClockStyle.NoClock
        Schedule1.Appointments.Clear()
        Schedule1.SetDataBinding(DTSDayCalendar, TableDayCalendar)

        Schedule1.StartTimeMember = "DateDue"
        Schedule1.EndTimeMember = "DateDue"
        Schedule1.TextMember = "TaskSummary"
        ' TaskID becomes the appointment owner, which ScheduleDay_AppointmentDoubleClick passes to
        ' ChangeTask.
        Schedule1.OwnerMember = "TaskID"

        ' Jumps the view to today after every reload.
        Schedule1.Date = Today
        Schedule1.Visible = True
        UiTabPageDay.Enabled = True

    End Sub

    ''' <summary>
    ''' No task is due for the user: the calendar is emptied and the tab enabled again.
    ''' </summary>
    Private Sub NoDayCalendar(ByVal VDDTSTable As String)
        Schedule1.Appointments.Clear()
        UiTabPageDay.Enabled = True
    End Sub

    ''' <summary>
    ''' Counts due dates per month: index 1 to 12 is the month and index 13 the total, while index 0
    ''' is never used. For example, due dates of 3 Jan, 20 Jan and 5 Mar give January 2, March 1 and
    ''' Total 3.
    ''' </summary>
    Private Sub RebindDayGridexYear()
        Dim YearWork(13) As Integer
        Dim coldesc As String
        Dim dataview As New DataTable
        coldesc = "#,###"
        Dim thedate As Date
        Dim I As Integer

        dataview.Columns.Add(New DataColumn("YEAR", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("January", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("February", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("March", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("April", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("May", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("June", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("July", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("August", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("September", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("October", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("November", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("December", GetType(System.String)))
        dataview.Columns.Add(New DataColumn("Total", GetType(System.String)))
        For I = 0 To DTSDayCalendar.Tables(0).Rows.Count - 1
            ' DateDue is converted with CDate, so every row must hold a value that can be read as
            ' a date.
            thedate = CDate(DTSDayCalendar.Tables(0).Rows(I).Item("DateDue"))
            YearWork(thedate.Month) += 1

        Next
        YearWork(13) = YearWork(1) + YearWork(2) + YearWork(3) + YearWork(4) + YearWork(5) + YearWork(6) + YearWork(7) + YearWork(8) + YearWork(9) + YearWork(10) + YearWork(11) + YearWork(12)
        ' The year cell uses thedate from the last row read. Rows from different years are counted
        ' together by month, and with no rows thedate keeps its default value, so the year shows
        ' 1.
        dataview.Rows.Add(New String() {thedate.Year.ToString, Format(YearWork(1), coldesc), Format(YearWork(2), coldesc), _
                                Format(YearWork(3), coldesc), Format(YearWork(4), coldesc), Format(YearWork(5), coldesc), _
                                Format(YearWork(6), coldesc), Format(YearWork(7), coldesc), Format(YearWork(8), coldesc), _
                                Format(YearWork(9), coldesc), Format(YearWork(10), coldesc), Format(YearWork(11), coldesc), _
                                Format(YearWork(12), coldesc), Format(YearWork(13), coldesc)})

    End Sub

    Private Sub ShowCalendar()

    End Sub

#End Region
    ''' <summary>
    ''' Only the program code A6500 sets a report here. Any other code keeps ReportName and
    ''' SELECTION from the previous call.
    ''' </summary>
    Public Sub ViewTheReports(ByVal HPProgram As String, ByVal keyitem As String)
        Dim rptfile As String
        Dim ThisDir As String

        'Populate report name     
        Select Case HPProgram
            Case "A6500"
                ReportName = "FabricPO"
                ' Single quotes in the key are doubled to stay inside the formula's string
                ' literal; for example, 12'A becomes '12''A'.
                SELECTION = "{GetFabricPO;1.PO-NO} = '" & Replace(keyitem, "'", "''") & "'"

        End Select

        ThisDir = Application.StartupPath
        ' Reports are looked for in a REPORTS folder beside the startup folder, so a startup
        ' folder of ...\bin gives ...\REPORTS\FabricPO.rpt.
        rptfile = Directory.GetParent(ThisDir).ToString
        Dim rdoc As New ReportDocument

        rdoc.Load(rptfile & "\REPORTS\" & ReportName & ".rpt")

        crConnectionInfo = New ConnectionInfo
        With crConnectionInfo
            .ServerName = ZenvoMex.Profiler.SQLServerName.Trim
            .DatabaseName = ZenvoMex.Profiler.CurrentCatalog.Trim
            .UserID = ZenvoMex.Profiler.SQLUserName.Trim
            .Password = ZenvoMex.Profiler.SQLPassword.Trim
        End With

        Application.DoEvents()
        crTableLogOnInfos = New TableLogOnInfos
        ' Every table in the report gets the same server, catalog and credentials. Location is set
        ' to the table's bare name so that it is read through the connection given here.
        For I = 0 To rdoc.Database.Tables.Count - 1


            crTableLogOnInfo = New TableLogOnInfo
            With crTableLogOnInfo
                .ConnectionInfo = crConnectionInfo
                .TableName = rdoc.Database.Tables(I).Name
            End With
            crTableLogOnInfos.Add(crTableLogOnInfo)
            rdoc.Database.Tables(I).ApplyLogOnInfo(crTableLogOnInfo)
            rdoc.Database.Tables(I).Location = rdoc.Database.Tables(I).Name
        Next
        Application.DoEvents()
        ' The viewer gets the logon collection as well as the report that already has logon info
        ' applied. The selection formula limits the report to the requested purchase order.
        CrystalReportViewer1.LogOnInfo = crTableLogOnInfos
        CrystalReportViewer1.ReportSource = rdoc
        CrystalReportViewer1.SelectionFormula = SELECTION
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.Visible = True
    End Sub

    Private Sub AddScheduleStatusFormat()
    End Sub

    ''' <summary>
    ''' The customer grid stores status as one-letter codes, and each code gets a background color
    ''' on its STATUS cell.
    ''' </summary>
    Private Sub AddGridexCustomersFormat()
        'InProgress

        Dim formatcondition As New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Like, "I")
        formatcondition.FormatStyle.BackColor = Color.Lime
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

        'Rejected
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Like, "R")
        formatcondition.FormatStyle.BackColor = Color.Plum
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

        'Waiting on someone else
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Like, "A")
        formatcondition.FormatStyle.BackColor = Color.Yellow
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

        'Defered
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Like, "X")
        formatcondition.FormatStyle.BackColor = Color.Orange
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

        'Complete for inspection
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Like, "S")
        formatcondition.FormatStyle.BackColor = Color.LightGray
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

        'Completed
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Like, "C")
        formatcondition.FormatStyle.BackColor = Color.Gray
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

        'On Hold
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Like, "H")
        formatcondition.FormatStyle.BackColor = Color.Red
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

        'Start Date
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("START"), Janus.Windows.GridEX.ConditionOperator.GreaterThanOrEqualTo, Today)
        formatcondition.FormatStyle.ForeColor = Color.Red
        formatcondition.FormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("START")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

        'Cancel 
        formatcondition = New Janus.Windows.GridEX.GridEXFormatCondition()
        ' The cancel date on or before today is combined with two status checks, S and C, so the
        ' CANCEL cell turns bold red only when both checks also hold.
        Dim filtercond As New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("CANCEL"), Janus.Windows.GridEX.ConditionOperator.LessThanOrEqualTo, Today)
        filtercond.AddCondition(New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.NotEqual, "S"))
        filtercond.AddCondition(New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.NotEqual, "C"))
        formatcondition.FilterCondition = filtercond
        formatcondition.FormatStyle.ForeColor = Color.Red
        formatcondition.FormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        formatcondition.TargetColumn = GridEXCustomers.RootTable.Columns("CANCEL")
        GridEXCustomers.RootTable.FormatConditions.Add(formatcondition)

    End Sub

    Private Sub FillupLabelInfo()

    End Sub

    ''' <summary>
    ''' rtable is the third argument that was passed to dbget, for example GetTaskStatusCount for
    ''' the status chart.
    ''' </summary>
    Private Sub NoDataToView(ByVal rtable As String)

        MsgBox("There is no data for " & rtable)

    End Sub

    ''' <summary>
    ''' After a change in the assigned grid, the calendar and chart are reloaded, and the other grid
    ''' is refreshed with IsAssignedTo True.
    ''' </summary>
    Private Sub TaskGridAssign_TaskUpdated() Handles TaskGridAssign.TaskUpdated
        FillupDayCalendar()
        FillupMonthChart()
        TaskGridMyTasks.IsAssignedTo = True
        TaskGridMyTasks.GetUsersTasks()

    End Sub

    ''' <summary>
    ''' The reverse of TaskGridAssign_TaskUpdated: it reloads the calendar and chart and refreshes
    ''' the assigned grid with IsAssignedTo False.
    ''' </summary>
    Private Sub TaskGridMyTasks_TaskUpdated() Handles TaskGridMyTasks.TaskUpdated
        FillupDayCalendar()
        FillupMonthChart()
        TaskGridAssign.IsAssignedTo = False
        TaskGridAssign.GetUsersTasks()

    End Sub

    ''' <summary>
    ''' The calendar and chart queries each replace CmpSQL, so after loading the field holds the
    ''' chart's instance while both replies are still handled.
    ''' </summary>
    Private Sub UCTasks_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillupDayCalendar()
        FillMyTasks()
        FillupMonthChart()
    End Sub

    Private Sub ScheduleDay_AppointmentDoubleClick(ByVal sender As Object, ByVal e As Janus.Windows.Schedule.AppointmentEventArgs) Handles Schedule1.AppointmentDoubleClick
        ' Owner holds the TaskID bound in RebindDayCalendar.
        TaskGridMyTasks.ChangeTask(e.Appointment.Owner)
    End Sub

    ''' <summary>
    ''' No Handles clause attaches this method. Each menu command key switches the schedule to a
    ''' view, and unknown keys are ignored.
    ''' </summary>
    Private Sub UiContextMenu1_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        Select Case e.Command.Key
            Case "CommandWorkWeek"
                Schedule1.View = Janus.Windows.Schedule.ScheduleView.WorkWeek
            Case "CommandMonthView"
                Schedule1.View = Janus.Windows.Schedule.ScheduleView.Month
            Case "CommandWeekView"
                Schedule1.View = Janus.Windows.Schedule.ScheduleView.Week
            Case "CommandDayView"
                Schedule1.View = Janus.Windows.Schedule.ScheduleView.Day
        End Select
    End Sub

    ''' <summary>
    ''' Like ScheduleDay_DoubleClick, but takes the date from the calendar's current selection.
    ''' </summary>
    Private Sub Calendar1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Calendar1.DoubleClick
        TaskGridMyTasks.FindUsersTasks(Calendar1.CurrentDate)
        UiTabControl.SelectedTab = UiTabPageSummary
    End Sub

    Private Sub lbl_SchedulePrint_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl_SchedulePrint.LinkClicked
        Dim printheader As New ZenvoMex.Profiler
        ' The schedule printout's centre header is the user's full name, and the preview dialog is
        ' modal to this control.
        SchedulePrintDocument1.HeaderCenter = ZenvoMex.Profiler.FullName
        PrintPreviewDialog1.ShowDialog(Me)
    End Sub
End Class
