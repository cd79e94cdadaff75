' Loads the dashboard panels of this control for the month picked in the year and month combos:
' top contractors, customers and styles in the explorer bar groups, a day calendar with a year
' summary, a contractor grid, and WIP header and detail data. Each Fill method disables its panel,
' creates a new CmpSQL, attaches one View handler to DBGetComplete and sends a SQL batch. The
' handler stores the returned DataSet and table name in shared fields, then calls the Rebind and
' Show methods that bind the grids and enable the panel again. Every query switches catalog with
' USE and filters on the number Val builds from the year and month text. The WIP detail query is
' only sent from the header's handler, so header data is stored before detail loading starts.
Imports ZenvoMex.Profiler
Imports SyleVio.ClassSQL
Imports Janus.Windows.GridEX
Imports System.ComponentModel

Partial Public Class UCTodayWIP
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

#End Region

	'******** Load Explorer Bar Contractor Totals
	Private Sub FillTopContractor()

		' The schema prefix for the contractor views is the login name, except that the sa login
		' uses dbo; a closing bracket in the name is doubled below so it stays inside the
		' bracketed identifier.
		Dim SchemaName As String = SQLUserName
		If SchemaName = "sa" Then
			SchemaName = "dbo"
		End If

		' Group 0 holds the contractor grid; it stays disabled and collapsed until
		' ShowTopContractor runs from the completion handler.
		ExplorerBar1.Groups(0).Enabled = False
		ExplorerBar1.Groups(0).Expanded = False


		' '***********************************************************
		' Get information for Chart and Totals.
		' '***********************************************************
		CmpSQL = New SyleVio.ClassSQL
		' Results come back through DBGetComplete to ViewTopContractor, which receives the DataSet
		' and the table name passed to dbget.
		AddHandler CmpSQL.DBGetComplete, AddressOf ViewTopContractor

		Dim Sqlcmd As String
		' The units radio button picks the units view, otherwise the costs view; both return the
		' same columns. SET ROWCOUNT 10 keeps the ten best rows by TOTAL = (OPEN + FIRSTS) -
		' (DAMAGES + SECONDS + LOST + INCOMPLETE); for example 100 open and 50 firsts, less 5
		' damages, 10 seconds and 5 incomplete, gives 130.
		If rbtnUnits.Checked Then
			' Val turns the joined year and month text into a number; empty text yields 0, so the
			' filter becomes YEARMONTH=0.
			Sqlcmd = "USE " & CurrentCatalog & " BEGIN SET ROWCOUNT 10 SELECT  NAME," & _
						" ([OPEN] + FIRSTS) - (DAMAGES + SECONDS + LOST + INCOMPLETE) AS TOTAL, [OPEN]," & _
						" [FIRSTS], [DAMAGES], [SECONDS], [LOST], [INCOMPLETE], [CONTR-NO] " & _
						" FROM [" + Replace(SchemaName.Trim, "]", "]]") + "].[TOP CONTRACTOR UNITS] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" ORDER BY " & _
						" ([OPEN] + FIRSTS) - (DAMAGES + SECONDS + LOST + INCOMPLETE) DESC" & _
						" END"

		Else
			Sqlcmd = "USE " & CurrentCatalog & " BEGIN SET ROWCOUNT 10 SELECT  NAME," & _
						" ([OPEN] + FIRSTS) - (DAMAGES + SECONDS + LOST + INCOMPLETE) AS TOTAL, [OPEN]," & _
						" [FIRSTS], [DAMAGES], [SECONDS], [LOST], [INCOMPLETE], [CONTR-NO] " & _
						" FROM [" + Replace(SchemaName.Trim, "]", "]]") + "].[TOP CONTRACTOR COSTS] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" ORDER BY " & _
						" ([OPEN] + FIRSTS) - (DAMAGES + SECONDS + LOST + INCOMPLETE) DESC" & _
						" END"
		End If

		' "TOP CONTRACTOR" names the table in the returned DataSet; RebindContractor binds to the
		' same literal, so the two must stay equal.
		CmpSQL.dbget(Sqlcmd, SQLConnection, "TOP CONTRACTOR")

	End Sub

	''' <summary>
	''' The DataSet is kept in shared fields before rebinding because RebindContractor reads
	''' DTSTopSlsm, not these arguments.
	''' </summary>
	Protected Sub ViewTopContractor(ByVal slsmDTSGrid As DataSet, ByVal slsmDTSTable As String)

		DTSTopSlsm = slsmDTSGrid
		TableTopSlsm = slsmDTSTable
		' '****** Rebind Grid
		RebindContractor()
		ShowTopContractor()

	End Sub

	Private Sub ShowTopContractor()
		ExplorerBar1.Groups(0).Enabled = True
	End Sub

	Private Sub RebindContractor()
		GridEXTopSlsm.SetDataBinding(DTSTopSlsm, "TOP CONTRACTOR")
		' ClearStructure then RetrieveStructure rebuild the columns from the newly bound table so
		' columns from an earlier load do not remain; AutoSizeColumns comes after so widths fit
		' the new data.
		GridEXTopSlsm.ClearStructure()
		GridEXTopSlsm.RetrieveStructure()
		GridEXTopSlsm.AutoSizeColumns()
		GridEXTopSlsm.ColumnHeaders = InheritableBoolean.True
		GridEXTopSlsm.HeaderFormatStyle.BackColor = Color.FromArgb(255, 220, 171, 171)
		GridEXTopSlsm.HeaderFormatStyle.Appearance = Appearance.Flat
		GridEXTopSlsm.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed
		GridEXTopSlsm.AllowEdit = InheritableBoolean.False
		GridEXTopSlsm.Visible = True
	End Sub

	'******** Load Explorer Bar Top Styles
	Public Sub FillTopStyle()

		' Group 2 holds the top styles grid; it is disabled and collapsed until ShowTopStyle runs
		' from the handler.
		ExplorerBar1.Groups(2).Enabled = False
		ExplorerBar1.Groups(2).Expanded = False


		' '***********************************************************
		' Get information for Chart and Totals.
		' '***********************************************************
		CmpSQL = New SyleVio.ClassSQL
		AddHandler CmpSQL.DBGetComplete, AddressOf ViewTopStyles
		CmpSQL.SQLConnectionString = SQLConnection
		' MonthChartSELECTION is spliced in as a column name, so the rows show the chosen measure,
		' while the order is always by DOLLARS descending and TOP 10 keeps the first ten.
		CmpSQL.dbget("USE " & CurrentCatalog & " BEGIN SELECT TOP 10 STYLE, COLOR, [DESCR-2]," & MonthChartSELECTION & _
						" FROM [TOP STYLE COLOR] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" ORDER BY " & _
						" DOLLARS DESC" & _
						" END", SQLConnection, "TOP STYLE COLOR")

	End Sub

	Protected Sub ViewTopStyles(ByVal styleDTSGrid As DataSet, ByVal styleDTSTable As String)

		DTSTopStyle = styleDTSGrid
		TableTopStyle = styleDTSTable
		' '****** Rebind Grid

		RebindTopStyle()
		ShowTopStyle()

	End Sub

	Private Sub ShowTopStyle()
		ExplorerBar1.Groups(2).Enabled = True
	End Sub

	Private Sub RebindTopStyle()
		' The literal table name matches the one passed to dbget in FillTopStyle.
		GridEXTopStyles.SetDataBinding(DTSTopStyle, "TOP STYLE COLOR")
		GridEXTopStyles.ClearStructure()
		GridEXTopStyles.RetrieveStructure()
		GridEXTopStyles.AutoSizeColumns()
		GridEXTopStyles.AllowEdit = InheritableBoolean.False
		GridEXTopStyles.Visible = True
	End Sub

	Public Sub FillTopCustomer()
		' Group 1 holds the top customer grid, disabled and collapsed until ShowTopCustomer runs.
		ExplorerBar1.Groups(1).Enabled = False
		ExplorerBar1.Groups(1).Expanded = False

		CmpSQL = New SyleVio.ClassSQL
		AddHandler CmpSQL.DBGetComplete, AddressOf ViewTopCustomer
		CmpSQL.SQLConnectionString = SQLConnection
		' Same pattern as the styles query: the ten customers with the most DOLLARS, with the
		' chosen measure column after bill-to number and name.
		CmpSQL.dbget("USE " & CurrentCatalog & " BEGIN" & _
						" SELECT TOP 10" & _
						"  [BILL-TO-NO], NAME," & MonthChartSELECTION & _
						" FROM [TOP CUSTOMER]" & _
						" WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" ORDER BY" & _
						" DOLLARS DESC" & _
						" END", SQLConnection, "TOP CUSTOMER")

	End Sub

	Protected Sub ViewTopCustomer(ByVal cDTSGrid As DataSet, ByVal cDTSTable As String)

		DTSTopCustomer = cDTSGrid
		TableTopCustomer = cDTSTable

		' '****** Rebind Grid
		RebindTopCustomer()
		ShowTopCustomer()

	End Sub

	Private Sub ShowTopCustomer()
		ExplorerBar1.Groups(1).Enabled = True
	End Sub

	Private Sub RebindTopCustomer()
		GridEXTopCustomer.SetDataBinding(DTSTopCustomer, "TOP CUSTOMER")
		GridEXTopCustomer.ClearStructure()
		GridEXTopCustomer.RetrieveStructure()
		GridEXTopCustomer.AutoSizeColumns()
		GridEXTopCustomer.AllowEdit = InheritableBoolean.False

		' Column 0 is BILL-TO-NO from the query; its width is only set when the DataSet holds a
		' table to take columns from.
		If DTSTopCustomer.Tables.Count > 0 Then
			GridEXTopCustomer.RootTable.Columns(0).Width = 60
		End If

		GridEXTopCustomer.Visible = True
	End Sub

	Private Sub FillupDayCalendar()
		' The day tab stays disabled until RebindDayCalendar finishes.
		UiTabPageDay.Enabled = False
		CmpSQL = New SyleVio.ClassSQL
		AddHandler CmpSQL.DBGetComplete, AddressOf ViewDayCalendar

		Dim Sqlcmd As String
		' A blank or empty Status does not compare greater than a single space, so the unfiltered
		' query is used; otherwise both halves filter on the status.
		If Status > " " Then
			Dim DeliveredStatus As String
			' FillupContractors shows a delivered status that begins with a space as '1ST', so for
			' '1ST' the delivered half here looks for a single space.
			If Status = "1ST" Then
				DeliveredStatus = " "
			Else
				DeliveredStatus = Status
			End If
			' Each half sums the chosen measure per CANCEL value; column 0 of the result is that
			' sum and column 1 the CANCEL value, the positions RebindDayCalendar and
			' RebindDayGridexYear read. Quotes in Status are doubled to keep it inside the
			' literal.
			Sqlcmd = "USE " & CurrentCatalog & " BEGIN SELECT SUM(" & MonthChartSELECTION & ")," & _
							"CANCEL FROM [TODAY DAY WIP OPEN] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & " AND [STATUS]='" + Replace(Status, "'", "''") + "'" & _
							" GROUP BY CANCEL" & _
							" UNION" & _
							" SELECT SUM(" & MonthChartSELECTION & ")," & _
							"CANCEL FROM [TODAY DAY WIP DELIVERED] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & " AND [STATUS]='" + Replace(DeliveredStatus, "'", "''") + "'" & _
							" GROUP BY CANCEL" & _
							" END"
		Else
			' Fill grid with data
			Sqlcmd = "USE " & CurrentCatalog & " BEGIN SELECT SUM(" & MonthChartSELECTION & ")," & _
							"CANCEL FROM [TODAY DAY WIP OPEN] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
							" GROUP BY CANCEL" & _
							" UNION" & _
							" SELECT SUM(" & MonthChartSELECTION & ")," & _
							"CANCEL FROM [TODAY DAY WIP DELIVERED] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
							" GROUP BY CANCEL" & _
							" END"
		End If


		CmpSQL.dbget(Sqlcmd, SQLConnection, "TODAY DAY WIP")

	End Sub

	''' <summary>
	''' The day calendar and the year summary are both built from the same stored DataSet, in that
	''' order.
	''' </summary>
	Protected Sub ViewDayCalendar(ByVal VDDTSGrid As DataSet, ByVal VDDTSTable As String)

		DTSDayCalendar = VDDTSGrid
		TableDayCalendar = VDDTSTable
		' '****** Rebind Grid
		RebindDayCalendar()
		RebindDayGridexYear()
	End Sub

	Private Sub RebindDayCalendar()
		Dim DayCalendarAppt As Janus.Windows.Schedule.ScheduleAppointment
		Dim DayGridAppt As Janus.Windows.Schedule.ScheduleAppointment

		' The schedule is hidden and made read-only while it is rebuilt, and Appointments.Clear
		' drops the entries from the last load.
		ScheduleDay.View = Janus.Windows.Schedule.ScheduleView.Day
		ScheduleDay.Visible = False
		ScheduleDay.AllowEdit = False
		ScheduleDay.AllowAppointmentDrag = Janus.Windows.Schedule.AllowAppointmentDrag.None
		ScheduleDay.AddNewMode = Janus.Windows.Schedule.AddNewMode.None
		ScheduleDay.ClockStyle = Janus.Windows.Schedule.ClockStyle.None
		ScheduleDay.Appointments.Clear()

		Dim i As Integer

		' time in double.
		Dim interval As Double = 0.5

		Dim BestDate As Date
		DTSDayCalendar.Tables(0).Select()
		For i = 0 To DTSDayCalendar.Tables(0).Rows.Count - 1
			' Each row's CANCEL value plus a fixed morning time becomes the appointment start, so
			' all rows for one day land on the same slot.
			BestDate = DTSDayCalendar.Tables(0).Rows(i).Item(1) + " 8:00:00 AM"
			If MonthChartSELECTION = "UNITS" Then
				' The text is the sum formatted with N0 for units, or C (currency) for any other
				' measure.
				DayCalendarAppt = New Janus.Windows.Schedule.ScheduleAppointment(BestDate, Format$(DTSDayCalendar.Tables(0).Rows(i).Item(0), "N0"))
			Else
				DayCalendarAppt = New Janus.Windows.Schedule.ScheduleAppointment(BestDate, Format$(DTSDayCalendar.Tables(0).Rows(i).Item(0), "C"))
			End If
			' Open and delivered rows for one day share a start time; when an appointment is
			' already there, both texts are converted back to numbers and added, e.g. 400 and 300
			' units show as 700, so each day keeps one appointment.
			Dim Coll As Janus.Windows.Schedule.ScheduleAppointment() = ScheduleDay.GetAppointmentsFromDate(BestDate)
			If Coll.Length > 0 Then
				DayGridAppt = Coll(0)
				' If it exists then combine appointment
				If MonthChartSELECTION = "UNITS" Then
					DayGridAppt.Text = Format$(CInt(DayCalendarAppt.Text) + CInt(DayGridAppt.Text), "N0")
				Else
					DayGridAppt.Text = Format$(CDec(DayCalendarAppt.Text) + CDec(DayGridAppt.Text), "C")
				End If
			Else
				' If it don't exist add a new appointment
				DayCalendarAppt.Owner = "Doe"
				ScheduleDay.Appointments.Add(DayCalendarAppt)
			End If
		Next i

		If DTSDayCalendar.Tables(0).Rows.Count > 0 Then
			' The view moves to the first row's day; with no rows the date is left as it was.
			ScheduleDay.Date = DTSDayCalendar.Tables(0).Rows(0).Item(1)
		End If
		ScheduleDay.Visible = True
		UiTabPageDay.Enabled = True
	End Sub

	''' <summary>
	''' Builds a one-row summary with a column per month plus Total, formatted like the calendar.
	''' </summary>
	Private Sub RebindDayGridexYear()
		Dim iCount As Integer
		' Indexes 1 to 12 hold the month sums and 13 the total; index 0 is not used.
		Dim MyArrayMonths(13) As Decimal
		Dim ReportField As String

		Dim tYear As Date
		Dim AmsDataTable As New DataTable

		' '***** Fill Column DATA
		If MonthChartSELECTION = "UNITS" Then
			ReportField = "N0"
		Else
			ReportField = "C"
		End If

		AmsDataTable.Columns.Add(New DataColumn("YEAR", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("January", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("February", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("March", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("April", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("May", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("June", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("July", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("August", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("September", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("October", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("November", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("December", GetType(String)))
		AmsDataTable.Columns.Add(New DataColumn("Total", GetType(String)))

		For iCount = 0 To DTSDayCalendar.Tables(0).Rows.Count - 1

			tYear = DTSDayCalendar.Tables(0).Rows(iCount).Item(1)
			' Each row's sum is added to the slot for the month of its CANCEL date; two March rows
			' of 500 and 250 leave 750 in slot 3.
			MyArrayMonths(tYear.Month) = MyArrayMonths(tYear.Month) + DTSDayCalendar.Tables(0).Rows(iCount).Item(0)
		Next

		' '****** Total Column
		MyArrayMonths(13) = MyArrayMonths(1) + MyArrayMonths(2) + MyArrayMonths(3) + MyArrayMonths(4) + MyArrayMonths(5) + MyArrayMonths(6) + MyArrayMonths(7) + MyArrayMonths(8) + MyArrayMonths(9) + MyArrayMonths(10) + MyArrayMonths(11) + MyArrayMonths(12)

		' '*****************Fill Column DATA
		Dim Row1 As DataRowCollection
		Row1 = AmsDataTable.Rows()
		' The YEAR cell uses the year of the last row read; with no rows every month is 0 and the
		' year comes from an unassigned Date.
		Row1.Add(New String() {tYear.Year.ToString, Format$(MyArrayMonths(1), ReportField), Format$(MyArrayMonths(2), ReportField), Format$(MyArrayMonths(3), ReportField), Format$(MyArrayMonths(4), ReportField), Format$(MyArrayMonths(5), ReportField), Format$(MyArrayMonths(6), ReportField), Format$(MyArrayMonths(7), ReportField), Format$(MyArrayMonths(8), ReportField), Format$(MyArrayMonths(9), ReportField), Format$(MyArrayMonths(10), ReportField), Format$(MyArrayMonths(11), ReportField), Format$(MyArrayMonths(12), ReportField), Format$(MyArrayMonths(13), ReportField)})

		' A new DataTable plus RetrieveStructure replaces the previous summary; ColumnAutoResize
		' fits the 14 columns to the grid width.
		GridEXYear.DataSource = AmsDataTable
		GridEXYear.RetrieveStructure()
		GridEXYear.ColumnAutoResize = True

	End Sub

	Private Sub FillupContractors()
		' The contractor tab is enabled again by RebindContractorsGrid only when rows come back.
		UiTabPageCustomer.Enabled = False
		CmpSQL = New SyleVio.ClassSQL
		AddHandler CmpSQL.DBGetComplete, AddressOf ViewContractorsGrid

		Dim Sqlcmd As String
		' The open view is taken whole with SELECT *, so its columns must match, in order, the
		' eight listed for the delivered view: CONTR-NO, NAME, CUT-NO, STATUS, UNITS, COST,
		' YEARMONTH, CANCEL. A delivered status whose first character is a space is shown as
		' '1ST'.
		Sqlcmd = "USE " & CurrentCatalog & " BEGIN SELECT * FROM [TODAY CONTRACTOR OPEN] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" UNION" & _
						" SELECT [CONTR-NO], [NAME], [CUT-NO]," & _
						" [STATUS]= CASE " & _
						" WHEN SUBSTRING([STATUS],1,1) = ' ' THEN '1ST' ELSE [STATUS] END," & _
						" [UNITS], [COST], [YEARMONTH], [CANCEL]" & _
						" FROM [TODAY CONTRACTOR DELIVERED] WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" END"

		CmpSQL.dbget(Sqlcmd, SQLConnection, "TODAY CONTRACTOR")

	End Sub

	Protected Sub ViewContractorsGrid(ByVal VCDTSGrid As DataSet, ByVal VCDTSTable As String)

		' The DataSet is stored before rebinding because RebindContractorsGrid reads DTSCustomers
		' and TableCustomers.
		DTSCustomers = VCDTSGrid
		TableCustomers = VCDTSTable
		' '****** Rebind Grid
		RebindContractorsGrid()
	End Sub

	Protected Sub RebindContractorsGrid()
		GridEXCustomers.Visible = False
		' Binds with the table name handed back to the handler rather than a literal.
		GridEXCustomers.SetDataBinding(DTSCustomers, TableCustomers)
		GridEXCustomers.RetrieveStructure()

		GridEXCustomers.HeaderFormatStyle.Appearance = Appearance.Flat
		GridEXCustomers.FlatBorderColor = Color.DarkRed
		GridEXCustomers.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 220, 171, 171)
		GridEXCustomers.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed
		GridEXCustomers.SelectedFormatStyle.BackColor = Color.Brown
		GridEXCustomers.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
		GridEXCustomers.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 177, 182, 199)
		GridEXCustomers.GroupByBoxInfoFormatStyle.ForeColor = Color.SlateGray
		GridEXCustomers.GroupByBoxInfoFormatStyle.FontBold = TriState.True
		GridEXCustomers.GroupRowFormatStyle.BackColor = Color.SlateGray
		GridEXCustomers.GroupRowFormatStyle.ForeColor = Color.Yellow
		GridEXCustomers.GroupMode = GroupMode.Collapsed
		GridEXCustomers.AlternatingRowFormatStyle.BackColor = Color.MistyRose
		GridEXCustomers.AlternatingColors = True
		GridEXCustomers.ControlStyle.ButtonAppearance = ButtonAppearance.Flat
		GridEXCustomers.ControlStyle.ControlColor = Color.FromArgb(255, 187, 176, 180)
		GridEXCustomers.ControlStyle.ScrollBarColor = Color.FromArgb(255, 151, 136, 139)
		GridEXCustomers.ControlStyle.ControlTextColor = Color.DarkRed

		' The column settings run only when rows exist; the CUT-NO, YEARMONTH and CONTR-NO columns
		' they name must be in the result.
		If DTSCustomers.Tables(0).Rows.Count > 0 Then
			GridEXCustomers.AutoSizeColumns()
			GridEXCustomers.RowFormatStyle.ForeColor = Color.Black
			GridEXCustomers.RootTable.Columns("CUT-NO").CellStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
			GridEXCustomers.RootTable.Columns("CUT-NO").CellStyle.FontBold = TriState.True
			GridEXCustomers.RootTable.Columns("CUT-NO").Caption = "Cut"
			GridEXCustomers.RootTable.Columns("YEARMONTH").Visible = False
			GridEXCustomers.RootTable.Columns("CONTR-NO").Caption = "Contractor"
			AddGridexCustomersFormat()
		End If

		' '**** Add totals to grid
		GridEXCustomers.CellSelectionMode = CellSelectionMode.None
		' A total row sums UNITS and COST, with COST in currency format; these columns are
		' configured even when the result is empty.
		GridEXCustomers.TotalRow = InheritableBoolean.True
		GridEXCustomers.RootTable.Columns("UNITS").AggregateFunction = AggregateFunction.Sum
		GridEXCustomers.RootTable.Columns("COST").AggregateFunction = AggregateFunction.Sum
		GridEXCustomers.RootTable.Columns("COST").TotalFormatString = "c"

		' '**** Check for empty datatype
		If DTSCustomers.Tables(0).Rows.Count > 0 Then
			GridEXCustomers.AutoSizeColumns()

			GridEXCustomers.Visible = True
			UiTabPageCustomer.Enabled = True
		Else
			GridEXCustomers.Visible = False
			UiTabPageCustomer.Enabled = False
		End If


	End Sub

	''' <summary>
	''' Relabels the first cell of the grand total row and of each group total row as Totals: and
	''' SubTotals:.
	''' </summary>
	Private Sub GridEXContractors_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs)
		' '************************************
		' '*** "Totals" to name in line total
		' '************************************
		If e.Row.RowType = RowType.TotalRow Then
			e.Row.Cells.Item(0).Text = "Totals:"
		End If
		' '************************************
		' '*** "SubTotals:" to name in line total
		If e.Row.RowType = RowType.GroupTotalRow Then
			e.Row.Cells.Item(0).Text = "SubTotals:"
		End If
	End Sub

	Private Sub FillupWIPHeader()

		' The detail tab is hidden and disabled while the header and detail data load.
		UiTabPageDetail.Enabled = False
		UiTabPageDetail.Visible = False
		CmpSQL = New SyleVio.ClassSQL
		AddHandler CmpSQL.DBGetComplete, AddressOf ViewOrdersHeaderGrid

		Dim Sqlcmd As String

		' CUT_STYLE_CLR joins cut number and style/color into one key, the column the detail query
		' groups by; COLOR is four characters from position 9 of STYLE/CLR. Each date field is
		' eight-character text; an all-zero value is swapped for a fixed placeholder before the
		' CAST. YEARMONTH is the first six characters of COMPL-DATE, compared with the numeric
		' month value. The inner join drops WIP rows with no matching CONTRACTORS entry.
		Sqlcmd = "USE " & CurrentCatalog & " BEGIN SELECT [AMS2_WIP].[CUT-NO]+[AMS2_WIP].[STYLE/CLR] AS CUT_STYLE_CLR," & _
						" [AMS2_WIP].[CUT-NO], [AMS2_WIP].[STYLE], SUBSTRING([AMS2_WIP].[STYLE/CLR], 9, 4) AS COLOR," & _
						" [AMS2_WIP].[STATUS], [AMS2_WIP].[CONTR-NO], [CONTRACTORS].[NAME], " & _
						" [Projected Date] = " & _
						" CASE WHEN [AMS2_WIP].[PROJ-CUT-DATE] = '00000000'" & _
						" THEN '19010101' ELSE CAST(AMS2_WIP.[PROJ-CUT-DATE] AS DATETIME)" & _
						" END," & _
						" [Cut Date] =" & _
						" CASE WHEN [AMS2_WIP].[CUT-DATE] = '00000000'" & _
						" THEN '19010101' ELSE CAST(AMS2_WIP.[CUT-DATE] AS DATETIME)" & _
						" END," & _
						" [InProcess Date] =" & _
						" CASE WHEN [AMS2_WIP].[IN-PROC] = '00000000'" & _
						" THEN '19010101' ELSE CAST([AMS2_WIP].[IN-PROC] AS DATETIME)" & _
						" END," & _
						" [Original Complete Date] =" & _
						" CASE WHEN [AMS2_WIP].[ORIG-COMPL] = '00000000'" & _
						" THEN '19010101' ELSE CAST([AMS2_WIP].[ORIG-COMPL] AS DATETIME)" & _
						" END," & _
						" [Complete Date]=" & _
						" CASE WHEN [AMS2_WIP].[COMPL-DATE] = '00000000'" & _
						" THEN '19010101' ELSE CAST([AMS2_WIP].[COMPL-DATE] AS DATETIME)" & _
						" END," & _
						" SUBSTRING(dbo.[AMS2_WIP].[COMPL-DATE], 1, 6) AS YEARMONTH" & _
						" FROM [AMS2_WIP]" & _
						" INNER JOIN [CONTRACTORS]" & _
						" ON [AMS2_WIP].[CONTR-NO] = [CONTRACTORS].[CONTR-NO]" & _
						" WHERE" & _
						" SUBSTRING(dbo.[AMS2_WIP].[COMPL-DATE], 1, 6) = " & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" END"

		' The result arrives at ViewOrdersHeaderGrid under the table name "WIP".
		CmpSQL.dbget(Sqlcmd, SQLConnection, "WIP")
	End Sub

	''' <summary>
	''' Stores the header data, then starts the detail load, so the detail query is only sent after
	''' the header has arrived.
	''' </summary>
	Protected Sub ViewOrdersHeaderGrid(ByVal OHDTSGrid As DataSet, ByVal OHDTSTable As String)

		DTSOrdersHeader = OHDTSGrid
		TableOrdersHeader = OHDTSTable

		FillupWIPDetail()
	End Sub

	Private Sub FillupWIPDetail()

		' A new CmpSQL replaces the one used for the header load, and its completion goes to
		' ViewOrdersDetailGrid.
		CmpSQL = New SyleVio.ClassSQL
		AddHandler CmpSQL.DBGetComplete, AddressOf ViewOrdersDetailGrid

		Dim Sqlcmd As String
		' The cut, first and second views are each grouped by key, description, status and month;
		' S1 to S12 are summed and TOTAL adds all twelve, e.g. S1 = 2 and S2 = 3 with the rest 0
		' gives 5. UNION stacks the three sets into one table.
		Sqlcmd = "USE " & CurrentCatalog & " BEGIN SELECT [CUT_STYLE_CLR], [DESCR], [STATUS]," & _
						" SUM(S1) AS S1, SUM(S2) AS S2, SUM(S3) AS S3, SUM(S4) AS S4, SUM(S5) AS S5," & _
						" SUM(S6) AS S6, SUM(S7) AS S7, SUM(S8) AS S8, SUM(S9) AS S9," & _
						" SUM(S10) AS S10, SUM(S11) AS S11, SUM(S12) AS S12, SUM(S1+S2+S3+S4+S5+S6+S7+S8+S9+S10+S11+S12) AS TOTAL," & _
						" YEARMONTH" & _
						" FROM [TODAY WIP DETAIL CUT]" & _
						" WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" GROUP BY" & _
						" CUT_STYLE_CLR,DESCR,STATUS,YEARMONTH" & _
						" UNION" & _
						" SELECT [CUT_STYLE_CLR], [DESCR], [STATUS]," & _
						" SUM(S1) AS S1, SUM(S2) AS S2, SUM(S3) AS S3, SUM(S4) AS S4, SUM(S5) AS S5," & _
						" SUM(S6) AS S6, SUM(S7) AS S7, SUM(S8) AS S8, SUM(S9) AS S9," & _
						" SUM(S10) AS S10, SUM(S11) AS S11, SUM(S12) AS S12, SUM(S1+S2+S3+S4+S5+S6+S7+S8+S9+S10+S11+S12) AS TOTAL," & _
						" YEARMONTH" & _
						" FROM [TODAY WIP DETAIL FIRST]" & _
						" WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" GROUP BY" & _
						" CUT_STYLE_CLR,DESCR,STATUS,YEARMONTH" & _
						" UNION" & _
						" SELECT [CUT_STYLE_CLR], [DESCR], [STATUS]," & _
						" SUM(S1) AS S1, SUM(S2) AS S2, SUM(S3) AS S3, SUM(S4) AS S4, SUM(S5) AS S5," & _
						" SUM(S6) AS S6, SUM(S7) AS S7, SUM(S8) AS S8, SUM(S9) AS S9," & _
						" SUM(S10) AS S10, SUM(S11) AS S11, SUM(S12) AS S12, SUM(S1+S2+S3+S4+S5+S6+S7+S8+S9+S10+S11+S12) AS TOTAL," & _
						" YEARMONTH" & _
						" FROM [TODAY WIP DETAIL SECOND]" & _
						" WHERE YEARMONTH=" & Val(mcmbYear.Text & mcmbMonth.Text) & _
						" GROUP BY" & _
						" CUT_STYLE_CLR,DESCR,STATUS,YEARMONTH" & _
						" END"
		' The combined rows come back under the table name "WIP DETAIL".
		CmpSQL.dbget(Sqlcmd, SQLConnection, "WIP DETAIL")

	End Sub

End Class
