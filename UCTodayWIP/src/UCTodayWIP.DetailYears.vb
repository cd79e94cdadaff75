' Loads work-in-progress order data into a three-level hierarchical Janus GridEX, fills the year
' and month pickers that choose the period, and sets colour rules on the customer grid.
' ViewOrdersDetailGrid receives the first detail result set, copies it into DTSOrdersHeader next
' to the header table and links the two on CUT_STYLE_CLR. It then starts FillupWipDetail2, whose
' ClassSQL query for the chosen year and month raises DBGetComplete into ViewOrdersDetail2Grid.
' That callback adds Reason text, links the second detail level on CUT_STYLE_CLR plus DESCR, and
' calls RebindOrdersGrid to bind and style all three levels. FindAllYears, ViewAllYears and
' RebindAllYears fill mcmbYear and mcmbMonth in the same callback style, and FillupWipDetail2
' reads their text.
Imports SyleVio
Imports ZenvoMex.Profiler
Partial Public Class UCTodayWIP
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' DBGetComplete callback for the first detail level. The header table must already be in
    ''' DTSOrdersHeader under TableOrdersHeader, because the relation below reads its CUT_STYLE_CLR
    ''' column.
    ''' </summary>
    Protected Sub ViewOrdersDetailGrid(ByVal ODDTSGrid As DataSet, ByVal ODDTSTable As String)
        Dim CustomerColumn As DataColumn
        Dim OrdersColumn As DataColumn
        Dim OrdersRelation As DataRelation
        ' tableOrdersDetail is kept so ViewOrdersDetail2Grid can find this level again as the
        ' parent of the second detail level.
        DTSOrdersDetail = ODDTSGrid
        tableOrdersDetail = ODDTSTable
        ' A copy is added because a DataTable can belong to only one DataSet. DTSOrdersHeader must
        ' not already hold a table of this name, since DataTableCollection.Add rejects duplicate
        ' names.
        DTSOrdersHeader.Tables.Add(ODDTSGrid.Tables(ODDTSTable).Copy)

        CustomerColumn = DTSOrdersHeader.Tables(TableOrdersHeader).Columns("CUT_STYLE_CLR")
        OrdersColumn = DTSOrdersHeader.Tables(tableOrdersDetail).Columns("CUT_STYLE_CLR")
        ' Passing False skips constraints, so the header column does not have to be unique and
        ' detail rows with no matching header row are still accepted.
        OrdersRelation = New DataRelation("parent2Child", CustomerColumn, OrdersColumn, False)
        DTSOrdersHeader.Tables(tableOrdersDetail).ParentRelations.Add(OrdersRelation)

        ' The second level is requested only now, because its relation needs this detail table to
        ' be in DTSOrdersHeader already.
        Call FillupWipDetail2()
    End Sub
    ''' <summary>
    ''' Builds and sends the query for the second detail level, for the year and month shown in the
    ''' pickers.
    ''' </summary>
    Private Sub FillupWipDetail2()

        Dim CmdStr As String
        Dim YearMonth As String
        CmpSQL = New ClassSQL
        ' Each call gets a fresh ClassSQL, so only this handler is attached to the instance that
        ' raises the completion.
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewOrdersDetail2Grid
        ' The year goes in with no padding and the month is padded to two digits, so month text
        ' "3" gives "03" after the year digits. Val of empty text is 0, so empty pickers give
        ' "000".
        YearMonth = Format(Val(mcmbYear.Text), "0") & Format(Val(mcmbMonth.Text), "00")
        ' YEARMONTH is compared as an unquoted number. UNION merges the three tables and drops
        ' rows that are identical in every column, so the three tables must have compatible column
        ' lists.
        CmdStr = "USE " & CurrentCatalog & " BEGIN " & "SELECT * FROM [TODAY WIP DETAIL CUT] " & "WHERE YEARMONTH=" & YearMonth & " UNION " & "SELECT * FROM [TODAY WIP DETAIL FIRST] " & "WHERE YEARMONTH=" & YearMonth & " UNION " & "SELECT * FROM [TODAY WIP DETAIL SECOND] " & "WHERE YEARMONTH=" & YearMonth & " END"
        ' "WIP DETAIL2" comes back to ViewOrdersDetail2Grid as OD2DTSTable, and that is the name
        ' the copied table keeps in DTSOrdersHeader.
        CmpSQL.dbget(CmdStr, SQLConnection, "WIP DETAIL2")

    End Sub

    ''' <summary>
    ''' DBGetComplete callback for the second detail level. It expects ViewOrdersDetailGrid to have
    ''' run first, so that tableOrdersDetail names a table in DTSOrdersHeader.
    ''' </summary>
    Protected Sub ViewOrdersDetail2Grid(ByVal OD2DTSGrid As DataSet, ByVal OD2DTSTable As String)
        Dim OrdersRelation2 As DataRelation
        Dim ParentCols() As DataColumn
        Dim ChildCols() As DataColumn
        Dim REC_CODE As String
        Dim i As Integer = 0
        Dim REASON As String = ""

        ' Reason is added to the incoming table before it is copied, so the copy and the grid
        ' level built from it carry the column.
        OD2DTSGrid.Tables(0).Columns.Add("Reason")
        If OD2DTSGrid.Tables.Count > 0 Then
            OD2DTSGrid.Tables(0).Columns("Reason").ReadOnly = False

            For i = 0 To OD2DTSGrid.Tables(0).Rows.Count - 1
                ' Only the first character of REC-CODE decides the reason. For example, "DX" maps
                ' to Damaged.
                REC_CODE = Mid(OD2DTSGrid.Tables(0).Rows(i).Item("REC-CODE"), 1, 1)
                REASON = ""
                ' A blank code maps to a single space. Any letter not listed below leaves REASON
                ' as the empty string set just above.
                If REC_CODE = " " Then
                    REASON = " "
                ElseIf REC_CODE = "D" Then
                    REASON = "Damaged"
                ElseIf REC_CODE = "S" Then
                    REASON = "2nd Quality"
                ElseIf REC_CODE = "I" Then
                    REASON = "Incomplete"
                ElseIf REC_CODE = "L" Then
                    REASON = "Lost"
                End If
                ' A blank code therefore leaves Reason unset (DBNull), while an unlisted letter
                ' writes an empty string.
                If REASON <> " " Then
                    OD2DTSGrid.Tables(0).Rows(i).Item("Reason") = REASON
                End If
            Next
        End If
        DTSOrdersHeader.Tables.Add(OD2DTSGrid.Tables(OD2DTSTable).Copy)
        ' ReDim with upper bound 1 gives two slots, one for each column of the composite key.
        ReDim ParentCols(1)
        ReDim ChildCols(1)
        ParentCols(0) = DTSOrdersHeader.Tables(tableOrdersDetail).Columns("CUT_STYLE_CLR")
        ChildCols(0) = DTSOrdersHeader.Tables(OD2DTSTable).Columns("CUT_STYLE_CLR")

        ParentCols(1) = DTSOrdersHeader.Tables(tableOrdersDetail).Columns("DESCR")
        ChildCols(1) = DTSOrdersHeader.Tables(OD2DTSTable).Columns("DESCR")
        ' Child rows match a detail row only when both CUT_STYLE_CLR and DESCR are equal. Passing
        ' False again skips the unique-key requirement on the parent pair.
        OrdersRelation2 = New DataRelation("parent2Child2", ParentCols, ChildCols, False)
        DTSOrdersHeader.Tables(OD2DTSTable).ParentRelations.Add(OrdersRelation2)

        ' All three tables and both relations now exist, so the grid can build the full hierarchy.
        RebindOrdersGrid()

    End Sub
    ''' <summary>
    ''' Binds GridEXOrders to the header table and styles every level. It must run after both
    ''' relations are added, because the structure is read from them.
    ''' </summary>
    Protected Sub RebindOrdersGrid()
        ' The grid stays hidden while its structure is rebuilt and is shown again only when there
        ' is data.
        GridEXOrders.Visible = False
        GridEXOrders.SetDataBinding(DTSOrdersHeader, TableOrdersHeader)
        ' RetrieveStructure(True) also builds child tables from the DataSet relations.
        ' ChildTables(0) is the first detail level and its own ChildTables(0) is the second, as
        ' long as each table has only the one child relation added in this file.
        GridEXOrders.RetrieveStructure(True)

        ' Tables(0) is the first table added to DTSOrdersHeader. When it has no rows, the column
        ' lookups below are skipped and the grid stays hidden.
        If DTSOrdersHeader.Tables(0).Rows.Count > 0 Then

            GridEXOrders.Hierarchical = True
            GridEXOrders.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            GridEXOrders.FlatBorderColor = Color.DarkRed
            GridEXOrders.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 220, 171, 171)
            GridEXOrders.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed

            GridEXOrders.SelectedFormatStyle.BackColor = Color.Brown
            GridEXOrders.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
            GridEXOrders.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 177, 182, 199)
            GridEXOrders.GroupByBoxInfoFormatStyle.ForeColor = Color.SlateGray
            GridEXOrders.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridEXOrders.GroupRowFormatStyle.BackColor = Color.SlateGray
            GridEXOrders.GroupRowFormatStyle.ForeColor = Color.Yellow
            GridEXOrders.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
            GridEXOrders.AlternatingRowFormatStyle.BackColor = Color.MistyRose
            GridEXOrders.AlternatingColors = True
            GridEXOrders.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
            GridEXOrders.ControlStyle.ControlColor = Color.FromArgb(255, 187, 176, 180)
            GridEXOrders.ControlStyle.ScrollBarColor = Color.FromArgb(255, 151, 136, 139)
            GridEXOrders.ControlStyle.ControlTextColor = Color.DarkRed
            GridEXOrders.RowFormatStyle.ForeColor = Color.Black
            ' CUT_STYLE_CLR is only the join key between levels, so it is hidden at every level.
            GridEXOrders.RootTable.Columns("CUT_STYLE_CLR").Visible = False
            GridEXOrders.RootTable.Columns("CUT-NO").CellStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
            GridEXOrders.RootTable.Columns("CUT-NO").CellStyle.ForeColor = Color.DarkRed
            GridEXOrders.RootTable.Columns("CUT-NO").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridEXOrders.RootTable.Columns("STYLE").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridEXOrders.RootTable.Columns("COLOR").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

            GridEXOrders.RootTable.Columns("STYLE").CellStyle.ForeColor = Color.Blue
            GridEXOrders.RootTable.Columns("COLOR").CellStyle.ForeColor = Color.Blue
            GridEXOrders.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.SingleCell
            ' Total rows are switched on per level. The FormattingRow handler below labels them
            ' and reformats their sums.
            GridEXOrders.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
            GridEXOrders.RootTable.ChildTables(0).TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
            GridEXOrders.RootTable.ChildTables(0).Columns("CUT_STYLE_CLR").Visible = False
            GridEXOrders.RootTable.ChildTables(0).Columns("YEARMONTH").Visible = False

            ' S1 to S12 and TOTAL are summed at the first detail level. The second detail level
            ' below sums S1 to S12 but not TOTAL.
            GridEXOrders.RootTable.ChildTables(0).Columns("S1").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S2").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S3").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S4").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S5").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S6").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S7").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S8").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S9").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S10").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S11").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("S12").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).Columns("TOTAL").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            ' Positive values get thousands separators, negatives are shown in parentheses, and
            ' zero shows as a space. For example, 1234 shows as "1,234", -50 as "(50)" and 0 as "
            ' ".
            GridEXOrders.RootTable.ChildTables(0).Columns("S1").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S2").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S3").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S4").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S5").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S6").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S7").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S8").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S9").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S11").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S10").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("S12").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).Columns("TOTAL").FormatString = "###,##0;(###,##0); "
            ' First detail rows are ordered by DESCR, the same column that links them to the
            ' second level.
            GridEXOrders.RootTable.ChildTables(0).SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(GridEXOrders.RootTable.ChildTables(0).Columns("DESCR")))
            ' At the deepest level STATUS, DESCR and YEARMONTH are also hidden, because the parent
            ' row already shows them.
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("CUT_STYLE_CLR").Visible = False
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("STATUS").Visible = False
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("DESCR").Visible = False
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("YEARMONTH").Visible = False
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S1").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S2").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S3").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S4").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S5").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S6").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S7").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S8").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S9").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S10").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S11").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S12").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S1").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S2").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S3").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S4").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S5").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S6").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S7").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S8").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S9").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S11").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S10").FormatString = "###,##0;(###,##0); "
            GridEXOrders.RootTable.ChildTables(0).ChildTables(0).Columns("S12").FormatString = "###,##0;(###,##0); "

            Call AddGridexNegativeFormat()
            ' AutoSizeColumns with no argument sizes only the root level, so each child level is
            ' sized separately.
            GridEXOrders.AutoSizeColumns()
            GridEXOrders.AutoSizeColumns(GridEXOrders.RootTable.ChildTables(0))
            GridEXOrders.AutoSizeColumns(GridEXOrders.RootTable.ChildTables(0).ChildTables(0))
            GridEXOrders.Visible = True
            ' The detail tab is enabled and shown only once data is present. An empty result leaves
            ' it as it was.
            UiTabPageDetail.Enabled = True
            UiTabPageDetail.Visible = True
        Else
            GridEXOrders.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the label and the amount text on total rows and group footers at every grid level.
    ''' </summary>
    Private Sub GridEXOrders_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles GridEXOrders.FormattingRow

        ' FormattingRow fires for total rows at every level. Only the two detail levels have S1 to
        ' S12; the header level (FillupWIPHeader's query) has none, so its total row ends here.
        If e.Row.RowType = Janus.Windows.GridEX.RowType.TotalRow Then
            ' The label goes into the third cell and is set before the column check, so the
            ' header-level total row gets "Balance:" as well.
            e.Row.Cells(2).Text = "Balance:"
            If Not e.Row.Table.Columns.Contains("S1") Then Exit Sub
            ' Writing the cell text replaces the grid's own aggregate text. For example, a sum of
            ' 1500 shows "1,500", -20 shows "(20)" and 0 shows " ".
            e.Row.Cells("S1").Text = Format(e.Row.Cells("S1").Value, "###,###;(###,###); ")
            e.Row.Cells("S2").Text = Format(e.Row.Cells("S2").Value, "###,###;(###,###); ")
            e.Row.Cells("S3").Text = Format(e.Row.Cells("S3").Value, "###,###;(###,###); ")
            e.Row.Cells("S4").Text = Format(e.Row.Cells("S4").Value, "###,###;(###,###); ")
            e.Row.Cells("S5").Text = Format(e.Row.Cells("S5").Value, "###,###;(###,###); ")
            e.Row.Cells("S6").Text = Format(e.Row.Cells("S6").Value, "###,###;(###,###); ")
            e.Row.Cells("S7").Text = Format(e.Row.Cells("S7").Value, "###,###;(###,###); ")
            e.Row.Cells("S8").Text = Format(e.Row.Cells("S8").Value, "###,###;(###,###); ")
            e.Row.Cells("S9").Text = Format(e.Row.Cells("S9").Value, "###,###;(###,###); ")
            e.Row.Cells("S10").Text = Format(e.Row.Cells("S10").Value, "###,###;(###,###); ")
            e.Row.Cells("S11").Text = Format(e.Row.Cells("S11").Value, "###,###;(###,###); ")
            e.Row.Cells("S12").Text = Format(e.Row.Cells("S12").Value, "###,###;(###,###); ")

        End If
        ' Group footers get the same label but keep the grid's own formatting of their values.
        If e.Row.RowType = Janus.Windows.GridEX.RowType.GroupFooter Then

            e.Row.Cells(2).Text = "Balance:"
        End If

    End Sub

    ''' <summary>
    ''' Asks for the years that have WIP data. The year picker stays disabled until RebindAllYears
    ''' has filled it.
    ''' </summary>
    Public Sub FindAllYears()
        mcmbYear.Enabled = False
        CmpSQL = New ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewAllYears
        ' MonthChartDateSelect names the result table, and RebindAllYears binds mcmbYear with the
        ' same name, so the two must stay the same.
        CmpSQL.dbget("Exec GetYearsWIP ", SQLConnection, MonthChartDateSelect)
    End Sub
    ''' <summary>
    ''' DBGetComplete callback that keeps the years result for RebindAllYears.
    ''' </summary>
    Protected Sub ViewAllYears(ByVal AYDTSGrid As DataSet, ByVal AYDTSTable As String)
        DTSAllYears = AYDTSGrid
        TableAllYear = AYDTSTable
        Call RebindAllYears()
    End Sub

    ''' <summary>
    ''' Builds a fixed twelve-row month table, makes sure the current year is in the year list,
    ''' binds both pickers, and selects the current year and month.
    ''' </summary>
    Private Sub RebindAllYears()
        Dim ParentCols(1) As DataColumn
        Dim ChildCols(1) As DataColumn
        Dim datatablemonthsDataSet As New DataSet


        datatablemonthsDataSet.Tables.Add(New DataTable("Months"))
        datatablemonthsDataSet.Tables("Months").Columns.Add(New DataColumn("Month"))
        datatablemonthsDataSet.Tables("Months").Columns.Add(New DataColumn("Title"))

        ' This row is created early but added only if the current year turns out to be missing.
        Dim DataRowDTSAll As DataRow = DTSAllYears.Tables(0).NewRow

        Dim DataRowDTSMonth As DataRow = datatablemonthsDataSet.Tables("Months").NewRow

        ParentCols(0) = DTSAllYears.Tables(0).Columns(0)
        ChildCols(0) = datatablemonthsDataSet.Tables("Months").Columns(0)
        ' A primary key is needed for Rows.Find. Setting it fails if the first column holds
        ' duplicate or null years.
        DTSAllYears.Tables(0).PrimaryKey = ParentCols
        datatablemonthsDataSet.Tables("Months").PrimaryKey = ChildCols
        ' Find returns Nothing when the current year is not among the years returned by the query.
        Dim DynRow As DataRow = DTSAllYears.Tables(0).Rows.Find(Year(Now))

        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        ' "0#" pads to two digits, so 1 becomes "01". These values match the month text set at the
        ' end of this method.
        DataRowDTSMonth.Item(0) = Format(1, "0#")
        DataRowDTSMonth.Item(1) = "January"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(2, "0#")
        DataRowDTSMonth.Item(1) = "February"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(3, "0#")
        DataRowDTSMonth.Item(1) = "March"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(4, "0#")
        DataRowDTSMonth.Item(1) = "April"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(5, "0#")
        DataRowDTSMonth.Item(1) = "May"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(6, "0#")
        DataRowDTSMonth.Item(1) = "June"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(7, "0#")
        DataRowDTSMonth.Item(1) = "July"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(8, "0#")
        DataRowDTSMonth.Item(1) = "August"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(9, "0#")
        DataRowDTSMonth.Item(1) = "September"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(10, "0#")
        DataRowDTSMonth.Item(1) = "October"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(11, "0#")
        DataRowDTSMonth.Item(1) = "November"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        DataRowDTSMonth = datatablemonthsDataSet.Tables("Months").NewRow
        DataRowDTSMonth.Item(0) = Format(12, "0#")
        DataRowDTSMonth.Item(1) = "December"
        datatablemonthsDataSet.Tables("Months").Rows.Add(DataRowDTSMonth)
        ' The current year is added when it is missing, so the default selection below always
        ' exists in the list.
        If DynRow Is Nothing Then
            DataRowDTSAll.Item(0) = Year(Now)
            DTSAllYears.Tables(0).Rows.Add(DataRowDTSAll)
        End If


        ' The year picker is bound to the table named MonthChartDateSelect, which is the name
        ' passed to dbget in FindAllYears.
        mcmbYear.SetDataBinding(DTSAllYears, MonthChartDateSelect)
        mcmbMonth.SetDataBinding(datatablemonthsDataSet, "Months")

        mcmbYear.DropDownList.RetrieveStructure()
        mcmbMonth.DropDownList.RetrieveStructure()

        mcmbYear.DropDownList.AutoSizeColumns()
        mcmbMonth.DropDownList.AutoSizeColumns()

        ' The year table must have a column named YEAR, because it serves as both value and
        ' display column.
        mcmbYear.ValueMember = "YEAR"
        mcmbYear.DisplayMember = "YEAR"

        mcmbMonth.ValueMember = "Month"
        mcmbMonth.DisplayMember = "Month"
        ' Defaults to the current year and two-digit month, for example "03", which matches the
        ' Month values built above.
        mcmbYear.Text = Year(Now)
        mcmbMonth.Text = Format(Month(Now), "0#")
        ' The picker is re-enabled and YEARSFILLED is raised only after binding and default
        ' selection are done, so listeners can read both pickers.
        mcmbYear.Enabled = True
        RaiseEvent YEARSFILLED()
    End Sub

    Public Sub AddScheduleStatusFormat()

    End Sub

    ''' <summary>
    ''' Adds format conditions to GridEXCustomers: a colour per STATUS code, plus red bold CANCEL
    ''' cells for past cancel dates.
    ''' </summary>
    Public Sub AddGridexCustomersFormat()
        ' Inside this method the local variable Format hides the Format function, so Format(...)
        ' here refers to the variable.
        Dim Format As New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, "1")
        Format.FormatStyle.BackColor = Color.Lime
        ' Setting TargetColumn colours only the STATUS cell, not the whole row.
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)
        Format = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, "C")
        Format.FormatStyle.BackColor = Color.Yellow
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)
        Format = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, "B")
        Format.FormatStyle.BackColor = Color.LightBlue
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)
        Format = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, "I")
        Format.FormatStyle.BackColor = Color.Orange
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)
        Format = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, "D")
        Format.FormatStyle.BackColor = Color.Gray
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)
        Format = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, "L")
        Format.FormatStyle.BackColor = Color.LightGray
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)
        Format = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, "A")
        Format.FormatStyle.BackColor = Color.Red
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)
        Format = New Janus.Windows.GridEX.GridEXFormatCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.Equal, "S")
        Format.FormatStyle.BackColor = Color.Plum
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("STATUS")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)

        ' A new empty condition is used because this rule is driven by a compound filter rather
        ' than a single comparison.
        Format = New Janus.Windows.GridEX.GridEXFormatCondition()
        ' The filter compares CANCEL with Today, the current date at midnight, so a cancel date of
        ' today itself is not caught.
        Dim filt As New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("CANCEL"), Janus.Windows.GridEX.ConditionOperator.LessThan, Today)
        Dim Filt2 As New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.NotEqual, "S")
        ' The two STATUS checks are joined to the date test with AddCondition, so codes S and C
        ' are excluded from the red highlight.
        filt.AddCondition(Filt2)
        Filt2 = New Janus.Windows.GridEX.GridEXFilterCondition(GridEXCustomers.RootTable.Columns("STATUS"), Janus.Windows.GridEX.ConditionOperator.NotEqual, "C")
        filt.AddCondition(Filt2)

        Format.FilterCondition = filt
        Format.FormatStyle.ForeColor = Color.Red
        Format.FormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
        ' Only the CANCEL cell is styled, in red bold text.
        Format.TargetColumn = GridEXCustomers.RootTable.Columns("CANCEL")
        GridEXCustomers.RootTable.FormatConditions.Add(Format)
    End Sub

End Class
