Partial Public Class UserControlA6170

    ''' <summary>
    ''' Loads the materials (dbo.GetA6170Header) on a pool thread; ViewA6170HeaderGrid then loads the
    ''' locations and they the quality checks, and RebindOrdersGrid shows the three levels.
    ''' </summary>
    Public Sub FillupA6170Header()
        UiProgressBar1.Visible = True
        Timer1.Enabled = True
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewA6170HeaderGrid
        CmpSQL.dbget("EXEC GetA6170Header", ZenvoMex.Profiler.SQLConnection, "GetA6170Header")
    End Sub

    ''' <summary>Locations of each material (dbo.GetA6170Detail); without any, the quality checks
    ''' hang under the materials.</summary>
    Private Sub FillupA6170Detail()
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewA6170DetailGrid
        AddHandler CmpSQL.NoDataRetrieved, Sub(t As String) FillupA6170Detail2("")
        CmpSQL.dbget("EXEC GetA6170Detail", ZenvoMex.Profiler.SQLConnection, "GetA6170Detail")
    End Sub

    ''' <summary>Quality checks of the lots (dbo.GetA6170Detail2) of one material, or of all for "".</summary>
    Private Sub FillupA6170Detail2(ByVal FabricClr As String)
        CmpSQL = New SyleVio.ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ViewA6170Detail2Grid
        AddHandler CmpSQL.NoDataRetrieved, AddressOf ViewA6170Detail2GridNoData
        CmpSQL.dbget("EXEC GetA6170Detail2 @FabricClr = '" & Replace(FabricClr, "'", "''") & "'", ZenvoMex.Profiler.SQLConnection, "GetA6170Detail2")
    End Sub
End Class
