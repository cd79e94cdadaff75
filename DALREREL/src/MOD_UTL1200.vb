''' <summary>
''' Supplies an EXEC statement and the EDI_Buyer_Items table name, plus a routine that styles a
''' Janus GridEX for that data. UTL1200_GridexView follows the same branch as the other grid
''' modules, keyed on the trimmed UTL1200LastView setting. An empty value or "Default" sets colors,
''' a filter row and combo filters in code, then saves the grid as a .gxl file. Any other value is
''' passed to [Global].LoadGridLayout, and a False result sends control back to ResetView.
''' </summary>
Module MOD_UTL1200

    ReadOnly Property GridMainSelectCmd() As String
        Get
            ' The trailing space keeps any appended text apart from the procedure name. Like the
            ' other modules' member of the same name, it needs the module qualifier from outside.
            GridMainSelectCmd = "EXEC GetEDI_Buyer_Items "
        End Get
    End Property

    ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "EDI_Buyer_Items"
        End Get
    End Property

    Sub UTL1200_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        ' Sits above ResetView, so it runs once per call even when a failed load jumps back.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
ResetView:
        Select Case My.Settings.UTL1200LastView.Trim

            Case "", "Default"
                ' Row Format Style
                ' ----------------
                GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

                GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black

                ' Header Row Format Style
                ' -----------------------
                GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
                GridMain.FlatBorderColor = Color.DarkRed
                GridMain.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 220, 171, 171)
                GridMain.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.AlphaTransparent
                GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed

                ' Selected Row Format Style
                ' -------------------------
                GridMain.SelectedFormatStyle.BackColor = Color.Brown

                ' Grid Ex General Properties
                ' --------------------------
                GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
                GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow
                GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
                ' Alternating Rows Alternating Colors
                GridMain.AlternatingRowFormatStyle.BackColor = Color.MistyRose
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
                ' No frozen columns or column set are applied here, unlike the other two grids.
                ' Only the filter row and its colors are added to the shared styling.
                GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
                GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
                GridMain.FilterRowFormatStyle.ForeColor = Color.Black

                ' These three keys must match bound column keys, including the spaces in Buyer
                ' Item and Product ID. Their filter cells become combo boxes.
                GridMain.RootTable.Columns.Item("Buyer Item").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
                GridMain.RootTable.Columns.Item("Product ID").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
                GridMain.RootTable.Columns.Item("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo

                ' This is saved after every setting so the file holds the finished default, and
                ' each run overwrites it. The file is Documents\DALREREL\ plus the trimmed Tag plus
                ' .gxl, and Tag must be set.
                [Global].SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)

            Case Else
                ' The fixed key "UTL1200" is passed rather than the grid's Tag. On False, control
                ' jumps to ResetView and UTL1200LastView is read again.
                If [Global].LoadGridLayout("UTL1200", My.Settings.UTL1200LastView.Trim, GridMain) = False Then
                    GoTo ResetView
                End If
        End Select
    End Sub

End Module
