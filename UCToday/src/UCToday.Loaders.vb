' Loads the control's dashboard data from SQL Server stored procedures and binds it into Janus
' grids, a schedule and tab pages, all filtered by the from and to cancel-date pickers. Most
' loaders follow one pattern: a Fill method disables its panel, wires a fresh SyleVio.ClassSQL
' instance's DBGetComplete event to a View callback, and calls dbget. The callback stores the
' DataSet and table name in fields, rebinds the control and re-enables the panel. The order
' loaders chain header then detail, so both tables exist before a relation joins them. The
' calendar, customer and order loaders each set a Ran flag and then call EnableViewChartButton.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports Janus
Imports Janus.Windows.GridEX


Partial Public Class UCToday
    Inherits System.Windows.Forms.UserControl

    '================================================


    '==================================================

    '


    Private Sub FillTopSlsm()
        ' A new ClassSQL instance is created for each request and stored in the shared CmpSQL
        ' field, so the handler attached below belongs only to this query's instance; the other
        ' loaders overwrite the same field.
        CmpSQL = New SyleVio.ClassSQL
        ' Group 0 is disabled and collapsed while the query runs; ShowTopSLSM re-enables the group
        ' named Rep Open Orders once results arrive.
        Me.ExplorerBar1.Groups(0).Enabled = False
        Me.ExplorerBar1.Groups(0).Expanded = False
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewTopSlsm
        ' The pickers are sent as text in the current culture's short date format inside N'...'
        ' literals, so the procedure receives strings. The third argument names the result table
        ' that RebindTopSlsm binds to.
        CmpSQL.dbget("EXEC GetTOPSLSMs @FromDate = N'" + Me.cmbFromCancelDate.Value.ToShortDateString + "',@ToDate = N'" + Me.cmbToCancelDate.Value.ToShortDateString + "' ", ZenvoMex.Profiler.SQLConnection, "TOP SLSM DOLLARS")
    End Sub
    ''' <summary>
    ''' Completion callback for FillTopSlsm: keeps the DataSet and table name in fields, and rebinds
    ''' before re-enabling the panel so it never opens on stale columns.
    ''' </summary>
    Protected Sub ViewTopSlsm(ByVal slsmDTSGrid As DataSet, ByVal slsmDTSTable As String)
        DTSTopSlsm = slsmDTSGrid
        TableTopSlsm = slsmDTSTable
        RebindTopSlsm()
        ShowTopSLSM()
    End Sub
    Private Sub ShowTopSLSM()
        Me.ExplorerBar1.Groups("Rep Open Orders").Enabled = True
    End Sub
    Private Sub RebindTopSlsm()

        ' Binds to the fixed table name passed to dbget rather than to TableTopSlsm, so the two
        ' must stay equal.
        Me.GridEXTopSlsm.SetDataBinding(DTSTopSlsm, "TOP SLSM DOLLARS")
        ' Clearing then retrieving rebuilds the columns from the returned schema, so a changed
        ' result set shows its new columns. AutoSizeColumns has to come after this because it can
        ' only size columns that exist.
        Me.GridEXTopSlsm.ClearStructure()
        Me.GridEXTopSlsm.RetrieveStructure()
        GridEXTopSlsm.AutoSizeColumns()
        Me.GridEXTopSlsm.ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEXTopSlsm.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 168, 211, 255)
        Me.GridEXTopSlsm.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
        Me.GridEXTopSlsm.RootTable.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
        Me.GridEXTopSlsm.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False

        Me.GridEXTopSlsm.Visible = True


    End Sub

    Private Sub FillTopStyle()
        CmpSQL = New SyleVio.ClassSQL
        ' Same pattern as FillTopSlsm, using group 2; ShowTopStyle later re-enables the group
        ' named Top Styles.
        Me.ExplorerBar1.Groups(2).Enabled = False
        Me.ExplorerBar1.Groups(2).Expanded = False
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewTopStyles
        ' The result table is named TOP STYLE COLOR, and RebindTopStyle binds to that same
        ' literal.
        CmpSQL.dbget("EXEC GetTOPStyleColor @FromDate = N'" + Me.cmbFromCancelDate.Value.ToShortDateString + "',@ToDate = N'" + Me.cmbToCancelDate.Value.ToShortDateString + "' ", ZenvoMex.Profiler.SQLConnection, "TOP STYLE COLOR")
    End Sub
    Protected Sub ViewTopStyles(ByVal styleDTSGrid As DataSet, ByVal styleDTSTable As String)
        DTSTopStyle = styleDTSGrid
        TableTopStyle = styleDTSTable
        RebindTopStyle()
        ShowTopStyle()
    End Sub
    Private Sub ShowTopStyle()
        Me.ExplorerBar1.Groups("Top Styles").Enabled = True
    End Sub
    Private Sub RebindTopStyle()
        ' Rebuilds the columns from the schema before sizing them, as in RebindTopSlsm.
        Me.GridEXTopStyles.SetDataBinding(DTSTopStyle, "TOP STYLE COLOR")
        Me.GridEXTopStyles.ClearStructure()
        Me.GridEXTopStyles.RetrieveStructure()
        Me.GridEXTopStyles.AutoSizeColumns()
        Me.GridEXTopStyles.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.GridEXTopStyles.Visible = True

    End Sub
    Private Sub FillTopCustomer()
        CmpSQL = New SyleVio.ClassSQL
        ' Group 1 is disabled and collapsed until ViewTopCustomer re-enables the group named
        ' Customer Orders.
        Me.ExplorerBar1.Groups(1).Enabled = False
        Me.ExplorerBar1.Groups(1).Expanded = False
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewTopCustomer
        CmpSQL.dbget("EXEC GetTOPCustomers @FromDate = N'" + Me.cmbFromCancelDate.Value.ToShortDateString + "',@ToDate = N'" + Me.cmbToCancelDate.Value.ToShortDateString + "' ", ZenvoMex.Profiler.SQLConnection, "TOP CUSTOMER")
    End Sub
    Protected Sub ViewTopCustomer(ByVal cDTSGrid As DataSet, ByVal cDTSTable As String)
        DTSTopCustomer = cDTSGrid
        TableTopCustomer = cDTSTable
        RebindTopCustomer()
        ShowTopCustomer()
    End Sub
    Private Sub ShowTopCustomer()
        Me.ExplorerBar1.Groups("Customer Orders").Enabled = True
    End Sub

    Private Sub RebindTopCustomer()

        ' Binds to the literal TOP CUSTOMER name given to dbget in FillTopCustomer.
        Me.GridEXTopCustomer.SetDataBinding(DTSTopCustomer, "TOP CUSTOMER")
        Me.GridEXTopCustomer.ClearStructure()
        Me.GridEXTopCustomer.RetrieveStructure()
        Me.GridEXTopCustomer.AutoSizeColumns()
        Me.GridEXTopCustomer.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        ' Guards the Columns(0) access, so a DataSet with no tables never reaches the width
        ' assignment.
        If DTSTopCustomer.Tables.Count > 0 Then
            GridEXTopCustomer.RootTable.Columns(0).Width = 60
        End If
        Me.GridEXTopCustomer.Visible = True
    End Sub

    Private Sub FillupDayCalendar()
        Me.UiTabPageDay.Enabled = False  'Turn off Day portion of Tab
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewDayCalendar
        ' Single quotes in the status are doubled so they stay inside the SQL literal, and a %
        ' follows the trimmed text. For example, a status of " OPEN " is sent as 'OPEN%'.
        Dim sql As String = "EXEC GETTODAYCALENDAR @FromDate = N'" + Me.cmbFromCancelDate.Value.ToShortDateString + "',@ToDate = N'" + Me.cmbToCancelDate.Value.ToShortDateString + "', @Status = '" + Me.Status.Trim.Replace("'", "''") + "%' "
        CmpSQL.dbget(sql, ZenvoMex.Profiler.SQLConnection, "GETTODAYCALENDAR")
    End Sub
    ''' <summary>
    ''' Completion callback for FillupDayCalendar; the day tab it disabled is re-enabled at the end
    ''' of RebindDayCalendar.
    ''' </summary>
    Protected Sub ViewDayCalendar(ByVal VDDTSGrid As DataSet, ByVal VDDTSTable As String)
        DTSDayCalendar = VDDTSGrid
        TableDayCalendar = VDDTSTable
        RebindDayCalendar()
        ' Both rebinds read Tables(0) of the same DataSet, so they can only run after the data has
        ' arrived.
        RebindDayGridexYear()
        'After Data is here...not until
    End Sub

    ''' <summary>
    ''' Turns each cancel-date row into an 8:00 AM appointment whose text is the row's units or
    ''' dollars. Rows that share a day are merged into one appointment holding their sum. The
    ''' schedule stays hidden while it is rebuilt and is shown afterward.
    ''' </summary>
    Private Sub RebindDayCalendar()

        Me.ScheduleDay.View = Janus.Windows.Schedule.ScheduleView.Month
        Me.ScheduleDay.Visible = False
        Me.ScheduleDay.AllowEdit = False
        Me.ScheduleDay.AllowAppointmentDrag = Janus.Windows.Schedule.AllowAppointmentDrag.None
        Me.ScheduleDay.AddNewMode = Janus.Windows.Schedule.AddNewMode.None
        Me.ScheduleDay.ClockStyle = Janus.Windows.Schedule.ClockStyle.Analog
        ' Clearing first means a reload replaces the previous range's appointments instead of
        ' adding to them.
        Me.ScheduleDay.Appointments.Clear()
        Dim appt, apptExisting As Janus.Windows.Schedule.ScheduleAppointment
        Dim rowIndex As Integer
        Dim added As Double = 0.5
        Dim _sdate As Date
        Dim _matchedAppts As Janus.Windows.Schedule.ScheduleAppointment()

        Me.DTSDayCalendar.Tables(0).Select()
        For rowIndex = 0 To Me.DTSDayCalendar.Tables(0).Rows.Count - 1

            'Get Math from Start of Day's dates to an incemented day (plus 12 hours)
            _sdate = CDate(Me.DTSDayCalendar.Tables(0).Rows(rowIndex).Item("CANCEL") + " 8:00:00 AM")

            ' MonthChartSELECTION picks the measure: UNITS shows whole numbers with N0, and any
            ' other value shows currency with C.
            If MonthChartSELECTION = "UNITS" Then
                'Populate Daily Calendar here
                appt = New Janus.Windows.Schedule.ScheduleAppointment(_sdate, Format(Me.DTSDayCalendar.Tables(0).Rows(rowIndex).Item("UNITS"), "N0"))
            Else
                'Populate Daily Calendar Here
                appt = New Janus.Windows.Schedule.ScheduleAppointment(_sdate, Format(Me.DTSDayCalendar.Tables(0).Rows(rowIndex).Item("DOLLARS"), "C"))
            End If

            ' Merge step. Because every appointment starts at 8:00 AM, a second row for the same
            ' cancel day finds the first appointment here. Its text is parsed back to a number and
            ' summed, so rows of 1,200 and 300 units leave one appointment reading 1,500, and the
            ' newly built appt is not added.
            _matchedAppts = Me.ScheduleDay.GetAppointmentsFromDate(_sdate)
            If _matchedAppts.Length > 0 Then
                'found a matched appointment
                apptExisting = _matchedAppts(0)
                'Get Total
                If MonthChartSELECTION = "UNITS" Then
                    apptExisting.Text = Format(CInt(appt.Text) + CInt(apptExisting.Text), "N0")
                Else
                    apptExisting.Text = Format(CDbl(appt.Text) + CDbl(apptExisting.Text), "C")
                End If

            Else
                ' The first row for a day is added as its own appointment with a fixed owner
                ' value.
                appt.Owner = "Doe"
                Me.ScheduleDay.Appointments.Add(appt) 'Add can also have a date parameter
            End If

        Next

        'Show Calendar...set Date of Calendar...
        If Me.DTSDayCalendar.Tables(0).Rows.Count > 0 Then
            ' Opens the view on the first row's cancel date; with no rows, the schedule keeps its
            ' current date.
            Me.ScheduleDay.Date = CDate(Me.DTSDayCalendar.Tables(0).Rows(0).Item("CANCEL"))
        End If
        'When done creating day swap to day view
        Me.ScheduleDay.Visible = True
        ' The day tab disabled in FillupDayCalendar becomes usable only once every appointment is
        ' in place.
        Me.UiTabPageDay.Enabled = True


        ' Records that the calendar load finished. RanOrders and RanDetail are set the same way
        ' before their own EnableViewChartButton calls.
        RanCalendar = True
        EnableViewChartButton()
        Exit Sub

    End Sub
    ''' <summary>
    ''' Builds a one-row table of month totals from the same calendar rows, using the same
    ''' units-or-dollars choice as the schedule.
    ''' </summary>
    Private Sub RebindDayGridexYear()

        ' Slots 1 to 12 are filled by Date.Month and slot 13 holds the total; slot 0 stays unused.
        ' For example, January 100 and February 250.50 give a total of 350.50.
        Dim year(13) As Decimal
        ' N0 is used for units and C for dollars, matching the appointment text.
        Dim StringFormat As String
        '======================================================
        'Create a new DataTable.
        Dim table As New DataTable
        '======================================================
        'Format Totals
        '======================================================

        If MonthChartSELECTION = "UNITS" Then
            StringFormat = "N0"
        Else
            StringFormat = "C"
        End If
        '======================================================
        table.Columns.Add(New DataColumn("YEAR", GetType(String)))
        ' Every column is a string because each cell is stored already formatted.
        table.Columns.Add(New DataColumn("January", GetType(String)))
        table.Columns.Add(New DataColumn("February", GetType(String)))
        table.Columns.Add(New DataColumn("March", GetType(String)))
        table.Columns.Add(New DataColumn("April", GetType(String)))
        table.Columns.Add(New DataColumn("May", GetType(String)))
        table.Columns.Add(New DataColumn("June", GetType(String)))
        table.Columns.Add(New DataColumn("July", GetType(String)))
        table.Columns.Add(New DataColumn("August", GetType(String)))
        table.Columns.Add(New DataColumn("September", GetType(String)))
        table.Columns.Add(New DataColumn("October", GetType(String)))
        table.Columns.Add(New DataColumn("November", GetType(String)))
        table.Columns.Add(New DataColumn("December", GetType(String)))
        table.Columns.Add(New DataColumn("Total", GetType(String)))
        Dim i As Integer
        Dim d As Date
        ' Each row's amount is added to the slot of its cancel month, so rows from different years
        ' fall into the same month slots. d keeps the last row's date, and its year labels the
        ' output row. With no rows, d keeps its default Date value and every month shows zero.
        For i = 0 To Me.DTSDayCalendar.Tables(0).Rows.Count - 1
            d = Me.DTSDayCalendar.Tables(0).Rows(i).Item("CANCEL")

            If MonthChartSELECTION = "UNITS" Then
                'Populate Monthly Chart total units here
                year(d.Month) += Me.DTSDayCalendar.Tables(0).Rows(i).Item("UNITS")
            Else
                'Populate Monthly Chart total Dollars here
                year(d.Month) += Me.DTSDayCalendar.Tables(0).Rows(i).Item("DOLLARS")
            End If

        Next

        '===================================================================================
        'Get the Total Columns
        '===================================================================================
        year(13) = year(1) + year(2) + year(3) + year(4) + year(5) + year(6) + year(7) + year(8) + year(9) + year(10) + year(11) + year(12)
        '===================================================================================
        Dim Rows As DataRowCollection = table.Rows
        '===================================================================================

        Rows.Add(New String() {d.Year.ToString, Format(year(1), StringFormat), Format(year(2), StringFormat), Format(year(3), StringFormat), _
                                               Format(year(4), StringFormat), Format(year(5), StringFormat), Format(year(6), StringFormat), _
                                               Format(year(7), StringFormat), Format(year(8), StringFormat), Format(year(9), StringFormat), _
                                               Format(year(10), StringFormat), Format(year(11), StringFormat), Format(year(12), StringFormat), _
                                               Format(year(13), StringFormat)})

        '===================================================================================
        '===================================================================================
        Me.GridEXYear.DataSource = table
        ' RetrieveStructure builds the grid's columns from the new single-row table.
        Me.GridEXYear.RetrieveStructure()
        Me.GridEXYear.ColumnAutoResize = True
        Me.GridEXYear.Visible = True
        '===================================================================================

    End Sub
    Private Sub ShowCalendar()

    End Sub

    ''' <summary>
    ''' Adds two red, bold format conditions to the customers grid and then starts OrdersBGW. The
    ''' data itself is filled in OrdersBGW_RunWorkerCompleted.
    ''' </summary>
    Private Sub FillupCustomers()
        'Build up Comparer based on values

        Dim format As New GridEXFormatCondition(Me.GridEXCustomers.RootTable.Columns("START"), ConditionOperator.NotEqual, Today())
        ' The first condition highlights the START cell when START is not today's date.
        format.FormatStyle.ForeColor = Color.Red
        format.FormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        format.TargetColumn = Me.GridEXCustomers.RootTable.Columns("START")
        Me.GridEXCustomers.RootTable.FormatConditions.Add(format)

        ' The same variable is reused for a second condition, which is driven by a composite
        ' filter rather than a single column comparison.
        format = New GridEXFormatCondition
        Dim addFilter As New GridEXFilterCondition(Me.GridEXCustomers.RootTable.Columns("CANCEL"), ConditionOperator.LessThan, Today())
        'Add Conditions to Filter
        addFilter.AddCondition(New GridEXFilterCondition(Me.GridEXCustomers.RootTable.Columns("STATUS"), ConditionOperator.BeginsWith, "S"))
        ' CANCEL before today is combined with the STATUS prefix tests for S and C, and the CANCEL
        ' cell is highlighted when this filter matches.
        addFilter.AddCondition(New GridEXFilterCondition(Me.GridEXCustomers.RootTable.Columns("STATUS"), ConditionOperator.BeginsWith, "C"))
        'Link Filter to SQL
        format.FilterCondition = addFilter

        format.FormatStyle.ForeColor = Color.Red
        format.FormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

        format.TargetColumn = Me.GridEXCustomers.RootTable.Columns("CANCEL")
        Me.GridEXCustomers.RootTable.FormatConditions.Add(format)

        ' The customer tab stays disabled until the worker's completion handler fills and shows
        ' the grid.
        Me.UiTabPageCustomer.Enabled = False
        Me.OrdersBGW.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs when OrdersBGW finishes and performs the table-adapter fill itself. BackgroundWorker
    ''' raises this event through the context captured when RunWorkerAsync was called, so the grid
    ''' is updated from that thread.
    ''' </summary>
    Private Sub OrdersBGW_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles OrdersBGW.RunWorkerCompleted

        ' A new connection is built from the profiler's connection string on every load.
        Me.GetTodayCustomersTableAdapter.Connection = New SqlClient.SqlConnection(ZenvoMex.Profiler.SQLConnection)
        ' Each picker value goes through ToShortDateString and back to a nullable Date, which
        ' drops the time of day. A value at 3:00 PM therefore reaches the query as midnight of
        ' that day.
        Me.GetTodayCustomersTableAdapter.Fill(Me.AMSDataSet.GetTodayCustomers, CType(Me.cmbFromCancelDate.Value.ToShortDateString, Nullable(Of Date)), CType(Me.cmbToCancelDate.Value.ToShortDateString, Nullable(Of Date)))

        Me.GridEXCustomers.AutoSizeColumns()
        Me.GridEXCustomers.Visible = True
        Me.UiTabPageCustomer.Enabled = True


        ' Marks the customer load as finished before the chart button state is re-evaluated.
        RanOrders = True
        EnableViewChartButton()

    End Sub

    ''' <summary>
    ''' Labels the first cell of grand-total and group-total rows; all other rows are left
    ''' unchanged.
    ''' </summary>
    Private Sub GridEXCustomers_FormattingRow(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles GridEXCustomers.FormattingRow
        'Change the total cells text
        If e.Row.RowType = RowType.TotalRow Then
            e.Row.Cells(0).Text = "Totals:"
        End If
        'Change the group total cells text
        If e.Row.RowType = RowType.GroupTotalRow Then
            e.Row.Cells(0).Text = "SubTotals:"
        End If
    End Sub
    ''' <summary>
    ''' Starts a two-step load: header rows first, after which ViewOrdersHeaderGrid requests the
    ''' details. The detail tab stays hidden and disabled until RebindOrdersGrid finds header rows.
    ''' </summary>
    Private Sub FillupOrdersHeader()
        'hide tab pages
        Me.UiTabPageDetail.Enabled = False
        Me.UiTabPageDetail.Visible = False
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewOrdersHeaderGrid
        CmpSQL.dbget(" EXEC GETAINQ3ORDERS @FromDate = N'" + Me.cmbFromCancelDate.Value.ToShortDateString + "',@ToDate = N'" + Me.cmbToCancelDate.Value.ToShortDateString + "' ", ZenvoMex.Profiler.SQLConnection, "AINQ3_HEADER")
    End Sub
    Protected Sub ViewOrdersHeaderGrid(ByVal OHDTSGrid As DataSet, ByVal OHDTSTable As String)
        DTSOrdersHeader = OHDTSGrid
        TableOrdersHeader = OHDTSTable
        ' Details are requested only after the header is stored, because ViewOrdersDetailGrid adds
        ' its table to DTSOrdersHeader.
        FillupOrdersDetail()
    End Sub
    ''' <summary>
    ''' It depends on DTSOrdersHeader and TableOrdersHeader already being set by a header load,
    ''' since its callback writes into that DataSet.
    ''' </summary>
    Public Sub FillupOrdersDetail()
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewOrdersDetailGrid
        CmpSQL.dbget("EXEC GETAINQ3DETAIL @FromDate = N'" + Me.cmbFromCancelDate.Value.ToShortDateString + "',@ToDate = N'" + Me.cmbToCancelDate.Value.ToShortDateString + "' ", ZenvoMex.Profiler.SQLConnection, "AINQ3_DETAIL")

    End Sub
    Protected Sub ViewOrdersDetailGrid(ByVal ODDTSGrid As DataSet, ByVal ODDTSTable As String)
        DTSOrdersDetail = ODDTSGrid
        tableOrdersDetail = ODDTSTable
        ' A copy is added because a DataTable can belong to only one DataSet, and the original is
        ' still owned by the detail DataSet.
        DTSOrdersHeader.Tables.Add(ODDTSGrid.Tables(ODDTSTable).Copy)
        Dim masterCol As DataColumn = DTSOrdersHeader.Tables(TableOrdersHeader).Columns("OrderID")
        Dim detailCol As DataColumn = DTSOrdersHeader.Tables(tableOrdersDetail).Columns("OrderID")
        ' Joins header and detail on OrderID. With createConstraints set to False, no unique or
        ' foreign-key constraint is created, so detail rows without a matching header do not stop
        ' the load.
        Dim custDetailRelation As New DataRelation("parent2Child", masterCol, detailCol, False)
        ' Adding through ParentRelations also registers the relation with the DataSet, which is
        ' where the hierarchical grid finds the child table.
        DTSOrdersHeader.Tables(tableOrdersDetail).ParentRelations.Add(custDetailRelation)
        RebindOrdersGrid()
    End Sub
    Protected Sub RebindOrdersGrid()
        Me.GridEXOrders.Visible = False
        Me.GridEXOrders.SetDataBinding(DTSOrdersHeader, TableOrdersHeader)
        ' RetrieveStructure(True) also builds child tables from the DataSet's relations, which
        ' provides the RootTable.ChildTables(0) used below.
        Me.GridEXOrders.RetrieveStructure(True)

        ' Styling runs only when the header table has rows; otherwise the grid stays hidden and
        ' the detail tab stays disabled and hidden.
        If DTSOrdersHeader.Tables(0).Rows.Count > 0 Then
            Me.GridEXOrders.Hierarchical = True
            Me.GridEXOrders.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            Me.GridEXOrders.FlatBorderColor = System.Drawing.Color.MediumBlue
            Me.GridEXOrders.RootTable.HeaderFormatStyle.BackColor = System.Drawing.Color.DodgerBlue
            Me.GridEXOrders.RootTable.HeaderFormatStyle.Alpha = 100
            Me.GridEXOrders.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Opaque
            Me.GridEXOrders.RootTable.HeaderFormatStyle.ForeColor = System.Drawing.Color.MediumBlue
            Me.GridEXOrders.CardColumnHeaderFormatStyle.BackColor = System.Drawing.Color.AliceBlue
            Me.GridEXOrders.SelectedFormatStyle.BackColor = System.Drawing.Color.DodgerBlue
            Me.GridEXOrders.GroupByBoxFormatStyle.BackColor = System.Drawing.Color.SlateGray
            Me.GridEXOrders.GroupByBoxInfoFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 177, 182, 199)
            Me.GridEXOrders.GroupByBoxInfoFormatStyle.ForeColor = System.Drawing.Color.SlateGray
            Me.GridEXOrders.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            Me.GridEXOrders.GroupRowFormatStyle.BackColor = System.Drawing.Color.SlateGray
            Me.GridEXOrders.GroupRowFormatStyle.ForeColor = System.Drawing.Color.Yellow
            Me.GridEXOrders.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
            Me.GridEXOrders.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.AliceBlue
            Me.GridEXOrders.AlternatingColors = True
            Me.GridEXOrders.FilterRowFormatStyle.BackColor = System.Drawing.Color.Yellow
            ' The column names used from here on must match the procedures' result columns
            ' exactly, including Special Instuctions as it is spelled.
            Me.GridEXOrders.RootTable.Columns("NAME").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList
            Me.GridEXOrders.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat

            Me.GridEXOrders.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(255, 177, 182, 199)
            Me.GridEXOrders.ControlStyle.ScrollBarColor = System.Drawing.Color.LightSlateGray
            Me.GridEXOrders.ControlStyle.ControlTextColor = System.Drawing.Color.MediumBlue
            Me.GridEXOrders.RowFormatStyle.ForeColor = System.Drawing.Color.Black
            Me.GridEXOrders.RootTable.Columns("OrderID").CellStyle.BackColor = System.Drawing.Color.FromArgb(255, 177, 182, 199)
            Me.GridEXOrders.RootTable.Columns("OrderID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            Me.GridEXOrders.RootTable.Columns("PO").EditType = Janus.Windows.GridEX.EditType.TextBox
            Me.GridEXOrders.RootTable.Columns("DEPT").EditType = Janus.Windows.GridEX.EditType.TextBox
            Me.GridEXOrders.RootTable.Columns("Priority").EditType = Janus.Windows.GridEX.EditType.TextBox
            Me.GridEXOrders.RootTable.Columns("Special Instuctions").EditType = Janus.Windows.GridEX.EditType.TextBox
            Me.GridEXOrders.RootTable.Columns("TERMS").EditType = Janus.Windows.GridEX.EditType.TextBox
            Me.GridEXOrders.RootTable.Columns("YEARMONTH").Visible = False
            Me.GridEXOrders.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.None

            Me.GridEXOrders.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
            Me.GridEXOrders.AutoSizeColumns()


            ' Child columns are sized in their own call, with the child table passed in.
            Me.GridEXOrders.AutoSizeColumns(Me.GridEXOrders.RootTable.ChildTables(0))

            Me.GridEXOrders.RootTable.ChildTables(0).TotalRow = InheritableBoolean.True


            '======================================================================
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("OrderID").Visible = False
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("YEARMONTH").Visible = False
            ' Units and DOLLARS are summed into the child total row enabled above, and the dollar
            ' total is shown as currency.
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("Units").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("DOLLARS").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("DOLLARS").TotalFormatString = "c"
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("STYLE").Width = 75
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("Invoice").Width = 50
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("Pick Ticket").Width = 50
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("Ship Via").Width = 150
            ' A three-section format for positive, negative and zero values: 1234 shows as 1,234,
            ' -1234 as (1,234), and 0 as a single space, so zero sizes look blank.
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S1").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S2").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S3").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S4").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S5").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S6").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S7").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S8").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S9").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S11").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S10").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.RootTable.ChildTables(0).Columns("S12").FormatString = "###,##0;(###,##0); "
            Me.GridEXOrders.Visible = True
            Me.UiTabPageDetail.Enabled = True
            Me.UiTabPageDetail.Visible = True
        Else
            Me.GridEXOrders.Visible = False
        End If

        ' Set whether or not any rows came back, so the chart button logic treats the detail load
        ' as finished either way.
        RanDetail = True
        EnableViewChartButton()




    End Sub

End Class
