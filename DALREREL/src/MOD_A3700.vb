' Shows the WIP allocation rows from GetWIPAllocated. Like the other view modules, it uses the
' A3700LastView setting to choose between a default layout and a saved view. Its default path sets
' each theme colour inline instead of calling a shared theme helper. It also adds an automatic
' filter row and group totals. It then places the fields into an eleven-column, three-row column
' set before saving the layout under the grid's Tag in MyDocuments\DALREREL.
Imports Janus.Windows.GridEX
Module MOD_A3700

    ''' <summary>
    ''' Sibling modules declare a property with the same name, so callers outside this module must
    ''' qualify it as MOD_A3700.GridMainSelectCmd.
    ''' </summary>
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            GridMainSelectCmd = "EXEC GetWIPAllocated"
        End Get
    End Property
    Public ReadOnly Property GridMainTable() As String
        Get
            Return "WIPHEADER"
        End Get
    End Property
    Public Sub A3700_GridexView(ByVal GridMain As GridEX)


        GridMain.RootTable.AllowEdit = InheritableBoolean.False
        Dim currentview As String

        While True
' The setting is read again each pass; the loop ends only through Exit While.
getview:    currentview = My.Settings.A3700LastView.Trim
            If currentview = "" Or currentview = "Default" Then
                ' With no themed areas, the explicit colours below are used in place of the system
                ' visual style.
                GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
                GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
                GridMain.HeaderFormatStyle.Appearance = Appearance.Flat
                GridMain.FlatBorderColor = Color.DarkRed
                GridMain.RootTable.HeaderFormatStyle.BackColor = Color.Brown
                ' Alpha 100 out of 255, with AlphaMode Always, draws the brown header back colour
                ' partly transparent. The group total rows below use the same pair.
                GridMain.RootTable.HeaderFormatStyle.Alpha = 100
                GridMain.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Always
                GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed
                GridMain.SelectedFormatStyle.BackColor = Color.Brown
                GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
                GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupByBoxInfoFormatStyle.FontBold = TriState.True
                GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow
                ' Groups start collapsed; ExpandedAndCollapsedGroups below keeps their totals
                ' visible anyway.
                GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
                GridMain.AlternatingRowFormatStyle.BackColor = Color.MistyRose
                ' The MistyRose alternating style takes effect only with AlternatingColors turned
                ' on.
                GridMain.AlternatingColors = True
                GridMain.ControlStyle.ButtonAppearance = ButtonAppearance.Flat
                GridMain.ControlStyle.ControlColor = Color.FromArgb(255, 187, 176, 180)
                GridMain.ControlStyle.ScrollBarColor = Color.FromArgb(255, 151, 136, 139)
                GridMain.ControlStyle.ControlTextColor = Color.DarkRed

                GridMain.AutoSizeColumns()

                GridMain.RootTable.Columns("Cut Number").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("Style").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("Color").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("Customer").CellStyle.FontBold = TriState.True


                GridMain.RootTable.Columns("CUT_STYLE_CLR").Visible = False

                ' Automatic filter mode shows a filter row, styled here as black text on yellow.
                GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
                GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
                GridMain.FilterRowFormatStyle.ForeColor = Color.Black
                GridMain.TotalRow = InheritableBoolean.True
                GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.ExpandedAndCollapsedGroups
                GridMain.GroupTotalRowFormatStyle.BackColor = Color.Brown
                GridMain.GroupTotalRowFormatStyle.Alpha = 100
                GridMain.GroupTotalRowFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Always
                GridMain.GroupTotalRowFormatStyle.ForeColor = Color.DarkRed
                GridMain.GroupTotalRowFormatStyle.FontBold = TriState.True

                ' Whole-number totals, e.g. 1234.6 shown as 1,235. They appear in both the total
                ' row and the group total rows.
                GridMain.RootTable.Columns("Total Cut").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Total Cut").TotalFormatString = "N0"
                GridMain.RootTable.Columns("QTY").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("QTY").TotalFormatString = "N0"
                ' Column widths are computed again after the totals are set, and once more after
                ' the picture size.
                GridMain.AutoSizeColumns()

                Dim ImageSize As Size
                ImageSize.Height = 50
                ImageSize.Width = 50
                ' Images are drawn at 50 by 50. Picture spans all three rows of the set below.
                GridMain.RootTable.Columns("Picture").BoundImageSize = ImageSize
                GridMain.AutoSizeColumns()
                ' Add places each column by row, column index, row span and column span.
                ' ColumnCount 11 covers indices 0 to 10, the highest being Process at 10.
                Dim gxlcset As New GridEXColumnSet()

                gxlcset.Caption = "WIP Allocated"
                gxlcset.ColumnCount = 11
                gxlcset.Width = 725
                GridMain.RootTable.ColumnSetRowCount = 3
                GridMain.RootTable.ColumnSets.Add(gxlcset)
                gxlcset.Add(GridMain.RootTable.Columns("Picture"), 0, 0, 3, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Cut Number"), 0, 1, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Contractor ID"), 0, 2, 1, 1)
                ' Name, PO and Style Description each span columns 3 to 5, so the next field in
                ' each row starts at 6.
                gxlcset.Add(GridMain.RootTable.Columns("Name"), 0, 3, 1, 3)
                gxlcset.Add(GridMain.RootTable.Columns("Total Cut"), 0, 6, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Projected Date"), 0, 7, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Original Complete Date"), 0, 8, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("PROC-CODE"), 0, 9, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Process"), 0, 10, 1, 1)


                ' Row 1 ends at column 9 and row 2 likewise, leaving column 10 empty under
                ' Process.
                gxlcset.Add(GridMain.RootTable.Columns("Customer"), 1, 1, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Order ID"), 1, 2, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("PO"), 1, 3, 1, 3)
                gxlcset.Add(GridMain.RootTable.Columns("QTY"), 1, 6, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Cut Date"), 1, 7, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Complete Date"), 1, 8, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Process Contractor"), 1, 9, 1, 1)


                gxlcset.Add(GridMain.RootTable.Columns("Style"), 2, 1, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Color"), 2, 2, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Style Description"), 2, 3, 1, 3)
                gxlcset.Add(GridMain.RootTable.Columns("Status"), 2, 6, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("InProcess Date"), 2, 7, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("YEARMONTH"), 2, 8, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("P Contractor Name"), 2, 9, 1, 1)
                GridMain.RootTable.CellLayoutMode = CellLayoutMode.UseColumnSets

                ' ToString is called on Tag, so Tag must not be Nothing here.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            ElseIf LoadGridLayout("A3700", currentview, GridMain) = False Then
                ' A load that returns False sends control back to read the setting again.
                GoTo getview
            End If
            Exit While
        End While
        currentview = Nothing


    End Sub
End Module
