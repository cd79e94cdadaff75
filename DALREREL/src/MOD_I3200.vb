''' <summary>
''' Supplies an EXEC statement and a table name for the WIPHEADER grid, and styles a Janus GridEX
''' that must already hold columns with the keys used below. I3200_GridexView picks its path from
''' the trimmed I3200LastView setting. An empty value or "Default" sets colors, fonts, grouping,
''' totals and a three-row column set in code, then saves the finished grid as a .gxl file. Any
''' other value is passed to [Global].LoadGridLayout as a view name. When that load returns False,
''' control jumps back to ResetView and the setting is evaluated again.
''' </summary>
Module MOD_I3200

    ''' <summary>
    ''' Returns fixed text that runs a stored procedure, so the procedure name must match the
    ''' database exactly as spelled here. The other grid modules declare a member with the same
    ''' name, so code outside this module must qualify it, as in MOD_I3200.GridMainSelectCmd, or the
    ''' reference is ambiguous when more than one module is in scope.
    ''' </summary>
    ReadOnly Property GridMainSelectCmd() As String
        Get
            GridMainSelectCmd = "EXEC GetImportReciepts"
        End Get
    End Property

    ''' <summary>
    ''' Name of the table paired with GridMainSelectCmd for this grid. It shares its name with
    ''' members of the other grid modules, so it needs the module qualifier when used from outside.
    ''' </summary>
    ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "WIPHEADER"
        End Get
    End Property

    ''' <summary>
    ''' Applies either the built-in default look or a saved named view to GridMain. The grid must be
    ''' bound and its Tag set before the call: the default branch looks columns up by key and builds
    ''' the save path from Tag. Exceptions from the settings lookup, the column lookups or the
    ''' layout calls are not caught here.
    ''' </summary>
    Sub I3200_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        ' Sits above the ResetView label, so it runs once per call and is not repeated when a
        ' failed load jumps back.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
ResetView:
        ' Trim lets a setting of all spaces or " Default " pick the default branch. Any other
        ' text, after trimming, is treated as a saved view name.
        Select Case My.Settings.I3200LastView.Trim

            Case "", "Default"
                ' Row Format Style
                ' ----------------
                GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

                GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black

                ' Header Row Format Style
                ' -----------------------
                GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
                GridMain.FlatBorderColor = Color.DarkRed
                GridMain.RootTable.HeaderFormatStyle.BackColor = Color.Brown
                ' An Alpha of 100, paired with AlphaTransparent on the next line, draws the Brown
                ' header back color blended. The group total rows further down use the same pair.
                GridMain.RootTable.HeaderFormatStyle.Alpha = 100
                GridMain.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.AlphaTransparent
                GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed

                ' Selected Row Format Style
                ' -------------------------
                GridMain.SelectedFormatStyle.BackColor = Color.Brown

                ' Grid Ex General Properties
                ' --------------------------
                GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
                ' Two ARGB triples recur throughout this branch. 135,118,122 is used for the
                ' group-by box, group rows and the S column text, and 187,176,180 is used for the
                ' info box and the control face.
                GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
                GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow
                ' Groups a user creates by dragging a column into the group-by box start
                ' collapsed.
                GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
                ' Alternating Rows Alternating Colors
                GridMain.AlternatingRowFormatStyle.BackColor = Color.MistyRose
                ' The MistyRose style above is only used on every other row once AlternatingColors
                ' is True.
                GridMain.AlternatingColors = True

                ' Scroll Bar Layout
                ' -----------------
                GridMain.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
                GridMain.ControlStyle.ControlColor = Color.FromArgb(255, 187, 176, 180)
                GridMain.ControlStyle.ScrollBarColor = Color.FromArgb(255, 151, 136, 139)
                GridMain.ControlStyle.ControlTextColor = Color.DarkRed

                ' Individual Column Visual Setting Overrides
                ' ------------------------------------------
                GridMain.AutoSizeColumns()

                ' The key contains a space and must match the column key exactly. The same key is
                ' used again when Cut Number is placed at row 0, column 1 of the column set.
                GridMain.RootTable.Columns.Item("Cut Number").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                ' Shows the ellipsis button in this column on every row, not only on the row being
                ' edited.
                GridMain.RootTable.Columns.Item("Cut Number").ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.Always
                GridMain.RootTable.Columns.Item("Cut Number").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.Ellipsis

                ' Read as a .NET custom numeric format, the sections cover positive, negative and
                ' zero values. For example, 12 shows as 12 and -12 as (12) with no minus sign. 0
                ' shows blank, because '#' prints no digit for a zero.
                GridMain.RootTable.Columns.Item("R1").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R2").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R3").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R4").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R5").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R6").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R7").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R8").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R9").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R10").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R11").FormatString = "#;(#);"
                GridMain.RootTable.Columns.Item("R12").FormatString = "#;(#);"

                ' R1 to R12 get bold only. The S columns below get bold plus a color, which is the
                ' one styling difference between the two groups.
                GridMain.RootTable.Columns.Item("R1").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R2").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R3").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R4").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R5").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R6").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R7").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R8").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R9").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R10").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R11").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("R12").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

                GridMain.RootTable.Columns.Item("S1").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                ' The three-argument FromArgb gives an opaque color with alpha 255, so this equals
                ' Color.FromArgb(255, 135, 118, 122), the group row color above.
                GridMain.RootTable.Columns.Item("S1").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S2").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S2").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S3").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S3").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S4").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S4").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S5").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S5").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S6").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S6").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S7").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S7").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S8").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S8").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S9").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S9").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S10").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S10").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S11").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S11").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                GridMain.RootTable.Columns.Item("S12").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("S12").CellStyle.ForeColor = Color.FromArgb(135, 118, 122)

                ' Hidden from view only. The column stays in the table, so code can still read its
                ' value for each row.
                GridMain.RootTable.Columns.Item("CUT_STYLE_CLR").Visible = False

                ' Turns on the grid's filter row, whose yellow-on-black colors are set on the next
                ' two lines.
                GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
                GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
                GridMain.FilterRowFormatStyle.ForeColor = Color.Black

                ' No grand total row is shown, but every group gets its own total row.
                ' TotalReceived is the column summed in those group totals.
                GridMain.TotalRow = Janus.Windows.GridEX.InheritableBoolean.False
                GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
                GridMain.GroupTotalRowFormatStyle.BackColor = Color.Brown
                GridMain.GroupTotalRowFormatStyle.Alpha = 100
                GridMain.GroupTotalRowFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.AlphaTransparent
                GridMain.GroupTotalRowFormatStyle.ForeColor = Color.DarkRed
                GridMain.GroupTotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns.Item("TotalReceived").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                ' Group sums show with digit grouping; for example, 1234567 shows as 1,234,567
                ' under a culture that uses commas. A zero sum shows blank, because every digit
                ' place is '#'.
                GridMain.RootTable.Columns.Item("TotalReceived").TotalFormatString = "###,###,###"

                ' Second autosize pass, so column widths are measured again now that bold fonts
                ' and formats are set.
                GridMain.AutoSizeColumns()

                ' Set the Size of the items Pictured in the Picture Column.
                ' ---------------------------------------------------------
                Dim PictureSize As New Size
                PictureSize.Height = 50
                PictureSize.Width = 50
                ' Cells of the Picture column draw their bound images at 50 by 50.
                GridMain.RootTable.Columns.Item("Picture").BoundImageSize = PictureSize


                ' Layout
                ' ------
                Dim MainCS As New Janus.Windows.GridEX.GridEXColumnSet
                MainCS.Caption = "Import Receipts"
                ' A ColumnCount of 21 gives positions 0 to 20. S12, R12 and PortOfEntry fill the
                ' last position on their rows, and the Width of 1600 is spread across these
                ' positions.
                MainCS.ColumnCount = 21
                MainCS.Width = 1600
                ' This is set on the root table rather than on MainCS, giving rows 0 to 2. That
                ' matches the Picture cell's row span of 3.
                GridMain.RootTable.ColumnSetRowCount = 3
                GridMain.RootTable.ColumnSets.Add(MainCS)

                ' Arguments are taken as column, row, column position, row span and column span.
                ' Picture occupies row 0, column 0 and spans all 3 rows, which is why rows 1 and 2
                ' start their cells at column 1.
                MainCS.Add(GridMain.RootTable.Columns.Item("Picture"), 0, 0, 3, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Cut Number"), 0, 1, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Contractor"), 0, 2, 1, 1)
                ' NAME spans 3 positions, columns 3 to 5, so the next cell starts at column 6.
                ' Style Description repeats this span on row 1.
                MainCS.Add(GridMain.RootTable.Columns.Item("NAME"), 0, 3, 1, 3)
                MainCS.Add(GridMain.RootTable.Columns.Item("TotalReceived"), 0, 6, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("EntryDate"), 0, 7, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("ReceiptNo"), 0, 8, 1, 1)
                ' S1 to S12 fill columns 9 to 20 on row 0, and R1 to R12 sit directly below on row
                ' 1. Each R value therefore shares a column with the S value of the same number.
                MainCS.Add(GridMain.RootTable.Columns.Item("S1"), 0, 9, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S2"), 0, 10, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S3"), 0, 11, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S4"), 0, 12, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S5"), 0, 13, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S6"), 0, 14, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S7"), 0, 15, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S8"), 0, 16, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S9"), 0, 17, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S10"), 0, 18, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S11"), 0, 19, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("S12"), 0, 20, 1, 1)

                MainCS.Add(GridMain.RootTable.Columns.Item("Style"), 1, 1, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Color"), 1, 2, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Style Description"), 1, 3, 1, 3)
                MainCS.Add(GridMain.RootTable.Columns.Item("ReceivingCode"), 1, 6, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("ReceiptDate"), 1, 8, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R1"), 1, 9, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R2"), 1, 10, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R3"), 1, 11, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R4"), 1, 12, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R5"), 1, 13, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R6"), 1, 14, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R7"), 1, 15, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R8"), 1, 16, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R9"), 1, 17, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R10"), 1, 18, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R11"), 1, 19, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("R12"), 1, 20, 1, 1)

                ' Row 2 fills columns 1 to 20 with one single-width cell each, under the three-row
                ' Picture cell.
                MainCS.Add(GridMain.RootTable.Columns.Item("Split No"), 2, 1, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("BillOfLading"), 2, 2, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Container"), 2, 3, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Lot"), 2, 4, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("EntryNo"), 2, 5, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Cartons"), 2, 6, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("CustomsFiledDate"), 2, 7, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("BrokerDate"), 2, 8, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("CustomsFiledDate"), 2, 9, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("DateAvailable"), 2, 10, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("InvoiceDate"), 2, 11, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("InvoiceNo"), 2, 12, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("BankCollect"), 2, 13, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Terms"), 2, 14, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("TrustReceipt"), 2, 15, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("LetterOfCredit"), 2, 16, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("VesselPlaneCode"), 2, 17, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("Vessel"), 2, 18, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("PortOfShipment"), 2, 19, 1, 1)
                MainCS.Add(GridMain.RootTable.Columns.Item("PortOfEntry"), 2, 20, 1, 1)

                ' Only the header text changes. Code and saved layouts still refer to this column
                ' by the key DateAvailable.
                GridMain.RootTable.Columns.Item("DateAvailable").Caption = "At Port"

                GridMain.RootTable.CellLayoutMode = Janus.Windows.GridEX.CellLayoutMode.FixedSize

                ' This is saved last so the file holds every setting above, and each run of the
                ' default branch overwrites it. The path is Documents plus DALREREL plus the trimmed
                ' Tag, so a Tag of "I3200 " writes DALREREL\I3200.gxl. Tag must be set, since
                ' ToString on Nothing throws.
                [Global].SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)

            Case Else
                ' The first argument is a fixed grid key, not the Tag used by the default save
                ' above. When the call returns False, control goes back to ResetView and the
                ' Select evaluates I3200LastView again as it currently stands.
                If [Global].LoadGridLayout("I3200", My.Settings.I3200LastView.Trim, GridMain) = False Then
                    GoTo ResetView
                End If
        End Select
    End Sub

End Module
