''' <summary>
''' Sets up a read-only grid whose default layout is copied from a UCGridImport control rather than
''' built in code, and supplies its query text and table name.
''' </summary>
Module MOD_I3080

    Public Sub I3080_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
StartSet:

        Select Case My.Settings.I3080LastView.Trim
            Case "", "Default"
                ' The control only supplies its first stored layout and is disposed after loading;
                ' no .gxl file is saved here.
                Dim TempGrid As New UCGridImport
                GridMain.LoadLayout(TempGrid.GridEX1.Layouts(0))
                TempGrid.Dispose()
                Exit Sub
            Case Else
                If LoadGridLayout("I3080", My.Settings.I3080LastView.Trim, GridMain) = False Then GoTo StartSet
        End Select
    End Sub

    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetProductionImport"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "WIPHEADER"
        End Get
    End Property

End Module
