''' <summary>
''' Describes the bulk-orders grid: a fixed stored-procedure command, a table string, and a routine
''' that styles a GridEX bound to the results. Editing is switched on for the root table first. Then
''' A5001LastView picks the path: blank or "Default" builds a flat, grouped, filtered layout with
''' money and unit totals and saves it as a .gxl file, while any other name goes to
''' [Global].LoadGridLayout under the "A5001" key.
''' </summary>
Module MOD_A5001

#Region "Variables"
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            ' The trailing space is part of the returned text, so anything joined onto it comes
            ' after a separator.
            Return "EXEC GetBulkOrders "
        End Get
    End Property
    Public ReadOnly Property GridMainTable() As String
        Get
            Return "ORDERS"
        End Get
    End Property
#End Region


    Public Sub A5001_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        Dim LayoutName As String

        ' This is set before the label, so it applies on both paths and is not repeated when a
        ' failed load jumps back.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

A5001_GridexView_Loop:
        LayoutName = My.Settings.A5001LastView.Trim

        ' Or evaluates both comparisons. Only a name that is blank after trimming, or exactly
        ' "Default", takes the built-in path, and the match is case-sensitive under the default
        ' Option Compare Binary.
        If LayoutName = "" Or LayoutName = "Default" Then
            GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
            GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
            GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            GridMain.FlatBorderColor = Color.DarkRed
            ' In Color.FromArgb the first argument, 255, is full opacity; the other three are red,
            ' green and blue.
            GridMain.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 220, 171, 171)
            GridMain.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Medium
            GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.DarkRed

            GridMain.SelectedFormatStyle.BackColor = Color.Brown

            GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
            GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.FromArgb(255, 187, 176, 180)
            GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 135, 118, 122)
            GridMain.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 135, 118, 122)
            GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow
            GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
            GridMain.AlternatingRowFormatStyle.BackColor = Color.MistyRose
            GridMain.AlternatingColors = True

            GridMain.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Office2007Professional
            GridMain.ControlStyle.ControlColor = Color.FromArgb(255, 187, 176, 180)
            GridMain.ControlStyle.ScrollBarColor = Color.FromArgb(255, 151, 136, 139)
            GridMain.ControlStyle.ControlTextColor = Color.DarkRed

            GridMain.AutoSizeColumns()

            GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
            GridMain.FilterRowFormatStyle.ForeColor = Color.Black

            ' Groups open collapsed, TotalRow is off and totals are shown for expanded groups. So
            ' the sums appear only after a user expands a group, never in a grand-total row.
            GridMain.TotalRow = Janus.Windows.GridEX.InheritableBoolean.False
            GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.ExpandedGroups
            GridMain.GroupTotalRowFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

            ' Each summed column gets its own total format. "c" or "C" shows currency in the
            ' current culture, e.g. 1234.5 as $1,234.50 under en-US. "N0" shows whole numbers with
            ' group separators, e.g. 12345.6 as 12,346.
            GridMain.RootTable.Columns("Open Dollars").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Open Dollars").TotalFormatString = "c"
            GridMain.RootTable.Columns("Original Dollars").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Original Dollars").TotalFormatString = "c"
            GridMain.RootTable.Columns("Original Units").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Original Units").TotalFormatString = "N0"

            GridMain.RootTable.Columns("Company CX Units").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Company CX Units").TotalFormatString = "N0"
            GridMain.RootTable.Columns("Company CX Dollars").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Company CX Dollars").TotalFormatString = "C"
            GridMain.RootTable.Columns("Customer CX Units").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Customer CX Units").TotalFormatString = "N0"
            GridMain.RootTable.Columns("Customer CX Dollars").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Customer CX Dollars").TotalFormatString = "C"

            GridMain.RootTable.Columns("Invoiced Units").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Invoiced Units").TotalFormatString = "N0"
            GridMain.RootTable.Columns("Invoiced Dollars").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            GridMain.RootTable.Columns("Invoiced Dollars").TotalFormatString = "C"


            ' Writes the default layout just built to Documents\DALREREL\<Tag>.gxl; a Tag of
            ' "A5001 " gives ...\DALREREL\A5001.gxl after trimming. Tag must be set, because
            ' ToString on Nothing throws.
            [Global].SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            ' A False result jumps back to re-read A5001LastView instead of falling through to the
            ' default styling.
            If [Global].LoadGridLayout("A5001", LayoutName, GridMain) = False Then GoTo A5001_GridexView_Loop
        End If

        LayoutName = Nothing
    End Sub

End Module
