' Sets up how the orders grid's first child table looks: background colours for record codes, red
' text for negative size quantities, and captions for twelve size columns taken from a size-scale
' dataset. ViewSizes stores the dataset in the shared fields DTSSizes and TableSizes, then runs
' RebindSizes on the grid's UI thread. RebindSizes finds the scale row that matches the current
' grid row and cuts its second field into four-character captions. FillupLabelInfo fills the
' two-slot LblInfoString array with a month name and a year, taken from the month and year combo
' boxes or from today's date.
Imports Janus.Windows.GridEX
Imports Janus.Data
Partial Public Class UCTodayWIP
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub ViewChartClickedEventHandler(ByVal Title As String)
    Public Delegate Sub YEARSFILLEDEventHandler()

    ''' <summary>
    ''' Adds five conditions to REC-CODE, each with TargetColumn set to REC-CODE, so the colour goes
    ''' on that cell rather than the whole row. The first condition tests the start of the code; the
    ''' other four look for I, D, L or S anywhere in it, so one code can meet more than one
    ''' condition.
    ''' </summary>
    Private Sub AddGridexOrdersRecModeFormat()
        Dim fcCondition As New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE"), ConditionOperator.BeginsWith, "1")
        fcCondition.FormatStyle.BackColor = Color.Lime
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE")
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)
        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE"), ConditionOperator.Contains, "I")
        fcCondition.FormatStyle.BackColor = Color.Orange
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE")
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)
        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE"), ConditionOperator.Contains, "D")
        fcCondition.FormatStyle.BackColor = Color.Gray
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE")
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)
        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE"), ConditionOperator.Contains, "L")
        fcCondition.FormatStyle.BackColor = Color.LightGray
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE")
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)
        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE"), ConditionOperator.Contains, "S")
        fcCondition.FormatStyle.BackColor = Color.Plum
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("REC-CODE")
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)
    End Sub
    ''' <summary>
    ''' Writes the month name into LblInfoString(0) and the year into LblInfoString(1). It does this
    ''' by building the first day of the month as a Date and taking words from its long date text.
    ''' </summary>
    Public Sub FillupLabelInfo()
        ' A string compared with > " " is false when it is empty, so both combo boxes must hold
        ' text; otherwise the current month and year are used.
        If mcmbMonth.Text > " " And mcmbYear.Text > " " Then
            ' The "M/01/YYYY" text becomes a Date by implicit conversion under the current
            ' culture. For example, month text "3" gives "3/01/" plus the year, which a
            ' month-first culture reads as 1 March.
            Dim DTStringSplit As Date = mcmbMonth.Text & "/01/" & mcmbYear.Text
            ' With a long date pattern such as "dddd, MMMM d, yyyy", splitting on spaces gives
            ' weekday, month name, day and year, so index 1 is the month name and index 3 is the
            ' year. A pattern with fewer than four space-separated parts makes index 3 raise an
            ' exception.
            Dim StringSplit() As String = DTStringSplit.ToLongDateString.Split(" ")
            LblInfoString(0) = StringSplit(1)
            LblInfoString(1) = StringSplit(3)
        Else
            ' Same steps as above, applied to today's month and year.
            Dim DTStringSplit As Date = Today.Month.ToString & "/01/" & Today.Year.ToString
            Dim StringSplit() As String = DTStringSplit.ToLongDateString.Split(" ")
            LblInfoString(0) = StringSplit(1)
            LblInfoString(1) = StringSplit(3)
        End If
    End Sub
    ''' <summary>
    ''' Sets red text on each of S1 through S12 and on TOTAL when the cell value is below zero. Each
    ''' condition targets its own column, so only the negative cell turns red.
    ''' </summary>
    Private Sub AddGridexNegativeFormat()
        Dim fcCondition As New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S1"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S1")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S2"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S2")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S3"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S3")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S4"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S4")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S5"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S5")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S6"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S6")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S7"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S7")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S8"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S8")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S9"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S9")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S10"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S10")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S11"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S11")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)

        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("S12"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("S12")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)


        fcCondition = New GridEXFormatCondition(GridEXOrders.RootTable.ChildTables(0).Columns("TOTAL"), ConditionOperator.LessThan, 0)
        fcCondition.TargetColumn = GridEXOrders.RootTable.ChildTables(0).Columns("TOTAL")
        fcCondition.FormatStyle.ForeColor = Color.Red
        GridEXOrders.RootTable.ChildTables(0).FormatConditions.Add(fcCondition)
    End Sub

    ''' <summary>
    ''' Keeps the dataset and table name in fields so that RebindSizes, which takes no arguments,
    ''' can read them when it runs through the invoker.
    ''' </summary>
    Public Sub ViewSizes(ByVal VSDTSGrid As DataSet, ByVal VSDTSTable As String)
        DTSSizes = VSDTSGrid
        TableSizes = VSDTSTable
        ' The grid is used as its own synchronizing object. InvokeRequired is true when the caller
        ' is not on the thread that created the grid, and Invoke then waits while RebindSizes runs
        ' on that thread, because control properties must be set from there.
        Dim isiHndlr As ComponentModel.ISynchronizeInvoke = GridEXOrders
        If isiHndlr.InvokeRequired Then
            Dim syncDelegate As New MethodInvoker(AddressOf RebindSizes)
            isiHndlr.Invoke(syncDelegate, Nothing)
        Else
            RebindSizes()
        End If
    End Sub
    ''' <summary>
    ''' Relabels child columns 6 to 17 from the size scale of the current grid row. It needs
    ''' DTSSizes to be set first, which ViewSizes does.
    ''' </summary>
    Public Sub RebindSizes()
        Dim DTR() As DataRow
        ' The filter uses the value in column 5 of the current grid row as the scale key. At least
        ' one row must match, because DTR(0) on an empty result raises an exception; if several
        ' rows match, only the first is used.
        DTR = DTSSizes.Tables(0).Select("[SIZE SCALE] = '" & GridEXOrders.GetValue(5) & "'")
        ' Field 1 of the scale row packs twelve four-character labels. Mid counts from 1, so
        ' column 6 gets characters 1-4, column 7 gets 5-8, and so on up to column 17 with 45-48. A
        ' shorter string gives short or empty captions for the last columns.
        GridEXOrders.RootTable.ChildTables(0).Columns(6).Caption = Mid(DTR(0)(1), 1, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(7).Caption = Mid(DTR(0)(1), 5, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(8).Caption = Mid(DTR(0)(1), 9, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(9).Caption = Mid(DTR(0)(1), 13, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(10).Caption = Mid(DTR(0)(1), 17, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(11).Caption = Mid(DTR(0)(1), 21, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(12).Caption = Mid(DTR(0)(1), 25, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(13).Caption = Mid(DTR(0)(1), 29, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(14).Caption = Mid(DTR(0)(1), 33, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(15).Caption = Mid(DTR(0)(1), 37, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(16).Caption = Mid(DTR(0)(1), 41, 4)
        GridEXOrders.RootTable.ChildTables(0).Columns(17).Caption = Mid(DTR(0)(1), 45, 4)
    End Sub
    ''' <summary>
    ''' No Handles clause is on this method, so it runs only if it is wired up somewhere else.
    ''' Sender is late-bound and must expose HitTest, CurrentColumn and GetValue.
    ''' </summary>
    Private Sub GridEXOrders_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only a double-click on a cell shows anything. Clicks on headers or empty space are
        ' ignored.
        If sender.HitTest = GridArea.Cell Then
            MsgBox(sender.CurrentColumn.Caption)
            ' The value shown is read by the index of GridEXOrders' current column. This matches
            ' the caption above only when sender is GridEXOrders.
            MsgBox(sender.GetValue(GridEXOrders.CurrentColumn.Index))
        End If
    End Sub
    Private Sub ExplorerBar1_ItemClick(ByVal sender As Object, ByVal e As Janus.Windows.ExplorerBar.ItemEventArgs) Handles ExplorerBar1.ItemClick
    End Sub
End Class
