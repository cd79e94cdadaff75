''' <summary>
''' Sets up a read-only grid styled in browns and tans with collapsed groups, alternating row
''' colors, an automatic filter row and Qty and Amount totals, and supplies the query text and table
''' name that go with it. Its default styling matches MOD_B0000 line for line, and adds a Terms
''' filter list and the totals. The default view is saved as a .gxl named by the grid's Tag. Any
''' other AINQ7LastView value goes to LoadGridLayout, and a False result returns to StartSet to read
''' the setting again.
''' </summary>
Module MOD_AINQ7

    Public Sub AINQ7_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
StartSet:
        Select Case My.Settings.AINQ7LastView.Trim
            Case "", "Default"
                ' Themed drawing is off, so the flat header and the custom colors below are the
                ' ones used.
                GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None

                GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
                GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
                GridMain.FlatBorderColor = System.Drawing.Color.FromArgb(255, 180, 109, 14)
                GridMain.RootTable.HeaderFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 224, 217, 199)
                ' UseAlpha applies each color's alpha channel, and at 255 these colors draw
                ' opaque.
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
                GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed

                ' Every second row gets this light background once AlternatingColors is turned on.
                GridMain.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 241, 237, 228)
                GridMain.AlternatingColors = True

                GridMain.RootTable.Columns("Order ID").CellStyle.BackColor = System.Drawing.Color.Tan
                GridMain.RootTable.Columns("Order ID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

                ' Sizing happens after Order ID is made bold, so the width of the bold text is
                ' counted.
                GridMain.AutoSizeColumns()

                GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic

                GridMain.FilterRowFormatStyle.BackColor = System.Drawing.Color.Yellow
                GridMain.FilterRowFormatStyle.ForeColor = System.Drawing.Color.Black

                GridMain.RootTable.Columns("Terms").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList

                GridMain.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
                ' Each expanded group gets its own total row, and the text in these rows is
                ' aligned to the far side.
                GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.ExpandedGroup
                GridMain.GroupTotalRowFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far

                GridMain.RootTable.Columns("Qty").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                ' N0 rounds the Qty total to whole numbers with separators, so 1234.6 shows as
                ' 1,235 in an English culture.
                GridMain.RootTable.Columns("Qty").TotalFormatString = "N0"
                GridMain.RootTable.Columns("Amount").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                GridMain.RootTable.Columns("Amount").TotalFormatString = "C"

                ' Tag names the saved .gxl file, e.g. Tag "AINQ7" gives
                ' MyDocuments\DALREREL\AINQ7.gxl.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            Case Else
                If LoadGridLayout("AINQ7", My.Settings.AINQ7LastView.Trim, GridMain) = False Then GoTo StartSet
        End Select
    End Sub

    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetCreditMemos"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            ' This module uses the same INVOICES table name as MOD_AINQ6 but a different command.
            GridMainTable = "INVOICES"
        End Get
    End Property

    ''' <summary>
    ''' Returns the same GetCreditMemos command as GridMainSelectCmd.
    ''' </summary>
    Public ReadOnly Property GridInfoSelectCmd() As String
        Get
            Dim MyProfile As New ZenvoMex.Profiler
            Dim tempuser As String = ZenvoMex.Profiler.SQLUserName

            If tempuser = "sa" Then tempuser = "dbo"

            Return "EXEC GetCreditMemos"
        End Get
    End Property

End Module
