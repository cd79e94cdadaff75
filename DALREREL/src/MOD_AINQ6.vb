''' <summary>
''' Sets up a read-only invoice grid with an Order ID button column, a total row that sums Qty and
''' Amount, and a drop-down Terms filter, and supplies the query text and table name that go with
''' it. As in the other modules, the default view is built and then saved under the grid's Tag,
''' while any other view name goes to LoadGridLayout.
''' </summary>
Module MOD_AINQ6

    Public Sub AINQ6_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
StartSet:
        Select Case My.Settings.AINQ6LastView.Trim
            Case "", "Default"
                LANRERO.Designer.JanusGrid.BrownGrid(GridMain)

                GridMain.RootTable.Columns("Order ID").ButtonStyle = Janus.Windows.GridEX.ButtonStyle.TextBoxAndButton
                GridMain.RootTable.Columns("Order ID").ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.Always
                GridMain.RootTable.Columns("Order ID").CellStyle.BackColor = Color.Tan
                GridMain.RootTable.Columns("Order ID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True

                ' Columns are sized after Order ID is made bold, so the bold text is what gets
                ' measured.
                GridMain.AutoSizeColumns()

                GridMain.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
                GridMain.GroupTotals = Janus.Windows.GridEX.GroupTotals.ExpandedGroup
                GridMain.GroupTotalRowFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far

                GridMain.RootTable.Columns("Qty").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                ' N0 shows the Qty total with group separators and no decimals, so 1234.6 shows as
                ' 1,235 in an English culture.
                GridMain.RootTable.Columns("Qty").TotalFormatString = "N0"
                GridMain.RootTable.Columns("Amount").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                ' C formats the Amount total as currency in the current culture.
                GridMain.RootTable.Columns("Amount").TotalFormatString = "C"

                ' The Terms filter cell offers a list to pick from rather than free text.
                GridMain.RootTable.Columns("Terms").FilterEditType = Janus.Windows.GridEX.FilterEditType.DropDownList

                ' Tag names the saved .gxl file under MyDocuments\DALREREL.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            Case Else
                If LoadGridLayout("AINQ6", My.Settings.AINQ6LastView.Trim, GridMain) = False Then GoTo StartSet
        End Select
    End Sub

    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetInvoices"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "INVOICES"
        End Get
    End Property

    ''' <summary>
    ''' The returned text is the same as GridMainSelectCmd's.
    ''' </summary>
    Public ReadOnly Property GridInfoSelectCmd() As String
        Get
            Dim MyProfile As New ZenvoMex.Profiler
            Dim tempuser As String = ZenvoMex.Profiler.SQLUserName

            If tempuser = "sa" Then tempuser = "dbo"

            Return "EXEC GetInvoices"
        End Get
    End Property


End Module
