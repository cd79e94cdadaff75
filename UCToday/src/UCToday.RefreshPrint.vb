' Drives the refresh, setup, status filtering and printing of a dashboard user control. ViewChart
' clears the shared state (status, salesperson, label strings and the four Ran flags), then calls
' every fill routine in turn; EnableViewChartButton gives back the button and cursor once all four
' flags are True, and NoDataToView gives them back when nothing is found. FindAllYears and
' FillUpSizeHeading each replace the shared CmpSQL with a new ClassSQL and receive their result in
' a DBGetComplete handler rather than as a return value. RebindAllYears then builds the month
' list, makes sure the year list holds the current year, sets the current-month date range and
' raises YEARSFILLED. Status filtering goes through a background worker that marshals back to the
' UI thread while Timer2 animates the progress bar, and printing is handled by command keys.
Imports System.Data.SqlClient
Imports System.Data.sqltypes

Imports SyleVio
Imports ZenvoMex.Profiler

Partial Public Class UCToday
    Inherits System.Windows.Forms.UserControl


#Region " Declarations "
    Public Delegate Sub ViewCHartClickedEventHandler(ByVal Title As String)
    ''' <summary>
    ''' Signature of YEARSFILLED, which RebindAllYearsTo raises once the year list, month list and
    ''' default date range are ready.
    ''' </summary>
    Public Delegate Sub YEARSFILLEDEventHandler()

#End Region

#Region "Procedures"


    ''' <summary>
    ''' The pattern "###,###;-###,###; " has three sections: positive values get thousands
    ''' separators, negatives get a leading minus, and zero shows as a single space. For example
    ''' 1234567 gives "1,234,567", -2500 gives "-2,500" and 0 gives " ".
    ''' </summary>
    Private Sub GridEXOrders_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs)
        If e.Row.RowType = Janus.Windows.GridEX.RowType.TotalRow Then
            e.Row.Cells(0).Text = "Totals:"
            e.Row.Cells("S1").Text = Format(e.Row.Cells("S1").Value, "###,###;-###,###; ")
            e.Row.Cells("S2").Text = Format(e.Row.Cells("S2").Value, "###,###;-###,###; ")
            e.Row.Cells("S3").Text = Format(e.Row.Cells("S3").Value, "###,###;-###,###; ")
            e.Row.Cells("S4").Text = Format(e.Row.Cells("S4").Value, "###,###;-###,###; ")
            e.Row.Cells("S5").Text = Format(e.Row.Cells("S5").Value, "###,###;-###,###; ")
            e.Row.Cells("S6").Text = Format(e.Row.Cells("S6").Value, "###,###;-###,###; ")
            e.Row.Cells("S7").Text = Format(e.Row.Cells("S7").Value, "###,###;-###,###; ")
            e.Row.Cells("S8").Text = Format(e.Row.Cells("S8").Value, "###,###;-###,###; ")
            e.Row.Cells("S9").Text = Format(e.Row.Cells("S9").Value, "###,###;-###,###; ")
            e.Row.Cells("S10").Text = Format(e.Row.Cells("S10").Value, "###,###;-###,###; ")
            e.Row.Cells("S11").Text = Format(e.Row.Cells("S11").Value, "###,###;-###,###; ")
            e.Row.Cells("S12").Text = Format(e.Row.Cells("S12").Value, "###,###;-###,###; ")
        End If
        ' Group total rows only get their label, so their S columns keep the grid's own
        ' formatting.
        If e.Row.RowType = Janus.Windows.GridEX.RowType.GroupTotalRow Then
            e.Row.Cells(0).Text = "SubTotals:"
        End If
    End Sub

#Region " Reset SQL "

#End Region

    ''' <summary>
    ''' The button and wait cursor set here are restored only by EnableViewChartButton or
    ''' NoDataToView. Appointments are cleared before FillupDayCalendar so the day view is rebuilt
    ''' from empty rather than added to.
    ''' </summary>
    Private Sub ViewChart()
        Status = " "
        SLSM = " "
        LblInfoString(0) = " "
        LblInfoString(1) = " "
        LblInfoString(2) = " "
        LblInfoString(3) = " "
        LblInfoString(4) = " "
        RanSummary = False
        RanCalendar = False
        RanOrders = False
        RanDetail = False
        UiButton_ViewChart.Enabled = False

        Me.Cursor = Cursors.WaitCursor
        ScheduleDay.Appointments.Clear()
        FillupMonthChart()
        FillTopSlsm()
        FillTopStyle()
        FillTopCustomer()
        FillupDayCalendar()
        FillupCustomers()
        FillupOrdersHeader()
        FillupLabelInfo()
        ' Filters left by an earlier status click are removed only when the grid has tables, so
        ' the reset is skipped on a grid with no layout yet.
        If GridEXCustomers.Tables.Count > 0 Then
            GridEXCustomers.RemoveFilters()
        End If
        If GridEXOrders.Tables.Count > 0 Then
            GridEXOrders.RemoveFilters()
        End If

    End Sub
    Private Sub EnableViewChartButton()
        ' Comparison binds tighter than And, so only RanDetail is compared with True; on Booleans
        ' the result is still True only when all four flags are True. Because And does not
        ' short-circuit, all four flags are read every time.
        If RanSummary And RanCalendar And RanOrders And RanDetail = True Then
            UiButton_ViewChart.Enabled = True
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The query result comes back through RebindAllYears under the table name "GetYears", not as a
    ''' return value.
    ''' </summary>
    Private Sub FindAllYears()
        CmpSQL = New ClassSQL
        AddHandler CmpSQL.DBGetComplete, New SyleVio.ClassSQL.DBGetCompleteEventHandler(AddressOf RebindAllYears)
        CmpSQL.dbget("Exec GetYears", ZenvoMex.Profiler.SQLConnection, "GetYears")
    End Sub

    ''' <summary>
    ''' Adding a table named "Months" to dtsmonth throws DuplicateNameException if one already
    ''' exists, so this handler can run only once for a given dtsmonth. The primary keys are set so
    ''' that Rows.Find can look up the current year.
    ''' </summary>
    Private Sub RebindAllYears(ByVal AYDTSGrid As System.Data.DataSet, ByVal AYDTSTable As String)
        Dim aYDatarow As DataRow
        Dim PrimKeys(1) As DataColumn
        Dim PrimKeys2(1) As DataColumn

        DTSAllYears = AYDTSGrid
        TableAllYear = AYDTSTable
        dtsmonth.Tables.Add(New DataTable("Months"))
        dtsmonth.Tables(0).Columns.Add(New DataColumn("Month"))
        dtsmonth.Tables(0).Columns.Add(New DataColumn("Title"))
        ' Made from the years table before any row is added; it is used only if the current year
        ' turns out to be missing.
        Dim aYDatarow1 As DataRow = DTSAllYears.Tables(0).NewRow
        Dim aYDatarow2 As DataRow = dtsmonth.Tables(0).NewRow


        PrimKeys(0) = DTSAllYears.Tables(0).Columns(0)
        PrimKeys2(0) = dtsmonth.Tables(0).Columns(0)
        DTSAllYears.Tables(0).PrimaryKey = PrimKeys
        dtsmonth.Tables(0).PrimaryKey = PrimKeys2
        ' Find matches Year(Now) against the key column and returns Nothing when no row holds it.
        aYDatarow = DTSAllYears.Tables(0).Rows.Find(Year(Now))
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        ' Format(1, "0#") gives "01", so the month keys run "01" to "12" as two-digit strings,
        ' each paired with its English name.
        aYDatarow2(0) = Format(1, "0#")
        aYDatarow2(1) = "January"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(2, "0#")
        aYDatarow2(1) = "February"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(3, "0#")
        aYDatarow2(1) = "March"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(4, "0#")
        aYDatarow2(1) = "April"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(5, "0#")
        aYDatarow2(1) = "May"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(6, "0#")
        aYDatarow2(1) = "June"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(7, "0#")
        aYDatarow2(1) = "July"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(8, "0#")
        aYDatarow2(1) = "August"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(9, "0#")
        aYDatarow2(1) = "September"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(10, "0#")
        aYDatarow2(1) = "October"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(11, "0#")
        aYDatarow2(1) = "November"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)
        aYDatarow2 = dtsmonth.Tables(0).NewRow
        aYDatarow2(0) = Format(12, "0#")
        aYDatarow2(1) = "December"
        dtsmonth.Tables(0).Rows.Add(aYDatarow2)

        ' When the query returns no row for the current year, one is appended so that the year
        ' list includes it.
        If aYDatarow Is Nothing Then
            aYDatarow1(0) = Year(Now)
            DTSAllYears.Tables(0).Rows.Add(aYDatarow1)
        End If

        Me.RebindAllYearsTo()
    End Sub

    ''' <summary>
    ''' Day 0 of the following month is the last day of this month. For example, in a February of a
    ''' non-leap year DateSerial(y, 3, 0) gives February 28, and in December month 13 rolls into the
    ''' next year, so day 0 gives December 31. Setting the From value also fires its ValueChanged
    ''' handler, which works out the same To value.
    ''' </summary>
    Private Sub RebindAllYearsTo()

        cmbFromCancelDate.Value = DateSerial(Today.Year, Today.Month, 1)
        cmbToCancelDate.Value = DateSerial(Today.Year, Today.Month + 1, 0)
        RaiseEvent YEARSFILLED()

    End Sub

    ''' <summary>
    ''' Gets tokens 1 and 3 of the long date string split on spaces. With the en-US pattern "dddd,
    ''' MMMM d, yyyy" the tokens are weekday, month name, day and year, so the labels get the month
    ''' name and the year. A culture pattern with fewer than four space-separated tokens throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Sub FillupLabelInfo()
        Dim Adr() As String
        Dim S1 As String
        S1 = cmbFromCancelDate.Value.ToLongDateString

        Adr = S1.Split(New [Char]() {" "c})

        LblInfoString(0) = Adr(1)
        LblInfoString(1) = Adr(3)


    End Sub
    ''' <summary>
    ''' Uses the same asynchronous pattern as FindAllYears; ViewSizes receives the result under the
    ''' table name "SIZES".
    ''' </summary>
    Private Sub FillUpSizeHeading()
        CmpSQL = New ClassSQL
        AddHandler CmpSQL.DBGetComplete, New SyleVio.ClassSQL.DBGetCompleteEventHandler(AddressOf ViewSizes)
        CmpSQL.dbget("Exec GetSizeHeadings", ZenvoMex.Profiler.SQLConnection, "SIZES")
    End Sub

    ''' <summary>
    ''' Finds the size-scale row that matches the sixth column of the current GridEXOrders row, then
    ''' cuts its second column into 4-character slices for the captions of child columns 6 to 17.
    ''' Column 6 gets characters 1–4, column 7 gets 5–8, and column 17 gets 45–48. Mid returns a
    ''' shorter or empty string when the text runs out. If no row matches, SizeRow(0) throws.
    ''' </summary>
    Private Sub ViewSizes(ByVal VSDTSGrid As System.Data.DataSet, ByVal VSDTSTable As String)
        DTSSizes = VSDTSGrid
        TableSizes = VSDTSTable
        Dim SizeRow() As DataRow

        SizeRow = DTSSizes.Tables(0).Select("[SIZE SCALE] = '" & GridEXOrders.GetValue(5) & "'")
        GridEXOrders.RootTable.ChildTables(0).Columns(6).Caption = Mid(CStr(SizeRow(0)(1)), 1, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(7).Caption = Mid(CStr(SizeRow(0)(1)), 5, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(8).Caption = Mid(CStr(SizeRow(0)(1)), 9, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(9).Caption = Mid(CStr(SizeRow(0)(1)), 13, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(10).Caption = Mid(CStr(SizeRow(0)(1)), 17, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(11).Caption = Mid(CStr(SizeRow(0)(1)), 21, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(12).Caption = Mid(CStr(SizeRow(0)(1)), 25, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(13).Caption = Mid(CStr(SizeRow(0)(1)), 29, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(14).Caption = Mid(CStr(SizeRow(0)(1)), 33, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(15).Caption = Mid(CStr(SizeRow(0)(1)), 37, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(16).Caption = Mid(CStr(SizeRow(0)(1)), 41, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(17).Caption = Mid(CStr(SizeRow(0)(1)), 45, 4)

    End Sub


    ''' <summary>
    ''' Undoes the disabled button and wait cursor that ViewChart left behind, since
    ''' EnableViewChartButton will not run when there is no data.
    ''' </summary>
    Private Sub NoDataToView(ByVal rtable As String)
        MsgBox("There is no data for the date selected")
        UiButton_ViewChart.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

#End Region

    ''' <summary>
    ''' DoEvents pumps pending messages, and the bar climbs by 1 each tick and returns to 0 after
    ''' 100, so one full cycle takes 101 ticks.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        System.Windows.Forms.Application.DoEvents()
        If UiProgressBar1.Value < 100 Then
            UiProgressBar1.Value += 1
        Else : UiProgressBar1.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' DoWork starts on a pool thread, but the grid filters must be set on the UI thread. It
    ''' therefore calls itself again through Invoke and returns, so the filtering runs on the UI
    ''' thread while the worker thread waits.
    ''' </summary>
    Private Sub BackgroundWorkerStatusClick_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerStatusClick.DoWork
        If Me.InvokeRequired Then
            Me.Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf BackgroundWorkerStatusClick_DoWork), sender, e)
            Return
        End If

        ' Customers are filtered on exact equality with Status, but order detail rows only on a
        ' prefix. For example, a Status of "OP" would match a child status of "OPEN" but only a
        ' customer status of exactly "OP".
        Dim CustomerFilter As Janus.Windows.GridEX.GridEXFilterCondition
        CustomerFilter = New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, Status)
        GridEXCustomers.RootTable.FilterCondition = CustomerFilter

        GridEXOrders.RootTable.ChildTables(0).FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition _
            (GridEXOrders.RootTable.ChildTables(0).Columns("STATUS"), _
            Janus.Windows.GridEX.ConditionOperator.BeginsWith, _
            Status)
    End Sub

    ''' <summary>
    ''' An exception thrown during DoWork, including one rethrown by Invoke, arrives in e.Error and
    ''' is shown in a message box after the progress UI is hidden.
    ''' </summary>
    Private Sub BackgroundWorkerStatusClick_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerStatusClick.RunWorkerCompleted
        UiProgressBar1.Visible = False
        Timer2.Enabled = False
        Me.Cursor = Cursors.Arrow
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the To date on the last day of the From date's month, using the same day-0 rollover as
    ''' RebindAllYearsTo.
    ''' </summary>
    Private Sub cmbFromCancelDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFromCancelDate.ValueChanged
        cmbToCancelDate.Value = DateSerial(cmbFromCancelDate.Value.Year, cmbFromCancelDate.Value.Month + 1, 0)
    End Sub


    ''' <summary>
    ''' In each print case the PrintDialog result must be OK, or the case exits before any settings
    ''' change. After that the chosen printer settings are copied, margins are set in hundredths of
    ''' an inch, and the preview dialog is sized to this control's Bounds.
    ''' </summary>
    Private Sub UiCommandManager1_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManager1.CommandClick
        Select Case e.Command.Key
            Case "CommandPrintCalendar"
                Dim POdl As New PrintDialog
                POdl.Document = Me.SchedulePrintDocument1
                Dim res As DialogResult = POdl.ShowDialog(Me)

                If res <> Windows.Forms.DialogResult.OK Then Exit Select
                SchedulePrintDocument1.PrinterSettings = POdl.PrinterSettings
                SchedulePrintDocument1.DefaultPageSettings.Margins.Bottom = 50
                SchedulePrintDocument1.DefaultPageSettings.Margins.Left = 15
                SchedulePrintDocument1.DefaultPageSettings.Margins.Top = 15
                SchedulePrintDocument1.DefaultPageSettings.Margins.Right = 50
                SchedulePrintDocument1.DefaultPageSettings.Landscape = True

                SchedulePrintDocument1.HeaderCenter = ZenvoMex.Profiler.CompanyName.Trim + "-" + ZenvoMex.Profiler.CompanyAccount.Trim + " Todays Orders"


                Me.PrintPreviewDialog1.Document = Me.SchedulePrintDocument1
                PrintPreviewDialog1.SetBounds(Me.Bounds.Left, Me.Bounds.Top, Me.Bounds.Width, Me.Bounds.Height)
                Me.PrintPreviewDialog1.ShowDialog(Me)

            ' GridEXPrintDocument1 is shared by three cases, and this one sets no margins,
            ' orientation or hierarchy. Values set by an earlier Orders or Detail print, such as
            ' Landscape or PrintHierarchical, therefore carry over into this print.
            Case "CommandPrintChartGrid"
                Me.GridEXPrintDocument1.GridEX = Me.GridEXStatus
                Dim POdl1 As New PrintDialog
                POdl1.Document = Me.GridEXPrintDocument1
                Dim res As DialogResult = POdl1.ShowDialog(Me)
                If res <> Windows.Forms.DialogResult.OK Then Exit Select
                GridEXPrintDocument1.PrinterSettings = POdl1.PrinterSettings

                Me.GridEXPrintDocument1.PageHeaderCenter = " Todays Orders Status List"

                Me.PrintPreviewDialog1.Document = Me.GridEXPrintDocument1
                PrintPreviewDialog1.SetBounds(Me.Bounds.Left, Me.Bounds.Top, Me.Bounds.Width, Me.Bounds.Height)
                Me.PrintPreviewDialog1.ShowDialog(Me)

            Case "CommandPrintOrders"
                Me.GridEXPrintDocument1.GridEX = Me.GridEXCustomers
                Dim poD2 As New PrintDialog
                poD2.Document = Me.GridEXPrintDocument1
                Dim res As DialogResult = poD2.ShowDialog(Me)
                If res <> Windows.Forms.DialogResult.OK Then Exit Select
                GridEXPrintDocument1.PrinterSettings = poD2.PrinterSettings
                GridEXPrintDocument1.DefaultPageSettings.Margins.Bottom = 20
                GridEXPrintDocument1.DefaultPageSettings.Margins.Left = 0
                GridEXPrintDocument1.DefaultPageSettings.Margins.Top = 20
                GridEXPrintDocument1.DefaultPageSettings.Margins.Right = 0
                Me.GridEXPrintDocument1.PageHeaderCenter = " Todays Orders Order List"

                Me.PrintPreviewDialog1.Document = Me.GridEXPrintDocument1
                PrintPreviewDialog1.SetBounds(Me.Bounds.Left, Me.Bounds.Top, Me.Bounds.Width, Me.Bounds.Height)
                Me.PrintPreviewDialog1.ShowDialog(Me)

            Case "CommandPrintDetail"
                Me.GridEXPrintDocument1.GridEX = Me.GridEXOrders
                Dim POD3 As New PrintDialog
                POD3.Document = Me.GridEXPrintDocument1
                Dim res As DialogResult = POD3.ShowDialog(Me)
                If res <> Windows.Forms.DialogResult.OK Then Exit Select
                GridEXPrintDocument1.PrinterSettings = POD3.PrinterSettings
                GridEXPrintDocument1.DefaultPageSettings.Margins.Bottom = 20
                GridEXPrintDocument1.DefaultPageSettings.Margins.Left = 0
                GridEXPrintDocument1.DefaultPageSettings.Margins.Top = 20
                GridEXPrintDocument1.DefaultPageSettings.Margins.Right = 0
                GridEXPrintDocument1.DefaultPageSettings.Landscape = True
                GridEXPrintDocument1.PrintHierarchical = True
                Me.GridEXPrintDocument1.PageHeaderCenter = " Todays Orders Order Details"

                Me.PrintPreviewDialog1.Document = Me.GridEXPrintDocument1
                PrintPreviewDialog1.SetBounds(Me.Bounds.Left, Me.Bounds.Top, Me.Bounds.Width, Me.Bounds.Height)
                Me.PrintPreviewDialog1.ShowDialog(Me)
            ' Only stores the chosen printer on the schedule document, with no preview or print.
            ' CommandPrintCalendar later replaces these settings with the result of its own
            ' dialog.
            Case "CommandSelectPrinterCalendar"
                Dim POdl5 As New PrintDialog
                POdl5.Document = Me.SchedulePrintDocument1
                Dim res As DialogResult = POdl5.ShowDialog(Me)
                If res <> Windows.Forms.DialogResult.OK Then Exit Select
                SchedulePrintDocument1.PrinterSettings = POdl5.PrinterSettings

        End Select
    End Sub


    ''' <summary>
    ''' Runs for every page, so the footer page number follows GridEXPrintDocument1.Page; the third
    ''' page reads "Page 3". Today is converted to text without a time part, because its time is
    ''' midnight.
    ''' </summary>
    Private Sub GridEXPrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles GridEXPrintDocument1.PrintPage
        GridEXPrintDocument1.HeaderDistance = 15
        GridEXPrintDocument1.FooterDistance = 20
        GridEXPrintDocument1.PageFooterLeft = Today
        GridEXPrintDocument1.PageFooterCenter = ZenvoMex.Profiler.CompanyName.Trim + "-" + ZenvoMex.Profiler.CompanyAccount.Trim
        GridEXPrintDocument1.PageFooterRight = "Page " & GridEXPrintDocument1.Page

    End Sub

End Class
