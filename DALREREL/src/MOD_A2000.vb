' Sets up the Janus GridEX that shows order rows from the GetOrders procedure. It either applies a
' built-in default view or loads a saved one. A2000_GridexView reads the A2000LastView setting. An
' empty or "Default" value styles the grid with RedGrid, sets captions, totals and formats, then
' saves that layout as a .gxl file under MyDocuments\DALREREL, named from the grid's Tag. Any
' other value goes to LoadGridLayout. The grid must already hold its columns, because each one is
' looked up by key and used at once.
Imports Janus.Windows.GridEX
Module MOD_A2000
    ''' <summary>
    ''' Command text for the grid's data. The trailing space keeps any text a caller appends apart
    ''' from the procedure name. Other modules declare a property with this same name, so code
    ''' outside this module must qualify it as MOD_A2000.GridMainSelectCmd.
    ''' </summary>
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            GridMainSelectCmd = "EXEC GetOrders "
        End Get
    End Property
    Public ReadOnly Property GridMainTable() As String
        Get
            Return "ORDERS"
        End Get
    End Property
    Public Sub A2000_GridexView(ByVal GridMain As GridEX)


        ' This is set before the view is chosen, so it applies on both the default path and the
        ' saved-view path.
        GridMain.RootTable.AllowEdit = InheritableBoolean.False
        Dim currentview As String
        While True
' The setting is read again on each pass. The While is left only through Exit While, after the
' default branch or a load that did not return False.
GetView:    currentview = My.Settings.A2000LastView.Trim
            If currentview = "" Or currentview = "Default" Then
                ' The theme is applied first so the column-level styles below override it.
                LANRERO.Designer.JanusGrid.RedGrid(GridMain)

                GridMain.AutoSizeColumns()
                GridMain.RootTable.Columns("Order ID").CellStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
                GridMain.RootTable.Columns("Order ID").CellStyle.FontBold = TriState.True
                ' Only captions change here and the keys stay the same, which is why the totals
                ' below still address "ORIG-QTY", "Original Amount" and "Invoice Units".
                GridMain.RootTable.Columns("ORIG-QTY").Caption = "Original Units"
                GridMain.RootTable.Columns("Original Amount").Caption = "Original Dollars"
                GridMain.RootTable.Columns("Invoice Units").Caption = "Shipped Units"
                ' Keeps the first two columns in view during horizontal scrolling.
                GridMain.FrozenColumns = 2
                GridMain.RootTable.Columns("Order ID").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.TextBox
                GridMain.RootTable.Columns("Order ID").ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.OnHover

                ' Turns on the total row and group totals for both expanded and collapsed groups;
                ' each summed column below feeds both.
                GridMain.TotalRow = InheritableBoolean.True
                GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.ExpandedAndCollapsedGroups
                GridMain.GroupTotalRowFormatStyle.TextAlignment = TextAlignment.Far

                GridMain.RootTable.Columns("Open Dollars").AggregateFunction = AggregateFunction.Sum
                ' "c" formats the total as currency in the current culture, e.g. 1234.5 as
                ' $1,234.50 under en-US. "N0" below rounds to a whole number with separators, e.g.
                ' 1234.6 as 1,235.
                GridMain.RootTable.Columns("Open Dollars").TotalFormatString = "c"

                GridMain.RootTable.Columns("Original Amount").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Original Amount").TotalFormatString = "c"

                GridMain.RootTable.Columns("ORIG-QTY").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("ORIG-QTY").TotalFormatString = "N0"

                GridMain.RootTable.Columns("Invoice Units").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Invoice Units").TotalFormatString = "N0"

                GridMain.RootTable.Columns("Shipped Dollars").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Shipped Dollars").TotalFormatString = "C"

                GridMain.RootTable.Columns("Company CX Units").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Company CX Units").TotalFormatString = "N0"

                GridMain.RootTable.Columns("Company CX Dollars").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Company CX Dollars").TotalFormatString = "C"

                GridMain.RootTable.Columns("Customer CX Units").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Customer CX Units").TotalFormatString = "N0"

                GridMain.RootTable.Columns("Customer CX Dollars").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Customer CX Dollars").TotalFormatString = "C"


                ' Writes the default as MyDocuments\DALREREL\<Tag>.gxl.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            ElseIf LoadGridLayout("A2000", currentview, GridMain) = False Then
                ' A load that returns False sends control back to read the setting again, not
                ' straight into the default branch.
                GoTo GetView
            End If
            Exit While
        End While
        currentview = Nothing
    End Sub

End Module
