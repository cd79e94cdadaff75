' Sets up the production grid fed by GetProduction. The A3070LastView setting picks either a
' built-in default layout or a saved view, which is passed to LoadGridLayout. The default path
' themes the grid with RedGrid and formats the twelve CU and twelve S columns, the yield and the
' totals. It then places the shown fields into a single four-row column set, so each record is
' drawn as a block of cells. Only after that is the layout saved to MyDocuments\DALREREL under the
' grid's Tag.
Imports Janus.Windows.GridEX
Module MOD_A3070

    ''' <summary>
    ''' Command text with no arguments. Sibling modules declare a property with the same name, so
    ''' code outside this module must qualify it as MOD_A3070.GridMainSelectCmd.
    ''' </summary>
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            GridMainSelectCmd = "EXEC GetProduction"
        End Get
    End Property
    Public ReadOnly Property GridMainTable() As String
        Get
            Return "WIPHEADER"
        End Get
    End Property
    Public Sub A3070_GridexView(ByVal GridMain As GridEX)

        ' Applied before the view is chosen, so both the default and the saved-view paths start
        ' read-only.
        GridMain.RootTable.AllowEdit = InheritableBoolean.False
        Dim currentview As String

        While True
' The setting is read again each pass; the loop ends only through Exit While.
getview:    currentview = My.Settings.A3070LastView.Trim
            If currentview = "" Or currentview = "Default" Then

                LANRERO.Designer.JanusGrid.RedGrid(GridMain)

                GridMain.RootTable.Columns("Cut Number").CellStyle.FontBold = TriState.True
                ' CUT_STYLE_CLR is hidden and is also left out of the column set below.
                GridMain.RootTable.Columns("CUT_STYLE_CLR").Visible = False
                ' "N3" shows three decimals, e.g. 0.8765 as 0.877. "N0" on Req rounds to a whole
                ' number, e.g. 12.6 as 13.
                GridMain.RootTable.Columns("Yield").FormatString = "N3"
                GridMain.RootTable.Columns("Req").FormatString = "N0"

                ' A three-section custom format: positives as whole numbers (12.6 as 13),
                ' negatives in parentheses (-5 as (5)), and zero as blank, so zero quantities show
                ' nothing.
                GridMain.RootTable.Columns("CU1").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU2").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU3").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU4").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU5").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU6").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU7").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU8").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU9").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU10").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU11").FormatString = "#;(#);"
                GridMain.RootTable.Columns("CU12").FormatString = "#;(#);"

                GridMain.RootTable.Columns("CU1").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU2").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU3").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU4").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU5").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU6").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU7").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU8").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU9").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU10").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU11").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("CU12").CellStyle.FontBold = TriState.True


                ' S1 to S12 share one bold, muted foreground. Each sits directly above the CU
                ' column of the same number in the column set.
                GridMain.RootTable.Columns("S1").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S1").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S2").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S2").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S3").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S3").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S4").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S4").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S5").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S5").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S6").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S6").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S7").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S7").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S8").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S8").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S9").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S9").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S10").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S10").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S11").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S11").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.RootTable.Columns("S12").CellStyle.FontBold = TriState.True
                GridMain.RootTable.Columns("S12").CellStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)

                ' A text-box style cell button appears on Cut Number while the pointer hovers over
                ' it.
                GridMain.RootTable.Columns("Cut Number").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.TextBox
                GridMain.RootTable.Columns("Cut Number").ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.OnHover

                ' These columns get combo filter editors. Xref is set here but is not added to the
                ' column set.
                GridMain.RootTable.Columns("Xref").FilterEditType = FilterEditType.Combo
                GridMain.RootTable.Columns("Reference Number").FilterEditType = FilterEditType.Combo
                GridMain.RootTable.Columns("Marker").FilterEditType = FilterEditType.Combo
                GridMain.RootTable.Columns("Contractor").FilterEditType = FilterEditType.Combo
                GridMain.RootTable.Columns("Name").FilterEditType = FilterEditType.Combo
                GridMain.RootTable.Columns("Color").FilterEditType = FilterEditType.Combo

                GridMain.RootTable.Columns("Total Cut").AggregateFunction = AggregateFunction.Sum
                ' All digits in this pattern are optional, so 1234567 shows as 1,234,567 and a
                ' zero total shows blank. The Req total keeps up to three decimals, so 1234.5
                ' shows as 1,234.5.
                GridMain.RootTable.Columns("Total Cut").TotalFormatString = "###,###,###"
                GridMain.RootTable.Columns("Req").AggregateFunction = AggregateFunction.Sum
                GridMain.RootTable.Columns("Req").TotalFormatString = "###,###,###.###"

                ' Bound pictures are drawn at 50 by 50. The Picture cell spans three rows of the
                ' set to give the image room.
                Dim ImageSize As Size
                ImageSize.Height = 50
                ImageSize.Width = 50
                GridMain.RootTable.Columns("Picture").BoundImageSize = ImageSize

                ' One column set holds the whole record. Add takes the column, then its row,
                ' column index, row span and column span within the set. ColumnCount 21 matches
                ' the highest index used, 20, for S12 and CU12, so another S/CU pair would need it
                ' raised. ColumnSetRowCount 4 gives rows 0 to 3.
                Dim gxlcset As New GridEXColumnSet()

                gxlcset.Caption = "Production"
                gxlcset.ColumnCount = 21
                gxlcset.Width = 1600
                GridMain.RootTable.ColumnSetRowCount = 4
                GridMain.RootTable.ColumnSets.Add(gxlcset)
                ' Picture fills column 0 for rows 0 to 2. Row 3 leaves column 0 empty, since its
                ' first field starts at column 1.
                gxlcset.Add(GridMain.RootTable.Columns("Picture"), 0, 0, 3, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Cut Number"), 0, 1, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Contractor"), 0, 2, 1, 1)
                ' Name spans three columns, 3 to 5, which is why Total Cut starts at 6. Style
                ' Description in row 1 uses the same span.
                gxlcset.Add(GridMain.RootTable.Columns("Name"), 0, 3, 1, 3)
                gxlcset.Add(GridMain.RootTable.Columns("Total Cut"), 0, 6, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Projected Date"), 0, 7, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Original Complete Date"), 0, 8, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S1"), 0, 9, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S2"), 0, 10, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S3"), 0, 11, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S4"), 0, 12, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S5"), 0, 13, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S6"), 0, 14, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S7"), 0, 15, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S8"), 0, 16, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S9"), 0, 17, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S10"), 0, 18, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S11"), 0, 19, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("S12"), 0, 20, 1, 1)

                ' Row 1 mirrors row 0: Style under Cut Number, Color under Contractor, and CU1 to
                ' CU12 under S1 to S12 in columns 9 to 20.
                gxlcset.Add(GridMain.RootTable.Columns("Style"), 1, 1, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Color"), 1, 2, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Style Description"), 1, 3, 1, 3)
                gxlcset.Add(GridMain.RootTable.Columns("Status"), 1, 6, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Cut Date"), 1, 7, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Complete Date"), 1, 8, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU1"), 1, 9, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU2"), 1, 10, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU3"), 1, 11, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU4"), 1, 12, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU5"), 1, 13, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU6"), 1, 14, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU7"), 1, 15, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU8"), 1, 16, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU9"), 1, 17, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU10"), 1, 18, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU11"), 1, 19, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("CU12"), 1, 20, 1, 1)


                ' Row 2 fills only columns 1 to 8, leaving columns 9 to 20 empty.
                gxlcset.Add(GridMain.RootTable.Columns("Reference Number"), 2, 1, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Marker"), 2, 2, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Material ID"), 2, 3, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Location"), 2, 4, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Yield"), 2, 5, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Req"), 2, 6, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("InProcess Date"), 2, 7, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("YEARMONTH"), 2, 8, 1, 1)

                'row 4
                gxlcset.Add(GridMain.RootTable.Columns("PROC-CODE"), 3, 1, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Process"), 3, 2, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("Process Contractor"), 3, 3, 1, 1)
                gxlcset.Add(GridMain.RootTable.Columns("P Contractor Name"), 3, 4, 1, 1)

                ' Switches the grid to column-set layout, so the placement above decides how cells
                ' are drawn.
                GridMain.RootTable.CellLayoutMode = CellLayoutMode.UseColumnSets

                ' Saves the default as MyDocuments\DALREREL\<Tag>.gxl, so Tag must be set.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            ElseIf LoadGridLayout("A3070", currentview, GridMain) = False Then
                ' A load that returns False sends control back to read the setting again.
                GoTo getview
            End If
            Exit While
        End While
        currentview = Nothing

    End Sub
End Module
