''' <summary>
''' Supplies query text and a table name for a purchase-order grid and builds its default layout.
''' A6500_GridexView reads the A6500LastView setting. When it is blank or "Default", the method
''' keeps the grid read-only, styles it in code, freezes four columns, sums Purchased, and places
''' sixteen columns into a seven-column, three-row column set before saving the layout to a .gxl
''' file. Any other value is loaded as a named view, and a False load result sends control back to
''' read the setting again.
''' </summary>
Module MOD_A6500
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            ' The procedure gets a single argument, a quoted space; GridInfoSelectCmd returns this
            ' identical text.
            Return "EXEC GetFabricPOs ' '"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "PO"
        End Get
    End Property

    ''' <summary>
    ''' Returns the same EXEC text as GridMainSelectCmd.
    ''' </summary>
    Public ReadOnly Property GridInfoSelectCmd() As String
        Get
            Dim Prfl As New ZenvoMex.Profiler
            Dim SQLUserName As String = ZenvoMex.Profiler.SQLUserName
            If SQLUserName = "sa" Then SQLUserName = "dbo"
            GridInfoSelectCmd = "EXEC GetFabricPOs ' '"
        End Get
    End Property

    Public Sub A6500_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)

        ' Set before the TryAgain label, so it is applied once per call and holds in both
        ' branches.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False

TryAgain:
        ' Reread on every retry, so the branch chosen depends on the setting at that moment; a
        ' value of only spaces counts as blank.
        Dim DefaultViewName As String = My.Settings.A6500LastView.Trim

        'SAME STARTUP LAYOUT 
        If DefaultViewName = "" Or DefaultViewName = "Default" Then
            GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

            GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black

            GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            GridMain.FlatBorderColor = Color.DarkRed
            ' Unlike the WIP grid, the header colours here are set on the grid-level
            ' HeaderFormatStyle rather than on the RootTable's.
            GridMain.HeaderFormatStyle.BackColor = Color.FromArgb(255, 220, 171, 171)
            GridMain.HeaderFormatStyle.ForeColor = Color.DarkRed

            GridMain.SelectedFormatStyle.BackColor = Color.Brown


            GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)

            GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 177, 182, 199)
            GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.SlateGray
            GridMain.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            ' Group rows use SlateGray in this grid, which matches the SlateGray text in the
            ' group-by box above.
            GridMain.GroupRowFormatStyle.BackColor = Color.SlateGray
            GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow

            GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed

            GridMain.AlternatingRowFormatStyle.BackColor = Color.MistyRose
            GridMain.AlternatingColors = True

            GridMain.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
            GridMain.ControlStyle.ControlColor = Color.FromArgb(255, 187, 176, 180)
            GridMain.ControlStyle.ScrollBarColor = Color.FromArgb(255, 151, 136, 139)
            GridMain.ControlStyle.ControlTextColor = Color.DarkRed

            ' Runs before Order ID is hidden and before the column set is built.
            GridMain.AutoSizeColumns()

            GridMain.RootTable.Columns("Material ID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            ' Order ID is hidden and not placed in the column set below; CardCaption marks it as
            ' the column used for card captions.
            GridMain.RootTable.Columns("Order ID").Visible = False
            GridMain.RootTable.Columns("Order ID").CardCaption = True

            ' The first four columns stay fixed while the grid scrolls horizontally.
            GridMain.FrozenColumns = 4

            ' The Purchase Order cell shows an edit-box button, but only while the mouse is over
            ' it.
            GridMain.RootTable.Columns("Purchase Order").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.EditBox
            GridMain.RootTable.Columns("Purchase Order").ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseEnter

            GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
            GridMain.FilterRowFormatStyle.ForeColor = Color.Black

            ' Color and Material ID filter through drop-down lists, so the user picks a value
            ' instead of typing it.
            GridMain.RootTable.Columns("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.RootTable.Columns("Material ID").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo

            GridMain.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
            GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.Automatic
            ' Purchased is the only column summed, in both the grand-total row and the group
            ' totals; with no TotalFormatString, its total uses the default number display.
            GridMain.RootTable.Columns("Purchased").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum

            ' HEADER COLUMNSET
            Dim columnSet1 As New Janus.Windows.GridEX.GridEXColumnSet()
            columnSet1.Caption = "Material Purchasing"
            ' ColumnCount 7 gives cell columns 0 to 6, and ColumnSetRowCount 3 gives rows 0 to 2;
            ' every Add below must fit inside those bounds, spans included.
            columnSet1.ColumnCount = 7
            columnSet1.Width = 750
            GridMain.RootTable.ColumnSetRowCount = 3
            GridMain.RootTable.ColumnSets.Add(columnSet1)


            ' Row 0 holds the order header: Supplier Name spans columns 2 and 3, so Purchased
            ' starts at column 4 and Current Delivery Date ends at column 6.
            columnSet1.Add(GridMain.RootTable.Columns("Purchase Order"), 0, 0, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Supplier ID"), 0, 1, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Supplier Name"), 0, 2, 1, 2)
            columnSet1.Add(GridMain.RootTable.Columns("Purchased"), 0, 4, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("OrderDate"), 0, 5, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Current Delivery Date"), 0, 6, 1, 1)

            ' Material ID sits under Purchase Order in column 0, and Fabric Description spans
            ' columns 1 to 3 under the supplier fields.
            columnSet1.Add(GridMain.RootTable.Columns("Material ID"), 1, 0, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Fabric Description"), 1, 1, 1, 3)

            ' Column 4 stacks the quantities, Purchased, then Open To Recv, then Received, one row
            ' each.
            columnSet1.Add(GridMain.RootTable.Columns("Open To Recv"), 1, 4, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("STATUS"), 1, 5, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("FAB-TYPE"), 1, 6, 1, 1)

            ' Row 2 repeats the pattern of row 1 for colour: a code in column 0 and its
            ' description across columns 1 to 3.
            columnSet1.Add(GridMain.RootTable.Columns("Color"), 2, 0, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Color Descr"), 2, 1, 1, 3)

            columnSet1.Add(GridMain.RootTable.Columns("Received"), 2, 4, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Receipt #"), 2, 5, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Receipt Date"), 2, 6, 1, 1)

            ' The column set takes effect only in this mode, which is set after all sixteen cells
            ' are placed.
            GridMain.RootTable.CellLayoutMode = Janus.Windows.GridEX.CellLayoutMode.UseColumnSets

            ' The finished default is saved as MyDocuments\DALREREL\<Tag>.gxl. A Tag of Nothing
            ' throws here, because ToString is called on it.
            SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            ' A False result from loading the named "A6500" view jumps back to TryAgain.
            If LoadGridLayout("A6500", DefaultViewName, GridMain) = False Then GoTo TryAgain
        End If


    End Sub
End Module
