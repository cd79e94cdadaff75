''' <summary>
''' Supplies a fixed stored-procedure call and a table name, and builds the startup layout for a
''' read-only grid whose rows carry style, order, fabric and usage fields plus twelve numbered
''' shipped (S) and ordered (ORD) quantity columns. A6240_GridexView reads the A6240LastView
''' setting. When it is blank or "Default", the method styles the grid in code, sets number formats,
''' totals and filters, places the columns into one three-row column set, and saves the result as a
''' .gxl layout file. Any other value is passed to LoadGridLayout as a view name, and a False result
''' sends control back to read the setting again. The grid must already contain every column named
''' here when the method runs, since each setting looks its column up by name.
''' </summary>
Module MOD_A6240

    ''' <summary>
    ''' The other grid modules expose a property with this same name, so a caller must qualify it
    ''' with the module name, as in MOD_A6240.GridMainSelectCmd; an unqualified use would be
    ''' ambiguous.
    ''' </summary>
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            ' The returned text is a complete EXEC statement that passes no arguments, ready to be
            ' run as command text.
            Return "EXEC GetWipRequired"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            ' Assigning to the property's own name sets its return value; the table name returned
            ' here is not the procedure named in GridMainSelectCmd.
            GridMainTable = "WIPHEADER"
        End Get
    End Property

    ''' <summary>
    ''' Configures the passed grid in place and returns nothing; the layout comes either from the
    ''' code in the first branch or from a saved view.
    ''' </summary>
    Public Sub A6240_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        ' Set before the TryAgain label, so it runs once per call however many times the load is
        ' retried, and it is applied whichever branch is taken.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
' Jump target for a failed load; coming back here rereads the setting, so the branch taken on a
' retry depends on the setting's value at that moment.
TryAgain:
        ' Trim makes a value of only spaces count as blank, and "Default" is matched exactly; any
        ' other text is treated as the name of a saved view.
        Dim DefaultViewName As String = My.Settings.A6240LastView.Trim
        'SAME STARTUP LAYOUT
        If DefaultViewName = "" Or DefaultViewName = "Default" Then
            ' Everything from here down to the save builds the default look in code; with no
            ' themed areas, the explicit colours set below are what the grid shows.
            GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

            GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black

            GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            GridMain.FlatBorderColor = Color.DarkRed
            GridMain.RootTable.HeaderFormatStyle.BackColor = Color.Brown
            ' This Alpha value is honoured only because BackColorAlphaMode is set to UseAlpha on
            ' the next line.
            GridMain.RootTable.HeaderFormatStyle.Alpha = 100
            GridMain.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.UseAlpha
            GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed

            GridMain.SelectedFormatStyle.BackColor = Color.Brown


            ' These colours are given as alpha, red, green, blue, with alpha 255 fully opaque; the
            ' shade 135,118,122 recurs for the group rows and the S columns.
            GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)

            GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
            GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
            GridMain.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
            GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow

            ' When the user groups by a column, the groups open collapsed and show only their
            ' group rows until expanded.
            GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed

            GridMain.AlternatingRowFormatStyle.BackColor = Color.MistyRose
            ' The MistyRose set above only shows because alternating colours are switched on here.
            GridMain.AlternatingColors = True

            GridMain.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
            GridMain.ControlStyle.ControlColor = Color.FromArgb(255, 187, 176, 180)
            GridMain.ControlStyle.ScrollBarColor = Color.FromArgb(255, 151, 136, 139)
            GridMain.ControlStyle.ControlTextColor = Color.DarkRed

            ' The # placeholders give no leading or padding zeros and round to three decimals:
            ' 12.5 shows as "12.5", 0.75 as ".75", and 1.23456 as "1.235".
            GridMain.RootTable.Columns("Yield").FormatString = "###.###"
            ' Adds thousands separators with up to three decimals: 12345.6789 shows as
            ' "12,345.679". The same pattern is used for the Usage total further down.
            GridMain.RootTable.Columns("Usage").FormatString = "##,###.###"

            'Main Columns
            GridMain.RootTable.Columns("Style").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("Color").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("Customer").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

            'Order Qty
            GridMain.RootTable.Columns("ORD1").FormatString = "#;(#);"
            ' The sections are positive;negative;zero: 25 shows as "25", -7 as "(7)" with no minus
            ' sign, and 0 as a blank cell, because # prints no digit for zero.
            GridMain.RootTable.Columns("ORD2").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD3").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD4").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD5").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD6").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD7").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD8").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD9").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD10").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD11").FormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD12").FormatString = "#;(#);"

            ' Ordered quantities are bolded like the Style, Color and Customer columns, so they
            ' stand out from the S columns.
            GridMain.RootTable.Columns("ORD1").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD2").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD3").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD4").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD5").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD6").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD7").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD8").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD9").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD10").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD11").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("ORD12").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

            'Shipped Qty
            GridMain.RootTable.Columns("S1").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            ' The three-argument FromArgb gives full alpha, so this is the same colour as the
            ' group-row background 255,135,118,122; the S columns get no FormatString and keep the
            ' grid's default number display.
            GridMain.RootTable.Columns("S1").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S2").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S2").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S3").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S3").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S4").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S4").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S5").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S5").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S6").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S6").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S7").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S7").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S8").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S8").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S9").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S9").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S10").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S10").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S11").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S11").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)
            GridMain.RootTable.Columns("S12").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.RootTable.Columns("S12").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

            ' The Style cell shows an edit-box button, and the next line makes it appear only
            ' while the mouse is over the cell.
            GridMain.RootTable.Columns("Style").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.EditBox
            GridMain.RootTable.Columns("Style").ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseEnter


            ' TotalRow adds a grand-total row, and automatic GroupTotals adds a total row per
            ' group; only the columns given an AggregateFunction below produce a value in them.
            GridMain.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
            GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.Automatic
            GridMain.GroupTotalRowFormatStyle.ForeColor = Color.DarkRed
            GridMain.GroupTotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

            ' Sums are worked out by the grid from the row values. Usage totals use the same
            ' pattern as the cells, while QTY totals have no decimals: 1234567 shows as
            ' "1,234,567".
            GridMain.RootTable.Columns("Usage").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Usage").TotalFormatString = "##,###.###"
            GridMain.RootTable.Columns("QTY").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("QTY").TotalFormatString = "###,###,###"

            ' Each ORD column is summed, so the total rows give the ordered quantity per column
            ' for the whole grid and per group.
            GridMain.RootTable.Columns("ORD1").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD2").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD3").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD4").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD5").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD6").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD7").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD8").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD9").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD10").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD11").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("ORD12").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum


            ' The totals reuse the cell pattern, so a summed ORD column that comes to zero is also
            ' blank, and a negative sum shows in parentheses.
            GridMain.RootTable.Columns("ORD1").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD2").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD3").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD4").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD5").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD6").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD7").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD8").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD9").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD10").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD11").TotalFormatString = "#;(#);"
            GridMain.RootTable.Columns("ORD12").TotalFormatString = "#;(#);"

            ' Automatic filtering shows a filter row, coloured yellow here; the three combo
            ' columns below let the user pick a filter value from a drop-down list instead of
            ' typing.
            GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
            GridMain.FilterRowFormatStyle.ForeColor = Color.Black

            GridMain.RootTable.Columns("PO").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.RootTable.Columns("Fabric Description").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            GridMain.RootTable.Columns("Priority").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo

            ' Size is a structure, so Height and Width are set on a local value first and the
            ' whole value is then assigned; each Picture image is then drawn at 50 by 50.
            Dim mysize As Size
            mysize.Height = 50
            mysize.Width = 50
            GridMain.RootTable.Columns("Picture").BoundImageSize = mysize

            ' Runs before the column set exists, so the sizing applies to the columns as they are
            ' laid out at this point.
            GridMain.AutoSizeColumns()

            ' HEADER COLUMNSET
            Dim columnSet1 As New Janus.Windows.GridEX.GridEXColumnSet()
            ' ColumnCount 20 gives cell columns 0 to 19, and ColumnSetRowCount 3 gives rows 0 to
            ' 2. Every Add below must stay inside those bounds, counting its spans.
            columnSet1.Caption = "WIP Required"
            columnSet1.ColumnCount = 20
            columnSet1.Width = 1500
            GridMain.RootTable.ColumnSetRowCount = 3
            ' The set is attached to RootTable first and then filled; columnSet1 is the same
            ' object, so later Adds change the attached set.
            GridMain.RootTable.ColumnSets.Add(columnSet1)


            ' Add takes column, row, column index, row span and column span: Picture at (0,0) with
            ' row span 3 fills column 0 on all three rows, so no other cell uses column 0.
            columnSet1.Add(GridMain.RootTable.Columns("Picture"), 0, 0, 3, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Material ID"), 0, 1, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Style"), 0, 2, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Color"), 0, 3, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Customer"), 0, 4, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Order ID"), 0, 5, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Priority"), 0, 6, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Completion Date"), 0, 7, 1, 1)

            ' S1 to S12 fill row 0 from column 8 to column 19, because 8 + 11 = 19 is the last
            ' column that ColumnCount 20 allows; a thirteenth S column would need a larger
            ' ColumnCount.
            columnSet1.Add(GridMain.RootTable.Columns("S1"), 0, 8, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S2"), 0, 9, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S3"), 0, 10, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S4"), 0, 11, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S5"), 0, 12, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S6"), 0, 13, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S7"), 0, 14, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S8"), 0, 15, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S9"), 0, 16, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S10"), 0, 17, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S11"), 0, 18, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("S12"), 0, 19, 1, 1)

            ' Fabric Description spans columns 1 to 3 of row 1, PO spans columns 4 and 5, and
            ' APPROVED takes column 6.
            columnSet1.Add(GridMain.RootTable.Columns("Fabric Description"), 1, 1, 1, 3)
            columnSet1.Add(GridMain.RootTable.Columns("PO"), 1, 4, 1, 2)
            columnSet1.Add(GridMain.RootTable.Columns("APPROVED"), 1, 6, 1, 1)

            ' Each ORD n sits in row 1 directly under S n in the same column, so every ordered
            ' value lines up under its shipped value.
            columnSet1.Add(GridMain.RootTable.Columns("ORD1"), 1, 8, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD2"), 1, 9, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD3"), 1, 10, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD4"), 1, 11, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD5"), 1, 12, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD6"), 1, 13, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD7"), 1, 14, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD8"), 1, 15, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD9"), 1, 16, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD10"), 1, 17, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD11"), 1, 18, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("ORD12"), 1, 19, 1, 1)

            ' Row 2 holds Style Description over columns 1 to 3, then Line, QTY, Yield and Usage
            ' in columns 4 to 7.
            columnSet1.Add(GridMain.RootTable.Columns("Style Description"), 2, 1, 1, 3)
            columnSet1.Add(GridMain.RootTable.Columns("Line"), 2, 4, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("QTY"), 2, 5, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Yield"), 2, 6, 1, 1)
            columnSet1.Add(GridMain.RootTable.Columns("Usage"), 2, 7, 1, 1)

            ' Column sets take effect only in this cell layout mode; it is set after all the cells
            ' are placed.
            GridMain.RootTable.CellLayoutMode = Janus.Windows.GridEX.CellLayoutMode.UseColumnSets

            ' The finished default is saved as MyDocuments\DALREREL\<Tag>.gxl. A Tag of Nothing
            ' throws here.
            SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            ' "A6240" keys the saved views of this grid, and DefaultViewName picks one of them; a
            ' False result jumps back to TryAgain.
            If LoadGridLayout("A6240", DefaultViewName, GridMain) = False Then GoTo TryAgain
        End If

    End Sub

End Module
