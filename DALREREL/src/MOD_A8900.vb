''' <summary>
''' Sets up a read-only grid with a dark red theme, an automatic filter row and a cell button in
''' RTN-AUTHORIZE-NO, and supplies the query text and table name that go with it. The default view
''' is built in code and saved as a .gxl file named by the grid's Tag. Any other saved view name
''' goes to LoadGridLayout, and a False result jumps back to read the A8900LastView setting again.
''' </summary>
Module MOD_A8900

    Public Sub A8900_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
StartSet:
        Select Case My.Settings.A8900LastView.Trim
            Case "", "Default"
                ' Themed drawing is turned off, so the flat appearance and the colors set below
                ' are the ones shown.
                GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

                GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
                GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
                GridMain.FlatBorderColor = System.Drawing.Color.DarkRed
                ' An alpha of 255 makes this color, and the other FromArgb colors here, fully
                ' opaque.
                GridMain.RootTable.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 220, 171, 171)
                GridMain.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.UseTransparent
                GridMain.RootTable.HeaderFormatStyle.ForeColor = System.Drawing.Color.DarkRed

                GridMain.SelectedFormatStyle.BackColor = System.Drawing.Color.Brown

                GridMain.GroupByBoxFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 135, 118, 122)

                GridMain.GroupByBoxInfoFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 187, 176, 180)
                GridMain.GroupByBoxInfoFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

                GridMain.GroupRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 135, 118, 122)
                GridMain.GroupRowFormatStyle.ForeColor = System.Drawing.Color.Yellow
                ' Groups start collapsed and show only their group rows until they are expanded.
                GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed

                GridMain.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.MistyRose
                GridMain.AlternatingColors = True

                GridMain.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat

                GridMain.ControlStyle.ControlColor = System.Drawing.Color.FromArgb(255, 187, 176, 180)
                GridMain.ControlStyle.ScrollBarColor = System.Drawing.Color.FromArgb(255, 151, 136, 139)
                GridMain.ControlStyle.ControlTextColor = System.Drawing.Color.DarkRed

                GridMain.AutoSizeColumns()

                GridMain.RootTable.Columns("RTN-AUTHORIZE-NO").CellStyle.BackColor = System.Drawing.Color.FromArgb(255, 187, 176, 180)
                GridMain.RootTable.Columns("RTN-AUTHORIZE-NO").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

                ' The first two columns stay in place while the rest scroll horizontally.
                GridMain.FrozenColumns = 2

                ' The button appears beside the cell's text box only while the mouse is over the
                ' cell.
                GridMain.RootTable.Columns("RTN-AUTHORIZE-NO").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.TextBoxAndButton
                GridMain.RootTable.Columns("RTN-AUTHORIZE-NO").ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseOver

                ' Automatic filtering shows a filter row, colored yellow and black below, that
                ' filters as values are entered.
                GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic

                GridMain.FilterRowFormatStyle.BackColor = System.Drawing.Color.Yellow
                GridMain.FilterRowFormatStyle.ForeColor = System.Drawing.Color.Black

                ' Tag names the .gxl file, e.g. Tag "A8900" gives MyDocuments\DALREREL\A8900.gxl.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            Case Else
                If LoadGridLayout("A8900", My.Settings.A8900LastView.Trim, GridMain) = False Then GoTo StartSet
        End Select
    End Sub

    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            ' Unlike the other modules' commands, this text ends in a space, so anything appended
            ' to it stays separate from the procedure name.
            Return "EXEC GetRAHeader "
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "RA"
        End Get
    End Property


End Module
