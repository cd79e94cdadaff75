''' <summary>
''' Configures the order-lines grid with two command properties that return the same
''' stored-procedure call, a table string, and a routine that lays out a GridEX. When A5220LastView
''' is blank or "Default", the routine builds a flat, grouped, filterable look, highlights Order ID,
''' gives Ticket Date a checklist filter and saves the layout. Any other name is loaded under the
''' "A5220" key, and the routine retries from the setting when the load returns False.
''' </summary>
Module MOD_A5220

#Region "Variables"
    ''' <summary>
    ''' This returns text identical to GridMainSelectCmd below, but the two are separate literals:
    ''' changing one does not change the other.
    ''' </summary>
    Public ReadOnly Property GridInfoSelectCmd() As String
        Get
            Return "EXEC GetA5220"
        End Get
    End Property
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetA5220"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            Return "LINES"
        End Get
    End Property

#End Region

    Public Sub A5220_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        Dim LayoutName As String

        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

A5220_GridexView_Loop:
        LayoutName = My.Settings.A5220LastView.Trim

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

            GridMain.RootTable.Columns("Order ID").CellStyle.BackColor = Color.Tan
            GridMain.RootTable.Columns("Order ID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

            ' Auto-sizing runs after the bold Order ID style is set, so widths are measured with
            ' that style in place.
            GridMain.AutoSizeColumns()

            GridMain.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            GridMain.FilterRowFormatStyle.BackColor = Color.Yellow
            GridMain.FilterRowFormatStyle.ForeColor = Color.Black
            ' The checklist filter lets users pick from the column's values by ticking boxes
            ' instead of typing a condition.
            GridMain.RootTable.Columns("Ticket Date").FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckList

            ' The layout is saved with the same Documents\DALREREL\<trimmed Tag>.gxl naming that
            ' the other modules use.
            [Global].SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            If [Global].LoadGridLayout("A5220", LayoutName, GridMain) = False Then GoTo A5220_GridexView_Loop
        End If

        LayoutName = Nothing
    End Sub


End Module
