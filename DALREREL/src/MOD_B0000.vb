''' <summary>
''' Sets up a read-only grid with the same brown and tan default styling as MOD_AINQ7, but without
''' totals or a Terms filter list, and supplies its query text and table name. An empty or Default
''' B0000LastView builds that styling and saves it as a .gxl named by the grid's Tag. Any other
''' value goes to LoadGridLayout, and on False control returns to StartSet.
''' </summary>
Module MOD_B0000

    Public Sub B0000_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        ' This is set once before StartSet, so retries after a failed load skip it.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
StartSet:
        Select Case My.Settings.B0000LastView.Trim
            Case "", "Default"
                GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

                GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
                GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
                ' The same orange-brown shade is used for the border and the header text, and
                ' alpha 255 keeps it opaque.
                GridMain.FlatBorderColor = System.Drawing.Color.FromArgb(255, 180, 109, 14)
                GridMain.RootTable.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 224, 217, 199)
                GridMain.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.UseAlpha
                GridMain.RootTable.HeaderFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 180, 109, 14)
                GridMain.RootTable.HeaderFormatStyle.ForeColorAlphaMode = Janus.Windows.GridEX.AlphaMode.UseAlpha

                GridMain.SelectedFormatStyle.BackColor = System.Drawing.Color.Goldenrod

                GridMain.GroupByBoxFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 105, 104, 71)
                GridMain.GroupByBoxInfoFormatStyle.BackColor = System.Drawing.Color.Tan
                GridMain.GroupByBoxInfoFormatStyle.ForeColor = System.Drawing.Color.FromArgb(255, 105, 104, 71)
                GridMain.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True

                GridMain.GroupRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 105, 104, 71)
                GridMain.GroupRowFormatStyle.ForeColor = System.Drawing.Color.Yellow
                ' Grouped rows start collapsed under yellow-on-brown group rows.
                GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed

                GridMain.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 241, 237, 228)
                GridMain.AlternatingColors = True

                GridMain.RootTable.Columns("Order ID").CellStyle.BackColor = System.Drawing.Color.Tan
                GridMain.RootTable.Columns("Order ID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

                ' Order ID is made bold before sizing, so its width reflects the bold text.
                GridMain.AutoSizeColumns()

                ' Automatic filtering adds a filter row, colored yellow and black below.
                GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic

                GridMain.FilterRowFormatStyle.BackColor = System.Drawing.Color.Yellow
                GridMain.FilterRowFormatStyle.ForeColor = System.Drawing.Color.Black

                ' GridMain.Tag must be set because its trimmed text names the file. For example,
                ' Tag "B0000" writes MyDocuments\DALREREL\B0000.gxl.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            Case Else
                If LoadGridLayout("B0000", My.Settings.B0000LastView.Trim, GridMain) = False Then GoTo StartSet
        End Select
    End Sub

    ''' <summary>
    ''' The grid and its info query share one command, GetB0000, with no arguments.
    ''' </summary>
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetB0000"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            ' Table name that goes with the command, returned by assigning to the property name.
            GridMainTable = "LINES"
        End Get
    End Property

    Public ReadOnly Property GridInfoSelectCmd() As String
        Get
            Return "EXEC GetB0000"
        End Get
    End Property


End Module
