''' <summary>
''' Supplies an EXEC statement and a table name for the ORDERS grid, plus a routine that styles a
''' Janus GridEX. MPC242_GridexView branches on the trimmed MPC242LastView setting. An empty value
''' or "Default" applies colors, filtering and frozen columns in code and saves the grid as a .gxl
''' file. Any other value is passed to [Global].LoadGridLayout, and a False result sends control
''' back to ResetView. No column set is built, so columns keep the order the grid already has.
''' </summary>
Module MOD_MPC242

    ReadOnly Property GridMainSelectCmd() As String
        Get
            ' The text ends in a space, so anything a caller appends stays separate from the
            ' procedure name. Outside this module the member needs the module qualifier, because
            ' the other grid modules use the same name.
            GridMainSelectCmd = "EXEC GetHoldOrders "
        End Get
    End Property

    ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "ORDERS"
        End Get
    End Property

    Sub MPC242_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        ' Sits above ResetView, so a jump back after a failed load does not repeat it.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
ResetView:
        Select Case My.Settings.MPC242LastView.Trim

            Case "", "Default"
                ' Row Format Style
                ' ----------------
                GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

                GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black

                ' Header Row Format Style
                ' -----------------------
                GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
                GridMain.FlatBorderColor = Color.DarkRed
                ' The header uses AlphaTransparent, but no Alpha value is set in this method, so
                ' the header keeps whatever Alpha the grid already has.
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
                GridMain.RootTable.Columns.Item("Order ID").CellStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
                GridMain.RootTable.Columns.Item("Order ID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                ' The first two columns in the grid's current order stay in place during
                ' horizontal scrolling. Order ID is styled just above with bold text on the
                ' control face color.
                GridMain.FrozenColumns = 2

                GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
                GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
                GridMain.FilterRowFormatStyle.ForeColor = Color.Black

                ' DEPT and PO get a combo box in the filter row instead of a plain text cell. Both
                ' keys must exist in the bound columns.
                GridMain.RootTable.Columns.Item("DEPT").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
                GridMain.RootTable.Columns.Item("PO").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo

                ' This is saved after every setting so the file holds the finished default, and
                ' each run overwrites it. The file is Documents\DALREREL\ plus the trimmed Tag plus
                ' .gxl, and Tag must be set.
                [Global].SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)

            Case Else
                ' The first argument is this grid's fixed key, not its Tag. On False, control
                ' returns to ResetView and MPC242LastView is evaluated again.
                If [Global].LoadGridLayout("MPC242", My.Settings.MPC242LastView.Trim, GridMain) = False Then
                    GoTo ResetView
                End If
        End Select
    End Sub

End Module
