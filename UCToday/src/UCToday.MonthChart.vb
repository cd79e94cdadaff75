' Implements the control's order-status view: the counts or dollars per order status for a range
' of cancel dates, shown in a grid and a rotating 3D pie, with drill-down into day, customer and
' order views. FillupMonthChart runs the GetToday procedure through a new ClassSQL. Its
' DBGetComplete event calls ViewMonthChart, which adds a description and a "Chart" check column,
' then rebuilds the grid and, after it, the pie. Double-clicks narrow the view step by step:
' status row, then calendar day, then customer filter, then the orders grid. The fields
' MonthChartSELECTION (units or dollars), Status (chosen status code) and the LblInfoString slots
' carry choices between handlers, and FillupLabelInfo turns the slots into the info text.
Partial Public Class UCToday
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Replaced by a new instance on each FillupMonthChart call, with its completion and no-data
    ''' handlers attached there through AddHandler.
    ''' </summary>
    Private WithEvents CmpSQL As SyleVio.ClassSQL
    ''' <summary>
    ''' All three drill-down tabs start disabled, and the default measure is dollars.
    ''' </summary>
    Private Sub UCToday_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        UiTabPageDetail.Enabled = False
        UiTabPageDay.Enabled = False
        UiTabPageCustomer.Enabled = False

        ' The two literal values of this field that the code tests are "UNITS" and anything else;
        ' RebindMonthChartGrid and RebindMonthchartChart treat every value other than "UNITS" as
        ' dollars.
        MonthChartSELECTION = "CAST(DOLLARS AS MONEY)"
        MonthChartDateSelect = "TODAY OPEN BY CANCEL"

        ' FillupLabelInfo is attached to YEARSFILLED before FindAllYears is called, so the label
        ' is refreshed if that call raises the event.
        AddHandler YEARSFILLED, AddressOf FillupLabelInfo
        FindAllYears()

    End Sub
    ''' <summary>
    ''' Spins the pie one degree per tick around its vertical axis.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ChartRot = ChartRot + 1
        ' The angle runs 180 then jumps to -180, which is the same view, so the turn looks
        ' continuous; for example 180 + 1 = 181 becomes -180.
        If ChartRot > 180 Then ChartRot = -180
        CType(Chart2.ChartAreas("Default"), Dundas.Charting.WinControl.ChartArea3D).Area3DStyle.YAngle = ChartRot

    End Sub
    ''' <summary>
    ''' The chart is hidden before the event is raised and ViewChart runs.
    ''' </summary>
    Private Sub UiButton_ViewChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton_ViewChart.Click
        Chart2.Visible = False
        RaiseEvent ViewCHartClicked("Today's Orders")
        ViewChart()

    End Sub

    ''' <summary>
    ''' The grid and the pie only pick up a changed measure on their next rebind, not at the moment
    ''' of the click.
    ''' </summary>
    Private Sub rbtnUnits_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnUnits.CheckedChanged
        MonthChartSELECTION = "UNITS"

    End Sub
    Private Sub rbtnDollars_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnDollars.CheckedChanged
        MonthChartSELECTION = "CAST(DOLLARS AS MONEY)"
    End Sub


    ''' <summary>
    ''' Only a double-click on a data cell drills down; headers and the total row are ignored.
    ''' </summary>
    Private Sub GridEXStatus_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXStatus.DoubleClick
        If sender.HitTest = Janus.Windows.GridEX.GridArea.Cell Then
            Me.Cursor = Cursors.WaitCursor
            UiProgressBar1.Visible = True
            Timer2.Enabled = True
            UiTabControl.SelectedTab = UiTabPageDay
            ' The chosen status code stays in the shared Status field, so ScheduleDay_DoubleClick
            ' can later filter customers and orders by it.
            Status = sender.GetValue("STATUS")
            BackgroundWorkerStatusClick.RunWorkerAsync()

            FillupDayCalendar()
            ' Column 2 of the clicked status row is used as the info label text.
            LblInfoString(2) = sender.GetValue(2)
            FillupLabelInfo()

        End If
    End Sub
    ''' <summary>
    ''' UpdateData commits the toggled Chart cell to DTSMonthChart first; without it the pie rebind
    ''' would still read the old check value.
    ''' </summary>
    Private Sub GridEXStatus_CellValueChanged(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles GridEXStatus.CellValueChanged
        GridEXStatus.UpdateData()
        RebindMonthchartChart()
    End Sub
    ''' <summary>
    ''' Turns a double-clicked calendar day into filters on the customer and order grids, then moves
    ''' to the customer tab.
    ''' </summary>
    Private Sub ScheduleDay_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScheduleDay.DoubleClick
        Dim DayChosen As Date = ScheduleDay.GetDateAt
        Dim FilterCondition As New Janus.Windows.GridEX.GridEXFilterCondition
        FilterCondition.AddCondition(New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("CANCEL"), Janus.Windows.GridEX.ConditionOperator.Equal, DayChosen))
        ' String comparison: an empty or unset Status is not greater than a single space, so no
        ' status filter is added; a code such as "H" is greater and adds a Contains filter.
        If Status > " " Then
            FilterCondition.AddCondition(New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Contains, Status))
            LblInfoString(4) = " " + ScheduleDay.GetDateAt.Day.ToString + ","
            LblInfoString(2) = GridEXStatus.GetValue(2)
        Else
            LblInfoString(4) = " " + ScheduleDay.GetDateAt.Day.ToString + ","
            LblInfoString(2) = ""
        End If
        GridEXCustomers.RootTable.FilterCondition = FilterCondition
        ' Orders are filtered by completion date, while customers were filtered by the CANCEL
        ' date.
        GridEXOrders.RootTable.FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(GridEXOrders.RootTable.Columns("Completion Date"), Janus.Windows.GridEX.ConditionOperator.Equal, DayChosen)
        If Status > " " Then
            ' The status filter goes on the first child table of the orders grid, not its root
            ' table.
            GridEXOrders.RootTable.ChildTables(0).FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(GridEXOrders.RootTable.ChildTables(0).Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Contains, Status)
        End If
        UiTabControl.SelectedTab = UiTabPageCustomer
        FillupLabelInfo()

    End Sub
    ''' <summary>
    ''' The caption of the clicked column decides which orders filter is built; any other column
    ''' exits without changing the tab.
    ''' </summary>
    Private Sub GridEXCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXCustomers.DoubleClick
        Dim FilterCondition As Janus.Windows.GridEX.GridEXFilterCondition
        If sender.HitTest = Janus.Windows.GridEX.GridArea.Cell Then
            Select Case sender.CurrentColumn.Caption.ToString
                Case "OrderID"
                    FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(GridEXOrders.RootTable.Columns("OrderID"), Janus.Windows.GridEX.ConditionOperator.Equal, sender.GetValue("OrderID"))
                    LblInfoString(2) = Trim(GridEXCustomers.GetValue("NAME"))
                Case "NAME"
                    FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(GridEXOrders.RootTable.Columns("NAME"), Janus.Windows.GridEX.ConditionOperator.Equal, sender.GetValue("NAME"))
                ' A CorpID click filters orders by the row's NAME, the same as a NAME click.
                Case "CorpID"
                    FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(GridEXOrders.RootTable.Columns("NAME"), Janus.Windows.GridEX.ConditionOperator.Equal, sender.GetValue("NAME"))
                Case Else
                    Exit Sub
            End Select
            GridEXOrders.RootTable.FilterCondition = FilterCondition
            UiTabControl.SelectedTab = UiTabPageDetail
            FillupLabelInfo()

        End If
    End Sub
    Private Sub GridEXTopCustomer_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXTopCustomer.DoubleClick
        UiTabControl.SelectedTab = UiTabPageDetail

    End Sub
    ''' <summary>
    ''' FillUpSizeHeading runs only when the clicked table is the one captioned "parent2Child".
    ''' </summary>
    Private Sub GridEXOrders_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXOrders.Click
        If GridEXOrders.CurrentTable.Caption = "parent2Child" Then
            FillUpSizeHeading()
        End If
    End Sub
    Private Sub GridEXTopSlsm_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXTopSlsm.DoubleClick
        ' Column 9 of the clicked row is stored as the salesperson, and the month data is fetched
        ' again through FillupMonthChart.
        SLSM = GridEXTopSlsm.GetValue(9)
        FillupMonthChart()
        LblInfoString(2) = GridEXTopSlsm.GetValue(0)
        FillupLabelInfo()


    End Sub
    Private Sub GridEXYear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXYear.Click
        ' Column 0 holds the year and column 13 the total, so only month columns move the calendar.
        If GridEXYear.Col > 0 And GridEXYear.Col < 13 Then
            ' Only months whose cell value is above zero move the calendar.
            If CInt(GridEXYear.GetValue(GridEXYear.Col)) > 0 Then
                ' Builds the first day of the clicked month. For example, Col 3 gives March 1
                ' of the year cell.
                ScheduleDay.Date = New Date(CInt(GridEXYear.GetValue(0)), GridEXYear.Col, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets info slot 3 to the name of the selected tab; an index outside 0 to 3 leaves the old
    ''' text.
    ''' </summary>
    Private Sub UiTabControl_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles UiTabControl.SelectedTabChanged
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
    ''' Both views are hidden until new data arrives; ViewMonthChart or NoDataToView takes over from
    ''' the ClassSQL events.
    ''' </summary>
    Private Sub FillupMonthChart()
        GridEXStatus.Visible = False
        Chart2.Visible = False
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewMonthChart
        AddHandler CmpSQL.NoDataRetrieved, AddressOf NoDataToView

        ' The date range comes from the two cancel-date pickers as short date strings, and
        ' MonthChartDateSelect is passed with the query.
        CmpSQL.dbget("EXEC GetToday @FromDate = N'" & cmbFromCancelDate.Value.ToShortDateString & "',@ToDate = N'" & cmbToCancelDate.Value.ToShortDateString & "' ", ZenvoMex.Profiler.SQLConnection, MonthChartDateSelect)


    End Sub
    ''' <summary>
    ''' Handler for DBGetComplete: it keeps the data set and table name in fields that both rebind
    ''' methods read.
    ''' </summary>
    Protected Sub ViewMonthChart(ByVal VMDTSGrid As DataSet, ByVal VMDTSTable As String)
        DTSMonthChart = VMDTSGrid
        TableMonthChart = VMDTSTable

        ' "Description" is a string column for the readable status name; "Chart" holds the per-row
        ' check that decides whether the row appears in the pie.
        DTSMonthChart.Tables(0).Columns.Add("Description")
        DTSMonthChart.Tables(0).Columns.Add("Chart", Type.GetType("System.Boolean"))

        Dim LoopCounter As Integer = 0
        Dim LStatus As String = ""
        If DTSMonthChart.Tables.Count > 0 Then
            For LoopCounter = 0 To DTSMonthChart.Tables(0).Rows.Count - 1

                ' The first column of each row holds the one-letter status code that this Select
                ' Case maps to a description.
                Select Case DTSMonthChart.Tables(0).Rows(LoopCounter)(0).ToString
                    Case "A"
                        LStatus = "Approved"
                    Case "I"
                        LStatus = "On Picking Ticket"
                    Case "H"
                        LStatus = "On Hold"
                    Case "X"
                        LStatus = "Being Billed"
                    Case "P"
                        LStatus = "Being Allocated"
                    Case "S"
                        LStatus = "Shipped"
                    Case "C"
                        LStatus = "Cancelled"
                    Case "R"
                        LStatus = "Returns"
                End Select
                DTSMonthChart.Tables(0).Rows(LoopCounter)("Description") = LStatus
                ' Every row starts checked, so the first pie shows all statuses.
                DTSMonthChart.Tables(0).Rows(LoopCounter)("Chart") = True
            Next
        End If
        ' The grid is rebound before the pie, because the pie title totals come from the grid's
        ' columns through GetTotal.
        RebindMonthChartGrid()
        RebindMonthchartChart()
    End Sub
    Private Sub RebindMonthChartGrid()
        GridEXStatus.Visible = False
        GridEXStatus.SetDataBinding(DTSMonthChart, TableMonthChart)
        ' RetrieveStructure rebuilds the grid columns from the bound table, so every column
        ' setting below has to be applied again after each rebind.
        GridEXStatus.RetrieveStructure()
        GridEXStatus.AutoSizeColumns()
        GridEXStatus.RootTable.HeaderLines = 2
        GridEXStatus.AlternatingColors = True
        GridEXStatus.RootTable.AlternatingRowFormatStyle.BackColor = Color.AliceBlue
        ' Only the chosen measure column stays visible, with a sum in the total row: whole numbers
        ' for units, currency for dollars.
        If MonthChartSELECTION = "UNITS" Then
            GridEXStatus.RootTable.Columns("DOLLARS").Visible = False
            GridEXStatus.RootTable.Columns("UNITS").Caption = "Units"
            GridEXStatus.RootTable.Columns("UNITS").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXStatus.RootTable.Columns("UNITS").TotalFormatString = "N0"
        Else
            GridEXStatus.RootTable.Columns("UNITS").Visible = False
            GridEXStatus.RootTable.Columns("DOLLARS").Caption = "Dollars"
            GridEXStatus.RootTable.Columns("DOLLARS").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXStatus.RootTable.Columns("DOLLARS").TotalFormatString = "c"
        End If
        ' Description is moved to the first display position and made read-only.
        GridEXStatus.RootTable.Columns("Description").EditType = Janus.Windows.GridEX.EditType.NoEdit
        GridEXStatus.RootTable.Columns("Description").Position = 0
        GridEXStatus.RootTable.Columns("Chart").Caption = ""
        GridEXStatus.RootTable.Columns("Chart").HeaderStyle.ImageHorizontalAlignment = Janus.Windows.GridEX.ImageHorizontalAlignment.Far
        GridEXStatus.RootTable.Columns("Chart").HeaderImageIndex = 0
        GridEXStatus.RootTable.Columns("Chart").UseHeaderSelector = True
        ' With grid editing on and Description and STATUS locked, the check column is what the
        ' user is meant to toggle; the header selector checks or clears every row at once.
        GridEXStatus.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        GridEXStatus.RootTable.Columns("Description").EditType = Janus.Windows.GridEX.EditType.NoEdit
        GridEXStatus.RootTable.Columns("STATUS").EditType = Janus.Windows.GridEX.EditType.NoEdit
        AddGridexStatusFormat()


        GridEXStatus.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
        GridEXStatus.TotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True


        ' With no rows the grid stays hidden.
        If DTSMonthChart.Tables(0).Rows.Count > 0 Then
            GridEXStatus.Visible = True
        Else
            GridEXStatus.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' On the total row, writes "Total" into the first cell and, when column 1 is captioned
    ''' "Dollars", shows its value as currency.
    ''' </summary>
    Private Sub GridEXStatus_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs)
        If e.Row.RowType = Janus.Windows.GridEX.RowType.TotalRow Then
            e.Row.Cells(0).Text = "Total"
            If GridEXStatus.RootTable.Columns(1).Caption = "Dollars" Then
                e.Row.Cells(1).Text = Format(e.Row.Cells(1).Value, "C")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the pie from the checked rows of DTSMonthChart, then sets the title, the point colors
    ''' and the labels.
    ''' </summary>
    Private Sub RebindMonthchartChart()
        Dim YValues() As Integer
        Dim XValues() As String
        Dim LoopCounter, SeriesCount As Integer
        ' The pie charts the column that the grid shows, following MonthChartSELECTION.
        Dim Measure As String = If(MonthChartSELECTION = "UNITS", "UNITS", "DOLLARS")
        SeriesCount = 0
        ' A ReDim bound of Rows.Count gives Rows.Count + 1 slots. They are cut to SeriesCount
        ' once the rows are read.
        ReDim XValues(DTSMonthChart.Tables(0).Rows.Count)
        ReDim YValues(DTSMonthChart.Tables(0).Rows.Count)
        Chart2.Visible = False
        If DTSMonthChart.Tables(0).Rows.Count > 0 Then
            For LoopCounter = 0 To DTSMonthChart.Tables(0).Rows.Count - 1
                ' Only rows checked in the grid's Chart column, with a value in the Measure column,
                ' become chart points.
                If DTSMonthChart.Tables(0).Rows(LoopCounter)("Chart") = True Then

                If Not IsDBNull(DTSMonthChart.Tables(0).Rows(LoopCounter)(Measure)) Then
                        XValues(SeriesCount) = DTSMonthChart.Tables(0).Rows(LoopCounter)(0)
                        ' Assigning to an Integer array rounds the value; a dollar total of
                        ' 1234.50 is stored as 1234, since VB rounds halves to the even number.
                        YValues(SeriesCount) = DTSMonthChart.Tables(0).Rows(LoopCounter)(Measure)
                        SeriesCount = SeriesCount + 1
                    End If
                End If
            Next
        End If
        ' With no qualifying rows, SeriesCount - 1 is -1 and both arrays become empty, so the pie
        ' gets no points.
        ReDim Preserve XValues(SeriesCount - 1)
        ReDim Preserve YValues(SeriesCount - 1)

        Try
            Chart2.Series(0).Points.Clear()
            Chart2.Series(0).Points.DataBindXY(XValues, YValues)
            Chart2.Series(0)("LabelStyle") = "Inside"
            Chart2.Series(0).ShowLabelAsValue = False


            ' The title total counts only rows whose Chart column is True, so it matches the
            ' visible slices.
            If rbtnUnits.Checked Then
                Chart2.Title = "TOTAL UNITS : " + Format(GridEXStatus.GetTotal(GridEXStatus.RootTable.Columns("UNITS"), Janus.Windows.GridEX.AggregateFunction.Sum, New Janus.Windows.GridEX.GridEXFilterCondition(GridEXStatus.RootTable.Columns("CHART"), Janus.Windows.GridEX.ConditionOperator.Equal, True)), "N0")
            End If
            If rbtnDollars.Checked Then
                Chart2.Title = "TOTAL DOLLARS : " & Format(GridEXStatus.GetTotal(GridEXStatus.RootTable.Columns("DOLLARS"), Janus.Windows.GridEX.AggregateFunction.Sum, New Janus.Windows.GridEX.GridEXFilterCondition(GridEXStatus.RootTable.Columns("CHART"), Janus.Windows.GridEX.ConditionOperator.Equal, True)), "C")
            End If

            ' Points were bound in the same order as XValues, so index LoopCounter styles the
            ' point for code XValues(LoopCounter).
            For LoopCounter = 0 To XValues.Length - 1
                ' Each code gets the same base color as its grid format condition; a code with no
                ' case here, such as "P", keeps the series default.
                Select Case Trim(XValues(LoopCounter))
                    Case "I"
                        Chart2.Series(0).Points(LoopCounter).BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
                        Chart2.Series(0).Points(LoopCounter).BackGradientEndColor = Color.Green
                        Chart2.Series(0).Points(LoopCounter).Color = Color.Lime
                        ' #PERCENT is a chart label keyword replaced by the point's share of the
                        ' pie.
                        Chart2.Series(0).Points(LoopCounter).Label = "I #PERCENT"
                    Case "A"
                        Chart2.Series(0).Points(LoopCounter).BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
                        Chart2.Series(0).Points(LoopCounter).BackGradientEndColor = Color.Gold
                        Chart2.Series(0).Points(LoopCounter).Color = Color.Yellow
                        Chart2.Series(0).Points(LoopCounter).Label = "A #PERCENT"
                    Case "H"
                        Chart2.Series(0).Points(LoopCounter).BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
                        Chart2.Series(0).Points(LoopCounter).BackGradientEndColor = Color.DarkRed
                        Chart2.Series(0).Points(LoopCounter).Color = Color.Red
                        Chart2.Series(0).Points(LoopCounter).Label = "H #PERCENT"
                    Case "X"
                        Chart2.Series(0).Points(LoopCounter).BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
                        Chart2.Series(0).Points(LoopCounter).BackGradientEndColor = Color.DarkOrange
                        Chart2.Series(0).Points(LoopCounter).Color = Color.Orange
                        Chart2.Series(0).Points(LoopCounter).Label = "X #PERCENT"
                    Case "S"
                        Chart2.Series(0).Points(LoopCounter).BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
                        Chart2.Series(0).Points(LoopCounter).BackGradientEndColor = Color.DarkBlue
                        Chart2.Series(0).Points(LoopCounter).Color = Color.Gray
                        Chart2.Series(0).Points(LoopCounter).Label = "S #PERCENT"
                    Case "C"
                        Chart2.Series(0).Points(LoopCounter).BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
                        Chart2.Series(0).Points(LoopCounter).BackGradientEndColor = Color.DarkBlue
                        Chart2.Series(0).Points(LoopCounter).Color = Color.LightGray
                        Chart2.Series(0).Points(LoopCounter).Label = "C #PERCENT"
                    Case "R"
                        Chart2.Series(0).Points(LoopCounter).BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
                        Chart2.Series(0).Points(LoopCounter).BackGradientEndColor = Color.DarkBlue
                        Chart2.Series(0).Points(LoopCounter).Color = Color.Plum
                        Chart2.Series(0).Points(LoopCounter).Label = "R #PERCENT"

                End Select
            Next
            ' Visibility follows the table's row count, not the number of points charted.
            If DTSMonthChart.Tables(0).Rows.Count > 0 Then
                Chart2.Visible = True
            Else
                Chart2.Visible = False
            End If

        Catch ex As Exception
            ' Any error while binding or styling is shown to the user and the chart stays hidden.
            MsgBox(ex.Message)
        End Try
        ' Set on every run, including when an error was caught.
        RanSummary = True
    End Sub

    ''' <summary>
    ''' Colors the first grid column by status letter, using the same colors as the pie slices; it
    ''' is called again after each grid rebind.
    ''' </summary>
    Public Sub AddGridexStatusFormat()

        Dim FormatCondition As Janus.Windows.GridEX.GridEXFormatCondition



        ' Contains, not Equal, is used, so any cell text that includes the letter gets the color.
        FormatCondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Contains, "I")
        FormatCondition.FormatStyle.BackColor = Color.Lime
        FormatCondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(FormatCondition)


        FormatCondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Contains, "A")
        FormatCondition.FormatStyle.BackColor = Color.Yellow
        FormatCondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(FormatCondition)

        FormatCondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Contains, "X")
        FormatCondition.FormatStyle.BackColor = Color.Orange
        FormatCondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(FormatCondition)

        FormatCondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Contains, "S")
        FormatCondition.FormatStyle.BackColor = Color.Gray
        FormatCondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(FormatCondition)

        FormatCondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Contains, "C")
        FormatCondition.FormatStyle.BackColor = Color.LightGray
        FormatCondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(FormatCondition)

        FormatCondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Contains, "H")
        FormatCondition.FormatStyle.BackColor = Color.Red
        FormatCondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(FormatCondition)

        FormatCondition = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXStatus.RootTable.Columns(0), Janus.Windows.GridEX.ConditionOperator.Contains, "R")
        FormatCondition.FormatStyle.BackColor = Color.Plum
        FormatCondition.TargetColumn = GridEXStatus.RootTable.Columns(0)
        GridEXStatus.RootTable.FormatConditions.Add(FormatCondition)
    End Sub

End Class
