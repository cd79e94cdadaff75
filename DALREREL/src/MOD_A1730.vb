' Sets up the A1730 grid over EDI_SIZE_XREF rows and supplies its table name and the
' GetEDI_SIZE_XREF select command. A1730_GridexView restores a named view from
' My.Settings.A1730LastView through LoadGridLayout. An empty or "Default" name instead gets
' RedGrid styling, auto-sized columns and drop-down filters before the layout is saved.
Imports System.Data.SqlClient

Imports RBS.SQL
Imports RBS.General
Imports Janus.Windows.GridEX
Imports RBS.Designer

Imports ZenvoMex

Imports DALREREL.Global

Module MOD_A1730

    Public ReadOnly Property GridMainTable() As String

        Get

            Return "EDI_SIZE_XREF"

        End Get


    End Property

    Public Sub A1730_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)

        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

AGAIN:

        Dim ViewName As String = My.Settings.A1730LastView.Trim

        If ViewName = "" Or ViewName = "Default" Then


            With GridMain

                LANRERO.Designer.JanusGrid.RedGrid(GridMain)
                .AutoSizeColumns()

                ' These four columns get a drop-down list in the filter row instead of free text;
                ' each key must match a column in the grid's data.
                .RootTable.Columns("House").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList
                .RootTable.Columns("Division").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList
                .RootTable.Columns("Size Scale").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList
                .RootTable.Columns("Size Bucket").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList

                ' GridMain.Tag must be set, or Tag.ToString throws. The layout is saved to
                ' MyDocuments\DALREREL\<Tag>.gxl.
                SaveGridLayout( _
                   My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & _
                   GridMain.Tag.ToString.Trim & ".gxl", GridMain)

            End With


        Else

            If Not LoadGridLayout("A1730", ViewName, GridMain) Then GoTo AGAIN


        End If


    End Sub

    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            GridMainSelectCmd = "EXEC GetEDI_SIZE_XREF "
        End Get
    End Property


End Module
