''' <summary>
''' Supplies the stored procedure call and table name for the EDI_NA_XREF grid and sets that grid's
''' view. A blank or Default A1760LastView setting gets the standard styling, saved as a layout file
''' named from the grid's Tag. Otherwise the named view is loaded, and after a failed load the
''' setting is re-read and the load retried.
''' </summary>
Module MOD_A1760

    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetEDI_NA_XREF "
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            Const TABLENAME As String = "EDI_NA_XREF"
            Return TABLENAME
        End Get

    End Property

    Sub A1760_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        Dim LastView As String
Retry:
        LastView = My.Settings.A1760LastView.Trim
        If LastView = "" Or LastView = "Default" Then
            LANRERO.Designer.JanusGrid.RedGrid(GridMain)
            SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
        Else
            If (Not LoadGridLayout("A1760", LastView, GridMain)) Then GoTo Retry
        End If
    End Sub

End Module
