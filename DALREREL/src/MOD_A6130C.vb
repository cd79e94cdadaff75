''' <summary>
''' Sets up a second grid over the "FAB" string for the GetWIPLots procedure. It reuses the
''' tan-and-goldenrod look of MOD_A6130, but it reads A6130CLastView and loads saved views under the
''' "A6130C" key. Its default path adds checklist filters on Material ID and Color and a per-group
''' YARDAGE sum, then saves the layout. It sets no number formats and no Material ID highlighting.
''' </summary>
Module MOD_A6130C

#Region "Variables"
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetWIPLots"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            Return "FAB"
        End Get
    End Property

#End Region

    ''' <summary>
    ''' This routine has the same name as the one in MOD_A6130, so a call must be written as
    ''' MOD_A6130C.A6130_GridexView to reach this one.
    ''' </summary>
    Public Sub A6130_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        Dim LayoutName As String

        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

' Labels are scoped to their procedure, so reusing the label name from MOD_A6130 causes no clash.
A6130_GridexView_Loop:
        LayoutName = My.Settings.A6130CLastView.Trim

        If LayoutName = "" Or LayoutName = "Default" Then
            GridMain.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
            GridMain.RootTable.RowFormatStyle.ForeColor = Color.Black
            GridMain.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            GridMain.FlatBorderColor = Color.FromArgb(255, 180, 109, 14)
            GridMain.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 224, 217, 199)
            GridMain.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Low
            GridMain.RootTable.HeaderFormatStyle.ForeColor = Color.FromArgb(255, 180, 109, 14)
            GridMain.RootTable.HeaderFormatStyle.ForeColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Low

            GridMain.SelectedFormatStyle.BackColor = Color.Goldenrod

            GridMain.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 105, 104, 71)
            GridMain.GroupByBoxInfoFormatStyle.BackColor = Color.Tan
            GridMain.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 105, 104, 71)
            GridMain.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            GridMain.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 105, 104, 71)
            GridMain.GroupRowFormatStyle.ForeColor = Color.Yellow
            GridMain.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
            GridMain.AlternatingRowFormatStyle.BackColor = Color.FromArgb(255, 241, 237, 228)
            GridMain.AlternatingColors = True

            GridMain.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Office2007Professional
            GridMain.ControlStyle.ControlColor = Color.Tan
            GridMain.ControlStyle.ScrollBarColor = Color.FromArgb(255, 133, 132, 90)
            GridMain.ControlStyle.ControlTextColor = Color.FromArgb(255, 180, 109, 14)

            GridMain.AutoSizeColumns()

            ' This is set after AutoSizeColumns, so the Color width of 50 survives the fit; the
            ' row height of 25 is fixed the same way.
            GridMain.RootTable.Columns("Color").Width = 50
            GridMain.RootTable.RowHeight = 25
            GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
            GridMain.FilterRowFormatStyle.ForeColor = Color.Black

            GridMain.RootTable.Columns("Material ID").FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckList
            GridMain.RootTable.Columns("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckList

            GridMain.TotalRow = Janus.Windows.GridEX.InheritableBoolean.False
            GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.ExpandedGroups
            ' Only YARDAGE is summed. With TotalRow off and groups collapsed, the sum shows once a
            ' group is expanded.
            GridMain.RootTable.Columns("YARDAGE").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum

            [Global].SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            ' The key passed here is "A6130C", not the "A6130" used by the other module, so saved
            ' views for this grid are looked up under a different key.
            If [Global].LoadGridLayout("A6130C", LayoutName, GridMain) = False Then GoTo A6130_GridexView_Loop
        End If

        LayoutName = Nothing
    End Sub

End Module
