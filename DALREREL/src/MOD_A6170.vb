''' <summary>
''' Prepares the fabric-inventory grid with the same tan-and-goldenrod styling as the other "FAB"
''' grids, driven by A6170LastView. The default path leaves ThemedAreas unchanged, highlights
''' Material ID and auto-fits widths, and adds checklist filters for Material ID and Color. It then
''' saves the layout without any totals. Named views load under "A6170", and a False load restarts
''' from the setting.
''' </summary>
Module MOD_A6170

#Region "Variables"
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetFabricInventory"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            Return "FAB"
        End Get
    End Property

#End Region

    Public Sub A6170_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        Dim LayoutName As String

        ' This is set ahead of the label, so it holds on both paths and is not redone on a retry.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

A6170_GridexView_Loop:
        LayoutName = My.Settings.A6170LastView.Trim

        If LayoutName = "" Or LayoutName = "Default" Then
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

            GridMain.RootTable.Columns("Material ID").CellStyle.BackColor = Color.Tan
            GridMain.RootTable.Columns("Material ID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
            ' Fitting runs after the bold Material ID style, so the measured widths are taken with
            ' that style applied.
            GridMain.AutoSizeColumns()


            GridMain.RootTable.RowHeight = 25
            GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
            GridMain.FilterRowFormatStyle.ForeColor = Color.Black

            GridMain.RootTable.Columns("Material ID").FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckList
            ' Both Material ID and Color get checklist filters, so both keys must exist in the
            ' table the grid is bound to.
            GridMain.RootTable.Columns("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckList

            ' The file goes to Documents\DALREREL\<trimmed Tag>.gxl; e.g. a Tag of "A6170" gives
            ' ...\DALREREL\A6170.gxl. A Nothing Tag makes ToString throw.
            [Global].SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            ' A False return jumps back to re-read the setting. The loop ends only when the
            ' setting reads blank or "Default", or when a load succeeds.
            If [Global].LoadGridLayout("A6170", LayoutName, GridMain) = False Then GoTo A6170_GridexView_Loop
        End If

        LayoutName = Nothing
    End Sub

End Module
