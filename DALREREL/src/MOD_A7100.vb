''' <summary>
''' Sets up a read-only customer grid and supplies the query text and table name that go with it.
''' A7100_GridexView reads the A7100LastView setting. An empty or "Default" value builds a
''' column-set layout in code and saves it as a .gxl file. Any other value goes to LoadGridLayout,
''' and a False result sends control back to read the setting again. Other modules also define
''' GridMainSelectCmd and GridMainTable, so code outside this module must qualify them with
''' MOD_A7100.
''' </summary>
Module MOD_A7100

    ''' <summary>
    ''' Expects a grid already bound to data whose root table has every column key used below,
    ''' because the default branch looks each one up by name.
    ''' </summary>
    Public Sub A7100_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        ' Editing is switched off before the StartSet label, so a jump back after a failed load
        ' does not repeat it.
        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
StartSet:
        Select Case My.Settings.A7100LastView.Trim
            Case "", "Default"
                LANRERO.Designer.JanusGrid.GreenGrid(GridMain)
                GridMain.RootTable.Columns(1).CardCaption = True
                GridMain.CellSelectionMode = Janus.Windows.GridEX.CellSelectionMode.EntireRow
                GridMain.View = Janus.Windows.GridEX.View.TableView
                GridMain.RootTable.Columns("Name").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                GridMain.RootTable.Columns("Contact ID").CellStyle.FontBold = Janus.Windows.GridEX.TriState.True
                ' A numeric phone value such as 5551234567 displays as (555)-123-4567, and the
                ' stored value is left as it is.
                GridMain.RootTable.Columns("Phone").FormatString = "(###)-###-####"

                ' The set is 10 cells wide and, with ColumnSetRowCount 5, 5 rows tall, which gives
                ' 50 cells that the Add calls below fill exactly once.
                Dim MainColSet As New Janus.Windows.GridEX.GridEXColumnSet
                With MainColSet
                    .Caption = "Customers"
                    .ColumnCount = 10
                    .Width = 1500
                End With

                GridMain.RootTable.ColumnSetRowCount = 5
                GridMain.RootTable.ColumnSets.Add(MainColSet)

                ' Each Add takes the column, its row, its starting column, a row span and a column
                ' span, so Name sits in row 0 across columns 0 to 2, and the two address lines
                ' fill the same width below it.
                MainColSet.Add(GridMain.RootTable.Columns("Name"), 0, 0, 1, 3)
                MainColSet.Add(GridMain.RootTable.Columns("Address"), 1, 0, 1, 3)
                MainColSet.Add(GridMain.RootTable.Columns("Address cont"), 2, 0, 1, 3)
                ' Rows 3 and 4 split the three-wide block into single cells: City, State and Zip
                ' Code sit above Country, Phone and Region.
                MainColSet.Add(GridMain.RootTable.Columns("City"), 3, 0, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Country"), 4, 0, 1, 1)

                MainColSet.Add(GridMain.RootTable.Columns("State"), 3, 1, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Phone"), 4, 1, 1, 1)

                MainColSet.Add(GridMain.RootTable.Columns("Zip Code"), 3, 2, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Region"), 4, 2, 1, 1)

                MainColSet.Add(GridMain.RootTable.Columns("Contact ID"), 0, 3, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Bill To ID"), 1, 3, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Pay From ID"), 2, 3, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Ship To ID"), 3, 3, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Corporate ID"), 4, 3, 1, 1)

                MainColSet.Add(GridMain.RootTable.Columns("Terms"), 0, 4, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("CreditLimit"), 1, 4, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Status"), 2, 4, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("DateOpen"), 3, 4, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("DunsNo"), 4, 4, 1, 1)

                MainColSet.Add(GridMain.RootTable.Columns("Factored"), 0, 5, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("FactorNo"), 1, 5, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("BillInstruct1"), 2, 5, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("BillInstruct2"), 3, 5, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("BillInstruct3"), 4, 5, 1, 1)

                MainColSet.Add(GridMain.RootTable.Columns("SalesRep"), 0, 6, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("ShipInstruct1"), 1, 6, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("ShipInstruct2"), 2, 6, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("ShipInstruct3"), 3, 6, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("ShipInstruct4"), 4, 6, 1, 1)

                MainColSet.Add(GridMain.RootTable.Columns("Buyer"), 0, 7, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Priority"), 1, 7, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("ShipVia1"), 2, 7, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("ShipVia2"), 3, 7, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("ShipVia3"), 4, 7, 1, 1)

                ' SpecialInst spans columns 8 and 9 in row 0, so column 9 starts at row 1 and
                ' holds only four fields.
                MainColSet.Add(GridMain.RootTable.Columns("SpecialInst"), 0, 8, 1, 2)
                MainColSet.Add(GridMain.RootTable.Columns("CreditStatus"), 1, 8, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Weight1"), 2, 8, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Weight2"), 3, 8, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Weight3"), 4, 8, 1, 1)

                MainColSet.Add(GridMain.RootTable.Columns("DateLastEntry"), 1, 9, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Category"), 2, 9, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("VendorNo"), 3, 9, 1, 1)
                MainColSet.Add(GridMain.RootTable.Columns("Consolidated"), 4, 9, 1, 1)

                ' Column-set layout makes the grid draw the cell positions set above instead of a
                ' single flat row of columns.
                GridMain.RootTable.CellLayoutMode = Janus.Windows.GridEX.CellLayoutMode.UseColumnSets

                ' GridMain.Tag must be set because its trimmed text names the file. For example,
                ' Tag "A7100" writes MyDocuments\DALREREL\A7100.gxl. The default is saved again each
                ' time this branch runs.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            Case Else
                ' The module code and the trimmed view name go to LoadGridLayout; on False the
                ' setting is read again, so the default branch runs only if the setting now reads
                ' empty or Default.
                If LoadGridLayout("A7100", My.Settings.A7100LastView.Trim, GridMain) = False Then GoTo StartSet
        End Select
    End Sub

    Public Event FormFilled()

    ''' <summary>
    ''' Command text that fills the grid by calling the GetCustomerList procedure with no arguments.
    ''' </summary>
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetCustomerList"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            GridMainTable = "NABASE_NA"
        End Get
    End Property


End Module
