' Runs a one-month work-in-process dashboard: a status grid and a rotating 3D chart, with tabs
' that drill down from a status to a day calendar, then to customers, then to orders.
' Recalculating sends a stored-procedure call through ClassSQL, whose DBGetComplete event hands
' the DataSet to ViewMonthChart. ViewMonthChart labels each status code, ticks every row for
' charting, and rebinds the grid before the chart. The shared fields DTSMonthChart,
' MonthChartSELECTION and Status carry state between handlers: the chart reads the grid's Chart
' ticks, and the calendar filter reuses the status picked in the grid. Drill-downs that go through
' call FillupLabelInfo after any change to LblInfoString.
Imports SyleVio
Imports Janus.Windows.GridEX
Imports Dundas
Imports ZenvoMex
Imports Janus.Windows.UI
Imports Janus.Windows.Schedule
Imports Janus.Windows.UI.Dock
Imports Janus.Data
Imports Janus.Windows.ExplorerBar


Partial Public Class UCTodayWIP
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' FillupMonthChart creates a new instance for every month query and attaches the DBGetComplete
    ''' handler to that instance.
    ''' </summary>
    Private WithEvents CmpSQL As ClassSQL

    Private Sub UCTodayWIP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UiTabPageDetail.Enabled = False
        UiTabPageDay.Enabled = False
        UiTabPageCustomer.Enabled = False
        ' UNITS and COST are also column names: RebindMonthchartChart reads
        ' Item(MonthChartSELECTION), so these strings must match the dataset's columns.
        MonthChartSELECTION = "UNITS"
        ' This text goes to dbget as the table name and comes back as TableMonthChart, which the
        ' grid binds to.
        MonthChartDateSelect = "TODAY WIP"
        ' The "0#" format pads the month to two digits, so month 3 becomes "03" and year plus
        ' month joins into a fixed-width key in FillupMonthChart.
        mcmbMonth.Text = Format(DateAndTime.Now.Month, "0#")
        mcmbYear.Text = Format(DateAndTime.Now.Year)


        ' The handler is attached before FindAllYears runs, so a YEARSFILLED raised during that
        ' call already reaches FillupLabelInfo.
        AddHandler Me.YEARSFILLED, AddressOf FillupLabelInfo
        Call FindAllYears()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ChartRot = ChartRot + 1
        ' The angle steps by one per tick and wraps from 181 to -180, so the Y rotation sweeps the
        ' full circle over and over.
        If ChartRot > 180 Then ChartRot = -180

        ' The cast needs the chart's "Default" area to be a 3D chart area, or it throws on every
        ' tick.
        DirectCast(Chart2.ChartAreas("Default"), Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.YAngle = ChartRot
    End Sub

    Private Sub btnRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalc.Click
        Chart2.Visible = False
        GridEXStatus.Visible = False
        ' A single space is not greater than " ", so ScheduleDay_DoubleClick drops its status
        ' condition until a status row is double-clicked again.
        Status = " "
        SLSM = " "
        LblInfoString(0) = " "
        LblInfoString(1) = " "
        LblInfoString(2) = " "
        LblInfoString(3) = " "
        LblInfoString(4) = " "
        RaiseEvent ViewChartClicked("Today's Work in Process")
        ScheduleDay.Appointments.Clear()
        ' The year list is refilled if the combo is disabled or empty, because FillupMonthChart
        ' builds its query key from mcmbYear.Text.
        If mcmbYear.Enabled = False Then
            Call FindAllYears()
        End If
        If mcmbYear.DropDownList.RowCount = 0 Then
            Call FindAllYears()
        End If

        ' This only starts the query; the status grid and chart are rebound in ViewMonthChart when
        ' DBGetComplete is raised.
        FillupMonthChart()
        FillTopContractor()
        FillupDayCalendar()
        FillupContractors()
        FillupWIPHeader()

        ' Drill-down filters from the last month are cleared; the Tables.Count check skips a grid
        ' that has no structure yet.
        If GridEXCustomers.Tables.Count > 0 Then GridEXCustomers.RemoveFilters()
        If GridEXOrders.Tables.Count > 0 Then GridEXOrders.RemoveFilters()
    End Sub

    Private Sub rbtnUnits_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnUnits.CheckedChanged
        ' Only stores the choice; the grid's column visibility and the chart values pick it up on
        ' the next rebind, while the chart title reads the radio buttons directly.
        MonthChartSELECTION = "UNITS"
    End Sub

    Private Sub rbtnDollars_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnDollars.CheckedChanged
        MonthChartSELECTION = "COST"
    End Sub

    Private Sub GridEXStatus_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXStatus.DoubleClick
        ' The expression reads as (HitTest = GridArea.Cell) = False, so the handler continues only
        ' when HitTest is GridArea.Cell. HitTest is late bound on sender, which requires Option
        ' Strict Off.
        If sender.HitTest = GridArea.Cell = False Then
            Exit Sub
        End If
        ' Status is kept so a later double-click on the day calendar can add the same status
        ' condition.
        UiTabControl.SelectedTab = UiTabPageDay
        Status = GridEXStatus.GetValue("STATUS")
        ' The customer grid is filtered to the status code of the row that was double-clicked.
        Dim AfcAppoint As New GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), ConditionOperator.Equal, GridEXStatus.GetValue("STATUS"))
        GridEXCustomers.RootTable.FilterCondition = AfcAppoint
        FillupDayCalendar()
        ' Slot 2 takes the current row's column 2 value, the same slot ScheduleDay_DoubleClick
        ' refreshes when a status is active.
        LblInfoString(2) = GridEXStatus.GetValue(2)
        FillupLabelInfo()

    End Sub

    Private Sub GridEXStatus_CellValueChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles GridEXStatus.CellValueChanged
        ' Commits the pending cell edit to the bound table first; otherwise RebindMonthchartChart
        ' would still read the Chart value from before the tick.
        GridEXStatus.UpdateData()
        RebindMonthchartChart()
    End Sub

    Private Sub ScheduleDay_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScheduleDay.DoubleClick
        ' The customer rows are matched on the CANCEL column against the calendar date under the
        ' pointer.
        Dim DateAfc As New GridEXFilterCondition(GridEXCustomers.RootTable.Columns("CANCEL"), ConditionOperator.Equal, ScheduleDay.GetDateAt)
        Dim StatusAfc As GridEXFilterCondition
        ' For example, a status of "A" passes this test, while the " " set by btnRecalc does not;
        ' StatusAfc is built and used only when the test passes.
        If Status > " " Then StatusAfc = New GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), ConditionOperator.Equal, Status)
        ' The empty condition serves as a container, and the date and status conditions are added
        ' to it as children.
        Dim AfcAppoint As New GridEXFilterCondition
        AfcAppoint.AddCondition(DateAfc)
        If Status > " " Then
            AfcAppoint.AddCondition(StatusAfc)
            ' Slot 4 gets the day number wrapped as text, so day 15 becomes " 15,".
            LblInfoString(4) = " " & ScheduleDay.GetDateAt.Day.ToString & ","
            LblInfoString(2) = GridEXStatus.GetValue(2)
        Else
            LblInfoString(4) = " " & ScheduleDay.GetDateAt.Day.ToString & ","
            LblInfoString(2) = ""
        End If

        GridEXCustomers.RootTable.FilterCondition = AfcAppoint
        UiTabControl.SelectedTab = UiTabPageCustomer
        FillupLabelInfo()
    End Sub

    Private Sub GridEXCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXCustomers.DoubleClick
        ' Same check as the status grid: only a GridArea.Cell hit goes on to filter the orders.
        If sender.HitTest = GridArea.Cell = False Then
            Exit Sub
        End If
        Dim AfcOrders As GridEXFilterCondition
        ' The caption of the clicked column decides which order field to filter on; any other
        ' column exits and leaves the order filter and the tab as they are.
        Select Case sender.CurrentColumn.Caption.ToString
            Case "Contractor"
                AfcOrders = New GridEXFilterCondition(GridEXOrders.RootTable.Columns("CONTR-NO"), ConditionOperator.Equal, sender.GetValue("CONTR-NO"))
                ' Filtering happens on the contractor number, but the label shows the trimmed
                ' customer NAME from the same row.
                LblInfoString(2) = Trim(GridEXCustomers.GetValue("NAME"))

            Case "NAME"
                AfcOrders = New GridEXFilterCondition(GridEXOrders.RootTable.Columns("NAME"), ConditionOperator.Equal, sender.GetValue("NAME"))

            Case "Cut"
                AfcOrders = New GridEXFilterCondition(GridEXOrders.RootTable.Columns("CUT-NO"), ConditionOperator.Equal, sender.GetValue("CUT-NO"))

            Case Else
                Exit Sub
        End Select
        GridEXOrders.RootTable.FilterCondition = AfcOrders
        UiTabControl.SelectedTab = UiTabPageDetail
        FillupLabelInfo()
    End Sub

    Private Sub FillupMonthChart()
        ' Starting the timer here starts the chart rotation handled in Timer1_Tick.
        Timer1.Start()
        GridEXStatus.Visible = False
        Chart2.Visible = False
        CmpSQL = New ClassSQL
        ' The handler is attached to the new instance created just above, so each query reports to
        ' ViewMonthChart through its own object.
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewMonthChart
        ' Doubling single quotes keeps any quote typed into either combo inside the SQL literal;
        ' year text followed by month "03" gives a six-character argument.
        CmpSQL.dbget("Exec GetTodayWip '" & Replace(mcmbYear.Text.Trim & mcmbMonth.Text.Trim, "'", "''") & "'", Profiler.SQLConnection, MonthChartDateSelect)
    End Sub

    Protected Sub ViewMonthChart(ByVal VMDTSGrid As DataSet, ByVal VMDTSTable As String)
        Dim ptr As Integer
        Dim NewDescriptions As String = ""

        ' The DataSet and table name are kept in fields, because the grid rebind, checkbox edits
        ' and the chart all read them later.
        DTSMonthChart = VMDTSGrid
        TableMonthChart = VMDTSTable
        ' Description and Chart are added after the procedure's own columns; Chart is Boolean, so
        ' the grid shows a checkbox and the chart builder can compare it with True.
        DTSMonthChart.Tables(0).Columns.Add("Description")
        DTSMonthChart.Tables(0).Columns.Add("Chart", Type.GetType("System.Boolean"))

        If DTSMonthChart.Tables.Count > 0 Then
            For ptr = 0 To DTSMonthChart.Tables(0).Rows.Count - 1

                ' Trim turns a blank code into "", which maps to 1st Quality; a code not listed
                ' leaves NewDescriptions unchanged, so that row repeats the previous row's text,
                ' or "" if it is first.
                Select Case Trim(DTSMonthChart.Tables(0).Rows(ptr).ItemArray(0))
                    Case "A"
                        NewDescriptions = "Planning"
                    Case "B"
                        NewDescriptions = "Being Issued"
                    Case "C"
                        NewDescriptions = "Contracting"
                    Case ""
                        NewDescriptions = "1st Quality"
                    Case "D"
                        NewDescriptions = "Damaged"
                    Case "S"
                        NewDescriptions = "2nd Quality"
                    Case "I"
                        NewDescriptions = "Incomplete"
                    Case "L"
                        NewDescriptions = "Lost"
                End Select
                DTSMonthChart.Tables(0).Rows(ptr).Item("Description") = NewDescriptions
                ' Every row starts ticked, so the first chart shows all statuses.
                DTSMonthChart.Tables(0).Rows(ptr).Item("Chart") = True
            Next
        End If
        ' The grid is bound before the chart because the chart title totals come from
        ' GridEXStatus.GetTotal.
        RebindMonthChartGrid()
        RebindMonthchartChart()

    End Sub

    Private Sub RebindMonthChartGrid()
        GridEXStatus.Visible = False

        GridEXStatus.SetDataBinding(DTSMonthChart, TableMonthChart)

        ' RetrieveStructure rebuilds the columns from the new table and drops earlier column
        ' settings, so every setting below has to come after it.
        GridEXStatus.RetrieveStructure()
        GridEXStatus.AutoSizeColumns()

        ' The column at index 2 is moved to the front first; Description is later put at position
        ' 0 ahead of it.
        GridEXStatus.RootTable.Columns(2).Position = 0
        GridEXStatus.RootTable.HeaderLines = 2

        GridEXStatus.AlternatingColors = True
        GridEXStatus.RootTable.AlternatingRowFormatStyle.BackColor = Color.Snow

        ' Only the chosen measure stays visible, and it gets a Sum aggregate with a number or
        ' currency format.
        If MonthChartSELECTION = "UNITS" Then
            GridEXStatus.RootTable.Columns("COST").Visible = False
            GridEXStatus.RootTable.Columns("UNITS").Caption = "Units"
            GridEXStatus.RootTable.Columns("UNITS").AggregateFunction = AggregateFunction.Sum
            GridEXStatus.RootTable.Columns("UNITS").TotalFormatString = "N0"

        Else
            GridEXStatus.RootTable.Columns("UNITS").Visible = False
            GridEXStatus.RootTable.Columns("COST").Caption = "Cost"
            GridEXStatus.RootTable.Columns("COST").AggregateFunction = AggregateFunction.Sum
            GridEXStatus.RootTable.Columns("COST").TotalFormatString = "c"

        End If
        GridEXStatus.RootTable.Columns("YEARMONTH").Visible = False
        GridEXStatus.RootTable.Columns("Description").EditType = EditType.NoEdit

        GridEXStatus.RootTable.Columns("Description").Position = 0
        GridEXStatus.RootTable.Columns("Chart").Caption = ""
        GridEXStatus.RootTable.Columns("Chart").HeaderStyle.ImageHorizontalAlignment = ImageHorizontalAlignment.Near
        GridEXStatus.RootTable.Columns("Chart").HeaderImageIndex = 0
        GridEXStatus.RootTable.Columns("Chart").UseHeaderSelector = True


        ' Editing is turned on for the whole grid and then Description and STATUS are locked, so a
        ' tick in Chart raises CellValueChanged and redraws the chart.
        GridEXStatus.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        GridEXStatus.RootTable.Columns("Description").EditType = EditType.NoEdit
        GridEXStatus.RootTable.Columns("STATUS").EditType = EditType.NoEdit

        GridEXStatus.TotalRow = Janus.Windows.GridEX.InheritableBoolean.False


        ' Format conditions are added after RetrieveStructure because they must attach to the
        ' newly built root table.
        AddGridexStatusFormat()
        ' The grid is shown only when the month returned rows.
        If DTSMonthChart.Tables(0).Rows.Count > 0 Then
            GridEXStatus.Visible = True
        Else
            GridEXStatus.Visible = False
        End If
    End Sub

    Private Sub GridEXStatus_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs)
        ' On a total row, the first cell is labelled Total, and when column 1 is captioned Cost
        ' its sum is formatted as dollars, e.g. 1234.5 becomes "$1,234.5".
        If e.Row.RowType = RowType.TotalRow Then
            e.Row.Cells.Item(0).Text = "Total"
            If GridEXStatus.RootTable.Columns(1).Caption = "Cost" Then
                e.Row.Cells.Item(1).Text = Format(e.Row.Cells.Item(1).Value, "$###,###,###.##")
            End If
        End If
    End Sub

    Private Sub RebindMonthchartChart()
        ' A VB array bound is its upper index, so each array holds Rows.Count + 1 slots. They are
        ' cut to the ticked rows once the rows are read.
        Dim Vertical(DTSMonthChart.Tables(0).Rows.Count) As String
        ' ArrayPtr counts the ticked rows and is also the index of the next free slot in both
        ' arrays.
        Dim ArrayPtr As Integer = 0
        Dim VerticalValue(DTSMonthChart.Tables(0).Rows.Count) As Integer
        Dim i As Integer
        Chart2.Visible = False
        If DTSMonthChart.Tables(0).Rows.Count > 0 Then
            For i = 0 To DTSMonthChart.Tables(0).Rows.Count - 1
                If DTSMonthChart.Tables(0).Rows(i).Item("Chart") = True Then
                    Vertical(ArrayPtr) = DTSMonthChart.Tables(0).Rows(i).ItemArray(0)
                    ' The column that MonthChartSELECTION names (UNITS or COST) is stored as
                    ' Integer, so cost values are rounded to whole dollars before charting.
                    VerticalValue(ArrayPtr) = DTSMonthChart.Tables(0).Rows(i).Item(MonthChartSELECTION)
                    ArrayPtr = ArrayPtr + 1
                End If
            Next
        End If
        ' The arrays are trimmed to the ticked count: with 5 rows and 3 ticked, arrays of 6 become
        ' 3; with none ticked, a bound of -1 gives empty arrays and the chart binds no points.
        ReDim Preserve Vertical(ArrayPtr - 1)
        ReDim Preserve VerticalValue(ArrayPtr - 1)

        Try
            ' Codes become X values and amounts become Y values, in array order, so Points(i)
            ' below is the point for Vertical(i).
            Chart2.Series(0).Points.DataBindXY(Vertical, VerticalValue)
            Chart2.Series(0)("LabelStyle") = "Inside"
            Chart2.Series(0).ShowLabelAsValue = False
            If rbtnUnits.Checked = True Then
                ' The filter on Chart = True sums only the ticked rows, so the title total matches
                ' the slices drawn.
                Chart2.Title = "TOTAL UNITS : " & Format(GridEXStatus.GetTotal(GridEXStatus.RootTable.Columns("UNITS"), AggregateFunction.Sum, New GridEXFilterCondition(GridEXStatus.RootTable.Columns("CHART"), ConditionOperator.Equal, True)), "N0")
            End If
            If rbtnDollars.Checked = True Then
                Chart2.Title = "TOTAL COST : " & Format(GridEXStatus.GetTotal(GridEXStatus.RootTable.Columns("COST"), AggregateFunction.Sum, New GridEXFilterCondition(GridEXStatus.RootTable.Columns("CHART"), ConditionOperator.Equal, True)), "C")
            End If

            For i = 0 To Vertical.Length - 1
                ' The first character of the untrimmed code picks the colours, so a blank code
                ' falls into Case " "; "#PERCENT" labels each slice with its share of the series.
                Select Case Mid(Vertical(i), 1, 1)
                    Case "C"
                        Chart2.Series(0).Points(i).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(i).BackGradientEndColor = Color.Yellow
                        Chart2.Series(0).Points(i).Color = Color.Gold
                        Chart2.Series(0).Points(i).Label = "C #PERCENT"
                    Case "A"
                        Chart2.Series(0).Points(i).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(i).BackGradientEndColor = Color.DarkRed
                        Chart2.Series(0).Points(i).Color = Color.Red
                        Chart2.Series(0).Points(i).Label = "A #PERCENT"
                    Case "D"
                        Chart2.Series(0).Points(i).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(i).BackGradientEndColor = Color.Gray
                        Chart2.Series(0).Points(i).Color = Color.DarkBlue
                        Chart2.Series(0).Points(i).Label = "D #PERCENT"
                    Case "B"
                        Chart2.Series(0).Points(i).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(i).BackGradientEndColor = Color.LightBlue
                        Chart2.Series(0).Points(i).Color = Color.DarkBlue
                        Chart2.Series(0).Points(i).Label = "B #PERCENT"
                    Case "I"
                        Chart2.Series(0).Points(i).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(i).BackGradientEndColor = Color.Orange
                        Chart2.Series(0).Points(i).Color = Color.DarkOrange
                        Chart2.Series(0).Points(i).Label = "I #PERCENT"
                    Case "S"
                        Chart2.Series(0).Points(i).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(i).BackGradientEndColor = Color.Purple
                        Chart2.Series(0).Points(i).Color = Color.DarkRed
                        Chart2.Series(0).Points(i).Label = "S #PERCENT"
                    Case "L"
                        Chart2.Series(0).Points(i).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(i).BackGradientEndColor = Color.DarkGray
                        Chart2.Series(0).Points(i).Color = Color.LightGray
                        Chart2.Series(0).Points(i).Label = "L #PERCENT"
                    Case " "
                        Chart2.Series(0).Points(i).BackGradientType = Dundas.Charting.WinControl.GradientType.TopBottom
                        Chart2.Series(0).Points(i).BackGradientEndColor = Color.Green
                        Chart2.Series(0).Points(i).Color = Color.Lime
                        Chart2.Series(0).Points(i).Label = "  #PERCENT"
                End Select
            Next
            ' Visibility depends on the month's row count, not on how many rows are ticked.
            If DTSMonthChart.Tables(0).Rows.Count > 0 Then
                Chart2.Visible = True
            Else
                Chart2.Visible = False
            End If
        Catch ex As Exception
            ' An exception shows its message and leaves the chart hidden, since Visible was set to
            ' False before the try block.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each condition tests the code in column 0 and colours only that cell, mostly echoing the
    ''' chart's slice colours for the same code.
    ''' </summary>
    Private Sub AddGridexStatusFormat()
        Dim fc As GridEXFormatCondition

        ' BeginsWith " " catches the blank code, which is coloured lime as in the chart.
        fc = New GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), ConditionOperator.BeginsWith, " ")
        fc.FormatStyle.BackColor = Color.Lime
        fc.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(fc)

        fc = New GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), ConditionOperator.Contains, "C")
        fc.FormatStyle.BackColor = Color.Yellow
        fc.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(fc)

        'B
        fc = New GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), ConditionOperator.Contains, "B")
        fc.FormatStyle.BackColor = Color.LightBlue
        fc.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(fc)

        'I
        fc = New GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), ConditionOperator.Contains, "I")
        fc.FormatStyle.BackColor = Color.Orange
        fc.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(fc)

        'D

        fc = New GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), ConditionOperator.Contains, "D")
        fc.FormatStyle.BackColor = Color.Gray
        fc.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(fc)
        'L
        fc = New GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), ConditionOperator.Contains, "L")
        fc.FormatStyle.BackColor = Color.LightGray
        fc.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(fc)
        'A
        fc = New GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), ConditionOperator.Contains, "A")
        fc.FormatStyle.BackColor = Color.Red
        fc.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(fc)
        'S

        fc = New GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), ConditionOperator.BeginsWith, "S")
        fc.FormatStyle.BackColor = Color.Plum
        fc.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(fc)
    End Sub
End Class
