''' <summary>
''' Supplies the vendor-list procedure call and a default layout for a read-only grid. When the view
''' setting is blank or "Default", the grid is styled with GreenGrid, given an edit-box button on
''' its first column, and saved. Otherwise the named view is loaded, with a jump back to reread the
''' setting if the load returns False.
''' </summary>
Module MOD_TELRENOR
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetVendorList"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "GetVendorList"
        End Get
    End Property

    Public ReadOnly Property GridInfoSelectCmd() As String
        Get
            GridInfoSelectCmd = "EXEC GetVendorList"
        End Get
    End Property

    Public Sub TELRENOR_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
TryAgain:

        ' The view name comes from the A6910LastView setting, while the load below uses the key
        ' "TELRENOR".
        Dim DefaultViewName As String = My.Settings.A6910LastView.Trim

        'SAME STARTUP LAYOUT
        If DefaultViewName = "" Or DefaultViewName = "Default" Then
            Call LANRERO.Designer.JanusGrid.GreenGrid(GridMain)

            ' Uses an index rather than a name, so the button goes on whichever column is first in
            ' RootTable.
            GridMain.RootTable.Columns(0).ButtonStyle = Janus.Windows.GridEX.ButtonStyle.EditBox
            GridMain.RootTable.Columns(0).ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseEnter

            SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            If LoadGridLayout("TELRENOR", DefaultViewName, GridMain) = False Then GoTo TryAgain
        End If

    End Sub
End Module
