' Assembles up to three tables into one DataSet and shows them in a hierarchical GridEX grid.
' ViewA6170HeaderGrid stores the header DataSet and then calls FillupA6170Detail.
' ViewA6170DetailGrid copies the detail table in, relates it to the header on FABRIC/CLR, and
' calls FillupA6170Detail2 with an empty string. ViewA6170Detail2Grid copies the second detail
' table in and relates it to the detail table, or to the header if no detail table is present.
' That method and ViewA6170Detail2GridNoData both end in RebindOrdersGrid, which binds, styles and
' lays out the grid and stops the progress timer, so the header must be set first.
Imports ZenvoMex
Imports System.Data
Imports System.Threading
Imports Janus.Windows.GridEX
Imports Janus.Windows.EditControls


Partial Public Class UserControlA6170
    Private WithEvents CmpSQL As SyleVio.ClassSQL
    Dim CmpSQLThread As System.Threading.Thread
    Dim PROFILE As New Profiler
    ''' <summary>
    ''' Holds every table the grid shows, because the grid binds only to this DataSet and reaches
    ''' the child levels through its relations.
    ''' </summary>
    Dim DTSA6170Header As DataSet
    ''' <summary>
    ''' Keeps the DataSet that was passed in; only a copy of its table goes into DTSA6170Header, so
    ''' later edits here do not reach the grid.
    ''' </summary>
    Dim DTSA6170Detail As DataSet
    ''' <summary>
    ''' Table names used as keys into DTSA6170Header, set as each level arrives.
    ''' </summary>
    Dim TableA6170Header As String
    Dim TableA6170Detail As String
    Dim TableA6170Detail2 As String


    ''' <summary>
    ''' Stores the DataSet by reference, so the tables and relations added later also appear in the
    ''' caller's DataSet.
    ''' </summary>
    Protected Sub ViewA6170HeaderGrid(ByVal AMS2_FAB_Dataset As DataSet, ByVal TempTableName As String)
        DTSA6170Header = AMS2_FAB_Dataset
        TableA6170Header = TempTableName

        FillupA6170Detail()
    End Sub
    Protected Sub ViewA6170DetailGrid(ByVal AMS2_FAB_LOC_Dataset As DataSet, ByVal AMS2_FAB_LOC As String)
        DTSA6170Detail = AMS2_FAB_LOC_Dataset
        TableA6170Detail = AMS2_FAB_LOC
        ' Copy is needed because a DataTable can belong to only one DataSet, and adding the
        ' original table would throw.
        DTSA6170Header.Tables.Add(AMS2_FAB_LOC_Dataset.Tables(AMS2_FAB_LOC).Copy())

        Dim parentcolumn As DataColumn
        Dim childcolumn As DataColumn

        Dim relationAMS_FAB_LOC As DataRelation



        parentcolumn = DTSA6170Header.Tables(TableA6170Header).Columns("FABRIC/CLR")
        childcolumn = DTSA6170Header.Tables(TableA6170Detail).Columns("FABRIC/CLR")
        ' Passing False creates no constraints, so header FABRIC/CLR values need not be unique and
        ' detail rows without a matching header still load.
        relationAMS_FAB_LOC = New DataRelation("parent2Child", parentcolumn, childcolumn, False)
        ' Adding through ParentRelations also registers the relation in DTSA6170Header.Relations,
        ' where its name must be unique.
        DTSA6170Header.Tables(TableA6170Detail).ParentRelations.Add(relationAMS_FAB_LOC)
        FillupA6170Detail2("")
    End Sub
    Protected Sub ViewA6170Detail2Grid(ByVal DEFECT_FAB_QC_Dataset As DataSet, ByVal DEFECT_FAB_QC As String)
        DTSA6170Header.Tables.Add(DEFECT_FAB_QC_Dataset.Tables(DEFECT_FAB_QC).Copy())
        TableA6170Detail2 = DEFECT_FAB_QC

        Dim relationDEFECT_FAB_QC As DataRelation

        ' Chooses a three-level hierarchy (header, detail, QC) when the detail table is present,
        ' otherwise a two-level one with QC rows directly under the header. This branch uses
        ' "parent2Child2" because ViewA6170DetailGrid has already taken "parent2Child".
        If DTSA6170Header.Tables.Contains(TableA6170Detail) = True Then

            Dim parentcolumn(1) As DataColumn
            Dim childcolumn(1) As DataColumn
            parentcolumn(0) = DTSA6170Header.Tables(TableA6170Detail).Columns("FABRIC/CLR")
            childcolumn(0) = DTSA6170Header.Tables(DEFECT_FAB_QC).Columns("FABRIC/CLR")
            parentcolumn(1) = DTSA6170Header.Tables(TableA6170Detail).Columns("Location")
            childcolumn(1) = DTSA6170Header.Tables(DEFECT_FAB_QC).Columns("Location")
            ' Composite key: a QC row appears under a detail row only when both values match. For
            ' example, QC row ("A", "L1") sits under detail row ("A", "L1") but not under ("A",
            ' "L2").
            relationDEFECT_FAB_QC = New DataRelation("parent2Child2", parentcolumn, childcolumn, False)
            DTSA6170Header.Tables(DEFECT_FAB_QC).ParentRelations.Add(relationDEFECT_FAB_QC)
        Else

            Dim parentcolumn As DataColumn
            Dim childcolumn As DataColumn
            parentcolumn = DTSA6170Header.Tables(TableA6170Header).Columns("FABRIC/CLR")
            childcolumn = DTSA6170Header.Tables(DEFECT_FAB_QC).Columns("FABRIC/CLR")

            ' Reuses the name "parent2Child"; this is allowed because this branch runs only when
            ' ViewA6170DetailGrid has not added its relation.
            relationDEFECT_FAB_QC = New DataRelation("parent2Child", parentcolumn, childcolumn, False)
            DTSA6170Header.Tables(DEFECT_FAB_QC).ParentRelations.Add(relationDEFECT_FAB_QC)
        End If

        ' When called off the thread that created the grid, Invoke runs RebindOrdersGrid on the UI
        ' thread and waits for it to finish before returning.
        If Me.GridEXA6170.InvokeRequired Then
            Dim d As New MethodInvoker(AddressOf RebindOrdersGrid)
            Me.GridEXA6170.Invoke(d)
        Else
            RebindOrdersGrid()
        End If
    End Sub
    ''' <summary>
    ''' Rebinds with whatever tables DTSA6170Header already holds; the table name argument is not
    ''' read.
    ''' </summary>
    Protected Sub ViewA6170Detail2GridNoData(ByVal OD2DTSTable As String)

        If Me.GridEXA6170.InvokeRequired Then
            Dim d As New MethodInvoker(AddressOf RebindOrdersGrid)
            Me.GridEXA6170.Invoke(d)
        Else
            RebindOrdersGrid()
        End If
    End Sub
    Protected Sub RebindOrdersGrid()
        ' Binds the root level to the header table; deeper levels come from the DataSet relations.
        Me.GridEXA6170.SetDataBinding(DTSA6170Header, TableA6170Header)
        Me.LblToday.Text = PROFILE.CurrentCatalog & "-" & "Material Inventory"
        ' Rebuilds the grid's tables and columns from the bound data, so all the column,
        ' child-table and format settings below must come after this call.
        Me.GridEXA6170.RetrieveStructure(True)
        ' Tests the DataSet's first table. With no rows, all styling and layout is skipped, but
        ' the progress bar is still reset at the end.
        If DTSA6170Header.Tables(0).Rows.Count > 0 Then

            Me.GridEXA6170.Hierarchical = True
            Me.GridEXA6170.ThemedAreas = Janus.Windows.GridEX.ThemedArea.None
            Me.GridEXA6170.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007

            Me.GridEXA6170.RootTable.RowFormatStyle.ForeColor = Color.Black
            Me.GridEXA6170.FilterRowFormatStyle.ForeColor = Color.Black
            Me.GridEXA6170.HeaderFormatStyle.Appearance = Janus.Windows.GridEX.Appearance.Flat
            Me.GridEXA6170.FlatBorderColor = Color.FromArgb(255, 180, 109, 14)
            Me.GridEXA6170.RootTable.HeaderFormatStyle.BackColor = Color.FromArgb(255, 224, 217, 199)
            Me.GridEXA6170.RootTable.HeaderFormatStyle.BackColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Translucent
            Me.GridEXA6170.RootTable.HeaderFormatStyle.ForeColor = Color.FromArgb(255, 180, 109, 14)
            Me.GridEXA6170.RootTable.HeaderFormatStyle.ForeColorAlphaMode = Janus.Windows.GridEX.AlphaMode.Translucent

            Me.GridEXA6170.SelectedFormatStyle.BackColor = Color.Goldenrod

            Me.GridEXA6170.GroupByBoxFormatStyle.BackColor = Color.FromArgb(255, 105, 104, 71)
            Me.GridEXA6170.GroupByBoxInfoFormatStyle.BackColor = Color.Tan
            Me.GridEXA6170.GroupByBoxInfoFormatStyle.ForeColor = Color.FromArgb(255, 105, 104, 71)
            Me.GridEXA6170.GroupByBoxInfoFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            Me.GridEXA6170.GroupRowFormatStyle.BackColor = Color.FromArgb(255, 105, 104, 71)

            Me.GridEXA6170.GroupRowFormatStyle.ForeColor = Color.Yellow


            Me.GridEXA6170.GroupMode = Janus.Windows.GridEX.GroupMode.Collapsed
            Me.GridEXA6170.AlternatingRowFormatStyle.BackColor = Color.FromArgb(255, 241, 237, 228)
            Me.GridEXA6170.AlternatingColors = True

            Me.GridEXA6170.ControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Flat
            Me.GridEXA6170.ControlStyle.ControlColor = Color.Tan

            Me.GridEXA6170.ControlStyle.ScrollBarColor = Color.FromArgb(255, 133, 132, 90)
            Me.GridEXA6170.ControlStyle.ControlTextColor = Color.FromArgb(255, 180, 109, 14)

            ' Lays the header columns out in a column set 10 columns wide and three rows high.
            ' Each Add gives row, column, row span and column span; Picture (0,0,3,1) fills column
            ' 0 on all three rows. Long Description (2,2,1,2) covers columns 2 and 3 of the last
            ' row.
            Dim cs As GridEXColumnSet = New GridEXColumnSet()
            cs.Caption = "Materials Inventory"
            cs.ColumnCount = 10
            cs.Width = 750

            Me.GridEXA6170.RootTable.ColumnSetRowCount = 3
            Me.GridEXA6170.RootTable.ColumnSets.Add(cs)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Picture"), 0, 0, 3, 1)

            cs.Add(Me.GridEXA6170.RootTable.Columns("Material ID"), 0, 1, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Description"), 1, 1, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Pattern"), 2, 1, 1, 1)

            cs.Add(Me.GridEXA6170.RootTable.Columns("Color"), 0, 2, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Supplier ID"), 1, 2, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Long Description"), 2, 2, 1, 2)

            cs.Add(Me.GridEXA6170.RootTable.Columns("Color Description"), 0, 3, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Supplier"), 1, 3, 1, 1)

            cs.Add(Me.GridEXA6170.RootTable.Columns("Season"), 0, 4, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Division"), 1, 4, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Group"), 2, 4, 1, 1)

            cs.Add(Me.GridEXA6170.RootTable.Columns("Content ID"), 0, 5, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Origin ID"), 1, 5, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Type"), 2, 5, 1, 1)

            ' Content Description and Origin Description span columns 6 and 7 on rows 0 and 1,
            ' which leaves only row 2 free there for Price and Status.
            cs.Add(Me.GridEXA6170.RootTable.Columns("Content Description"), 0, 6, 1, 2)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Origin Description"), 1, 6, 1, 2)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Price"), 2, 6, 1, 1)

            cs.Add(Me.GridEXA6170.RootTable.Columns("Status"), 2, 7, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Unit Of Measure"), 0, 8, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Width"), 1, 8, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Lead Time"), 2, 8, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Purchased"), 0, 9, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Recieved"), 1, 9, 1, 1)
            cs.Add(Me.GridEXA6170.RootTable.Columns("Cut"), 2, 9, 1, 1)

            ' Without UseColumnSets the grid ignores the column set and shows the columns in a
            ' single row.
            Me.GridEXA6170.RootTable.CellLayoutMode = Janus.Windows.GridEX.CellLayoutMode.UseColumnSets

            Me.GridEXA6170.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            Me.GridEXA6170.FilterRowFormatStyle.BackColor = Color.Yellow
            Me.GridEXA6170.RootTable.Columns("Color").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            Me.GridEXA6170.RootTable.Columns("Price").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            Me.GridEXA6170.RootTable.Columns("Material ID").FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo

            Dim imgsize As System.Drawing.Size

            ' The 50x50 bound image size matches the Picture column width set below, so the
            ' thumbnail fills its cell.
            imgsize.Height = 50
            imgsize.Width = 50
            Me.GridEXA6170.RootTable.Columns("Picture").BoundImageSize = imgsize


            Me.GridEXA6170.RootTable.Columns("Picture").Width = 50

            Me.GridEXA6170.AutoSizeColumns()
            ' With both detail tables present, the QC level is nested two deep under the detail
            ' level. Its key columns repeat values from its parents and are hidden. "##.#0" always
            ' shows two decimals (12.5 shows as "12.50"); "##.0" shows one with no leading zero
            ' (0.54 shows as ".5").
            If DTSA6170Header.Tables.Contains("GetA6170Detail") = True And DTSA6170Header.Tables.Contains("GetA6170Detail2") = True Then
                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).Columns("Material ID").Visible = False
                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).Columns("FABRIC/CLR").Visible = False
                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).Columns("Location").Visible = False

                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).Columns("Weight").FormatString = "##.#0"
                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).Columns("Cutable Width").FormatString = "###.#0"
                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).Columns("Shrinkage Width").FormatString = "##.0"
                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).Columns("Shrinkage Length").FormatString = "##.0"
                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).Columns("Torque %").FormatString = "##.0"
                Me.GridEXA6170.AutoSizeColumns(Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0))
                Me.GridEXA6170.RootTable.ChildTables(0).RowFormatStyle.ForeColor = Color.Black
                Me.GridEXA6170.RootTable.ChildTables(0).ChildTables(0).RowFormatStyle.ForeColor = Color.Black
            End If
            ' Without the detail table, the QC table is the header's only child level, so the same
            ' settings apply one level up.
            If DTSA6170Header.Tables.Contains("GetA6170Detail") = False And DTSA6170Header.Tables.Contains("GetA6170Detail2") = True Then
                Me.GridEXA6170.RootTable.ChildTables(0).Columns("Material ID").Visible = False
                Me.GridEXA6170.RootTable.ChildTables(0).Columns("FABRIC/CLR").Visible = False
                Me.GridEXA6170.RootTable.ChildTables(0).Columns("Location").Visible = False

                Me.GridEXA6170.RootTable.ChildTables(0).Columns("Weight").FormatString = "##.#0"
                Me.GridEXA6170.RootTable.ChildTables(0).Columns("Cutable Width").FormatString = "###.#0"
                Me.GridEXA6170.RootTable.ChildTables(0).Columns("Shrinkage Width").FormatString = "##.0"
                Me.GridEXA6170.RootTable.ChildTables(0).Columns("Shrinkage Length").FormatString = "##.0"
                Me.GridEXA6170.RootTable.ChildTables(0).Columns("Torque %").FormatString = "##.0"
                Me.GridEXA6170.AutoSizeColumns(Me.GridEXA6170.RootTable.ChildTables(0))
                Me.GridEXA6170.RootTable.ChildTables(0).RowFormatStyle.ForeColor = Color.Black
            End If

            ' Also runs when both tables exist. It hides FABRIC/CLR at the detail level and
            ' resizes that level again.
            If DTSA6170Header.Tables.Contains("GetA6170Detail") = True Then
                Me.GridEXA6170.RootTable.ChildTables(0).Columns("FABRIC/CLR").Visible = False
                Me.GridEXA6170.AutoSizeColumns(Me.GridEXA6170.RootTable.ChildTables(0))

                Me.GridEXA6170.RootTable.ChildTables(0).RowFormatStyle.ForeColor = Color.Black
            End If

        End If
        ' Runs whatever the row count, so the progress display stops once binding ends.
        Me.UiProgressBar1.Value = 0
        Me.UiProgressBar1.Visible = False
        Me.Timer1.Enabled = False

    End Sub
    ''' <summary>
    ''' On a total row, the S1 to S12 cells use "###,###;(###,###); ": -1234 shows as "(1,234)",
    ''' 5000 as "5,000", and zero as a blank.
    ''' </summary>
    Private Sub GridEXOrders_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs)
        If e.Row.RowType = Janus.Windows.GridEX.RowType.TotalRow Then
            e.Row.Cells(2).Text = "Balance:"
            e.Row.Cells("S1").Text = Format(e.Row.Cells("S1").Value, "###,###;(###,###); ")
            e.Row.Cells("S2").Text = Format(e.Row.Cells("S2").Value, "###,###;(###,###); ")
            e.Row.Cells("S3").Text = Format(e.Row.Cells("S3").Value, "###,###;(###,###); ")
            e.Row.Cells("S4").Text = Format(e.Row.Cells("S4").Value, "###,###;(###,###); ")
            e.Row.Cells("S5").Text = Format(e.Row.Cells("S5").Value, "###,###;(###,###); ")
            e.Row.Cells("S6").Text = Format(e.Row.Cells("S6").Value, "###,###;(###,###); ")
            e.Row.Cells("S7").Text = Format(e.Row.Cells("S7").Value, "###,###;(###,###); ")
            e.Row.Cells("S8").Text = Format(e.Row.Cells("S8").Value, "###,###;(###,###); ")
            e.Row.Cells("S9").Text = Format(e.Row.Cells("S9").Value, "###,###;(###,###); ")
            e.Row.Cells("S10").Text = Format(e.Row.Cells("S10").Value, "###,###;(###,###); ")
            e.Row.Cells("S11").Text = Format(e.Row.Cells("S11").Value, "###,###;(###,###); ")
            e.Row.Cells("S12").Text = Format(e.Row.Cells("S12").Value, "###,###;(###,###); ")
        End If
        If e.Row.RowType = Janus.Windows.GridEX.RowType.GroupTotalRow Then

            ' Group total rows get only the label; their cell values keep the grid's own
            ' formatting.
            e.Row.Cells(2).Text = "Balance:"
        End If

    End Sub
    ''' <summary>
    ''' Drives a looping progress bar: each tick adds 1 until 100, then wraps to 0. It runs until
    ''' RebindOrdersGrid disables the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Me.UiProgressBar1.Value < 100 Then
            Me.UiProgressBar1.Value += 1
        Else
            Me.UiProgressBar1.Value = 0
        End If
    End Sub
End Class
