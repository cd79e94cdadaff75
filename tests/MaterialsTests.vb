Imports System.Data
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports Xunit

' Materials: A6150 (the material screen, VBFORM with its A6150F01 control) against the SqlServer stand-in
' (SQLSERVER_PORT) and the HP3000 ODBC stand-in (ODBCSYSINI = stubs/HP3000/bin); UCA6170 (Materials Inventory).
Public Class MaterialsTests

    Private Shared Function Sql(ByVal text As String, ByVal key As String) As Object
        Using cn As New SqlConnection(ZenvoMex.Profiler.SQLConnection), cmd As New SqlCommand(text, cn)
            cmd.Parameters.AddWithValue("@Key", key)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Same as Sql, but against the host over ODBC. ODBC markers are positional "?", so the
    ''' parameter's name is ignored and the single key fills the one marker in the text.
    ''' </summary>
    Private Shared Function Host(ByVal text As String, ByVal key As String) As Object
        Using cn As New OdbcConnection(ZenvoMex.Profiler.ODBCConnection), cmd As New OdbcCommand(text, cn)
            cmd.Parameters.AddWithValue("?", key)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' A material of its own for one test: the SQL row through PutA6150F01 at the next record locations, the host row with the same RECORD_LOC.
    Private Shared Sub SeedMaterial(ByVal fabric As String, ByVal color As String)
        ' Seeds the mirror row through the screen's own stored procedure, so the seeded row takes
        ' the same path that a save through A6150 takes.
        Using cn As New SqlConnection(ZenvoMex.Profiler.SQLConnection), cmd As New SqlCommand("dbo.PutA6150F01", cn)
            cmd.CommandType = CommandType.StoredProcedure
            ' Each entry is "NAME|value", split at the bar into the @SC_ parameter name and its
            ' value. The values keep their padding, as with the "A " status.
            For Each p In {"HOUSE|61", "FABRIC|" & fabric, "CLR|" & color, "LOCATION|01", "WIDTH|60", "UM|YD", "LEAD_TIME|30", "STATUS|A ",
                           "LONG_DESCR|SEEDED " & fabric, "DESCR|SEED", "PATTERN|PLAIN", "VENDOR|M00100", "ORIGIN|US", "SEASON|24", "DIVISION|01",
                           "TYPE|KN", "GROUP|01", "CONTENT|01", "CARE|01", "FLAME_RES|NO", "VENDOR_ITEM|X"}
                cmd.Parameters.AddWithValue("@SC_" & p.Split("|"c)(0), p.Split("|"c)(1))
            Next
            ' The conversion factor and the standard and actual costs all go in as decimal 1.
            For Each p In {"CONV_FACT", "STD_COST", "ACT_COST"}
                cmd.Parameters.AddWithValue("@SC_" & p, 1D)
            Next
            ' Reserves two record locations in one batch: the UPDATE adds 2 to the '00' counter
            ' and the SELECT returns the new value minus 1. For example, a counter of 100 becomes
            ' 102 and 101 is passed. The key argument is not referenced by this text.
            cmd.Parameters.AddWithValue("@SC_RECORD_LOC", Sql("UPDATE [AMS2_RECORD-LOC] SET [RECORD-LOC] = [RECORD-LOC] + 2 WHERE [REC-LOC-KEY] = '00'; SELECT [RECORD-LOC] - 1 FROM [AMS2_RECORD-LOC] WHERE [REC-LOC-KEY] = '00'", ""))
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        ' Reads back the RECORD-LOC that the procedure stored under the 12-character key (fabric
        ' padded to 8, color to 4). It is then formatted as a plus sign followed by the number
        ' with leading zeros, so the host row carries the same location.
        Dim loc = Format(Sql("SELECT [RECORD-LOC] FROM AMS2_FAB WHERE [FABRIC/CLR]=@Key", LSet(fabric, 8) & LSet(color, 4)), "+000000000000000000#")
        ' The fabric/color key is bound as a parameter, while the fabric itself is written into
        ' the SQL text.
        Host("INSERT INTO AMS2.FAB (HOUSE, FABRIC_CLR, FAB_DESCR, FABRIC, RECORD_LOC) VALUES ('61', ?, 'SEED', '" & fabric & "', '" & loc & "')", LSet(fabric, 8) & LSet(color, 4))
    End Sub

    ''' <summary>
    ''' Searches all nested children and takes the first match. A missing name fails with an index
    ''' error, and a wrong type fails at the DirectCast.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return DirectCast(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Looks through every BindingNavigatorA6150F01 strip nested anywhere in the screen. A missing
    ''' item throws with its name, so the failing test says which button was absent.
    ''' </summary>
    Private Shared Function ToolItem(ByVal screen As Control, ByVal name As String) As ToolStripItem
        For Each bar In screen.Controls.Find("BindingNavigatorA6150F01", True)
            For Each it As ToolStripItem In DirectCast(bar, ToolStrip).Items
                If it.Name = name Then Return it
            Next
        Next
        Throw New InvalidOperationException(name)
    End Function

    ' Opened as DALREREL's Materials view opens it for a Material ID (UCGridMain: MaterialID = LSet(id, 8) & LSet(color, 4)).
    Private Shared Function OpenMaterial(ByVal materialId As String) As A6150.VBFORM
        ' The company is set before the form is built. MaterialID is assigned before Show so that
        ' loading sees it, and DoEvents then lets the queued messages from showing run once.
        UseCompanyHS61()
        Dim f As New A6150.VBFORM
        f.MaterialID = materialId
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Types into a bound field as the user does; leaving the field writes it to the row.
    Private Shared Sub TypeInto(ByVal screen As Control, ByVal name As String, ByVal value As Object)
        ' NumericEditBox takes an object Value, so passing Nothing clears it. Every other control
        ' gets the value as text.
        Dim c = screen.Controls.Find(name, True)(0)
        If TypeOf c Is Janus.Windows.GridEX.EditControls.NumericEditBox Then
            DirectCast(c, Janus.Windows.GridEX.EditControls.NumericEditBox).Value = value
        Else
            c.Text = CStr(value)
        End If
        ' WriteValue pushes each bound value into the row at once, instead of waiting for the
        ' field to lose focus.
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    ' Closes each message box (Mono's MessageBoxForm) that opens while it runs.
    Private Shared Function ClosingMessageBoxes() As Timer
        ' Runs on the UI thread every 150 ms. The open forms are copied to a list before any is
        ' closed, because closing changes Application.OpenForms. The timer is returned so a Using
        ' block disposes it and stops it.
        Dim t As New Timer With {.Interval = 150}
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.GetType().Name = "MessageBoxForm").ToList().ForEach(Sub(x) x.Close())
        t.Start()
        Return t
    End Function

    <Fact>
    Public Sub MaterialIdOpensTheMaterialWithItsLiterals()
        ' LSet pads "BLK" to four characters, giving the key "JERSEY01BLK ".
        Using f = OpenMaterial(LSet("JERSEY01", 8) & LSet("BLK", 4))
            Assert.Equal("Material MaintenanceHS61-Example Apparel Co.", DirectCast(f.Controls.Find("UiStatusBar1", True)(0), Janus.Windows.UI.StatusBar.UIStatusBar).Panels(1).Text)
            Assert.Equal("HS61-Material Maintenance", f.Text)
            Assert.Equal("JERSEY01", Find(Of Control)(f, "txtMaterial").Text.Trim)
            Assert.Equal("COTTON JERSEY BLACK", Find(Of Control)(f, "Textbox015").Text.Trim)
            Assert.Equal("TEXTILE MILLS INC", Find(Of Control)(f, "Textbox019").Text.Trim)
            Assert.Equal("ACTIVE", Find(Of Control)(f, "Textbox014").Text.Trim)
        End Using
    End Sub

    <Fact>
    Public Sub AddedMaterialIsSavedToTheHostAndTheMirror()
        ' Added while a material is shown: the new row becomes the current one.
        Using f = OpenMaterial(LSet("TWILL200", 8) & LSet("NAVY", 4))
            ' Add New comes first, so the typed values land in the new current row and not in the
            ' TWILL200 row.
            ToolItem(f, "BindingNavigatorAddNewItem").PerformClick()
            For Each v In {"txtMaterial|ADDTEST1", "txtColor|ROSE", "txtLocation|01", "Textbox004|58", "Textbox005|YD", "Textbox008|20",
                           "txtStatus|A ", "Textbox015|ADDED TWILL ROSE", "Textbox016|ADDED", "Textbox017|TWILL", "txt_Vendor|M00110",
                           "txtOrigin|CN", "txtSeason|24", "txtDivision|02", "txtType|WV", "txtGroup|02", "txtContent|02", "txtCare|01",
                           "Textbox042|NO", "EditBox1|MILL-A1"}
                TypeInto(f, v.Split("|"c)(0), v.Split("|"c)(1))
            Next
            TypeInto(f, "NumericEditBox1", 4.5D)
            TypeInto(f, "NumericEditBox2", 4.25D)
            TypeInto(f, "NumericEditBox3", 1D)
            ToolItem(f, "SaveToolStripButton").PerformClick()
            ' Panel 1 reads "Finished Processing" only after the first save has run.
            Assert.Equal("Finished Processing", DirectCast(f.Controls.Find("UiStatusBar1", True)(0), Janus.Windows.UI.StatusBar.UIStatusBar).Panels(1).Text)
            ' Changed in the same session: the row names the host records it was added as.
            TypeInto(f, "Textbox017", "SATIN")
            TypeInto(f, "Textbox015", "ADDED SATIN ROSE")
            ToolItem(f, "SaveToolStripButton").PerformClick()
        End Using
        ' "ADDTEST1" and "ROSE" already fill 8 and 4 characters, so this key needs no padding.
        Const Key = "ADDTEST1ROSE"
        Assert.Equal("SATIN", CStr(Host("SELECT PATTERN FROM AMS2.FAB WHERE FABRIC_CLR=?", Key)).Trim)
        ' The long description goes to the host TABLE under key "86" plus the material key. TABLE
        ' is quoted because it is a reserved word.
        Assert.Equal("ADDED SATIN ROSE", CStr(Host("SELECT LITERAL FROM AMS2.""TABLE"" WHERE TABLE_KEY=?", "86" & Key)).Trim)
        Assert.Equal("SATIN", CStr(Sql("SELECT PATTERN FROM AMS2_FAB WHERE [FABRIC/CLR]=@Key", Key)).Trim)
        Assert.Equal("ADDED", CStr(Host("SELECT FAB_DESCR FROM AMS2.FAB WHERE FABRIC_CLR=?", Key)).Trim)
        ' The host keeps the cost in hundredths: 4.5 typed into NumericEditBox1 becomes 450. The
        ' mirror's FAB-COST below is expected as the same 450.
        Assert.Equal(450L, CLng(Host("SELECT FAB_COST FROM AMS2.FAB WHERE FABRIC_CLR=?", Key)))
        Assert.Equal("A", CStr(Host("SELECT STATUS FROM AMS2.FAB WHERE FABRIC_CLR=?", Key)).Trim)
        Assert.Equal("M00110", CStr(Sql("SELECT [MILL-NO] FROM AMS2_FAB WHERE [FABRIC/CLR]=@Key", Key)))
        Assert.Equal(450, CInt(Sql("SELECT [FAB-COST] FROM AMS2_FAB WHERE [FABRIC/CLR]=@Key", Key)))
    End Sub

    ' The shown material's cost is cleared and a new material added: the host refuses the change, so neither
    ' the host nor the mirror gets the new material.
    <Fact>
    Public Sub AddedMaterialIsNotMirroredWhenTheHostSaveFails()
        ' Seeding only when the row is absent lets the test run again against the same databases.
        SeedMaterialOnce("RBKTEST1", "GRAY")
        ' Closing message boxes keeps any box raised by the refused save from blocking the test.
        Using m = ClosingMessageBoxes(), f = OpenMaterial("RBKTEST1GRAY")
            ' Clearing the shown material's cost is the change the host refuses once Save is
            ' clicked.
            TypeInto(f, "NumericEditBox1", Nothing)
            ToolItem(f, "BindingNavigatorAddNewItem").PerformClick()
            For Each v In {"txtMaterial|RBKNEW01", "txtColor|PINK", "txtLocation|01", "Textbox004|58", "Textbox005|YD", "Textbox008|20",
                           "txtStatus|A ", "Textbox015|NEW PINK", "Textbox016|NEW", "Textbox017|TWILL", "txt_Vendor|M00110",
                           "txtOrigin|CN", "txtSeason|24", "txtDivision|02", "txtType|WV", "txtGroup|02", "txtContent|02", "txtCare|01",
                           "Textbox042|NO", "EditBox1|MILL-A1"}
                TypeInto(f, v.Split("|"c)(0), v.Split("|"c)(1))
            Next
            For Each n In {"NumericEditBox1", "NumericEditBox2", "NumericEditBox3"}
                TypeInto(f, n, 1D)
            Next
            ToolItem(f, "SaveToolStripButton").PerformClick()
        End Using
        ' Both checks rely on ExecuteScalar returning Nothing when no row exists.
        Assert.Null(Host("SELECT FABRIC_CLR FROM AMS2.FAB WHERE FABRIC_CLR=?", "RBKNEW01PINK"))
        Assert.Null(Sql("SELECT [FABRIC/CLR] FROM AMS2_FAB WHERE [FABRIC/CLR]=@Key", "RBKNEW01PINK"))
    End Sub

    <Fact>
    Public Sub ChangedMaterialIsSavedToTheHostAndTheMirror()
        SeedMaterialOnce("CHGTEST1", "BLUE")
        Const Key = "CHGTEST1BLUE"
        ' "CHGTEST1BLUE" is already 8 plus 4 characters, so the key needs no LSet.
        Using f = OpenMaterial(Key)
            TypeInto(f, "Textbox017", "HERRING")
            TypeInto(f, "NumericEditBox1", 2.75D)
            TypeInto(f, "Textbox015", "CHANGED LONG TEXT")
            ToolItem(f, "SaveToolStripButton").PerformClick()
        End Using
        Assert.Equal("HERRING", CStr(Host("SELECT PATTERN FROM AMS2.FAB WHERE FABRIC_CLR=?", Key)).Trim)
        ' 2.75 in hundredths gives 275 on the host.
        Assert.Equal(275L, CLng(Host("SELECT FAB_COST FROM AMS2.FAB WHERE FABRIC_CLR=?", Key)))
        Assert.Equal("HERRING", CStr(Sql("SELECT PATTERN FROM AMS2_FAB WHERE [FABRIC/CLR]=@Key", Key)).Trim)
        Assert.Equal("CHANGED LONG TEXT", CStr(Sql("SELECT [LITERAL] FROM AMS2_TABLE WHERE [TABLE-KEY]=@Key", "86" & Key)).Trim)
    End Sub

    ' The field typed last still has the focus when Save is clicked: Validate writes it into the row.
    <Fact>
    Public Sub FieldTypedLastIsSavedWithoutLeavingIt()
        SeedMaterialOnce("FOCTEST1", "TEAL")
        Const Key = "FOCTEST1TEAL"
        ' The pattern changes with the time of day, so a value left by an earlier run cannot
        ' satisfy the assert.
        Dim pattern = "P" & Now.ToString("HHmmss")
        Using f = OpenMaterial(Key)
            Dim box = Find(Of Control)(f, "Textbox017")
            box.Focus()
            ' Text is set directly without WriteValue, so only the save's own validation can write
            ' this value into the row.
            box.Text = pattern
            ToolItem(f, "SaveToolStripButton").PerformClick()
        End Using
        Assert.Equal(pattern, CStr(Host("SELECT PATTERN FROM AMS2.FAB WHERE FABRIC_CLR=?", Key)).Trim)
    End Sub

    <Fact>
    Public Sub DeletedMaterialLeavesTheHostAndTheMirror()
        SeedMaterialOnce("DELTEST1", "SAGE")
        Const Key = "DELTEST1SAGE"
        Using f = OpenMaterial(Key)
            ' Delete removes the row from the binding, and Save then sends the removal to both
            ' stores.
            ToolItem(f, "BindingNavigatorDeleteItem").PerformClick()
            ToolItem(f, "SaveToolStripButton").PerformClick()
        End Using
        Assert.Null(Host("SELECT FABRIC_CLR FROM AMS2.FAB WHERE FABRIC_CLR=?", Key))
        Assert.Null(Sql("SELECT [FABRIC/CLR] FROM AMS2_FAB WHERE [FABRIC/CLR]=@Key", Key))
    End Sub

    ' Enter in the Material or Color field loads that material (txt_KeyDown).
    <Fact>
    Public Sub EnterInTheColorFieldLoadsThatMaterial()
        Using f = OpenMaterial(LSet("JERSEY01", 8) & LSet("BLK", 4))
            Dim color = Find(Of Janus.Windows.GridEX.EditControls.EditBox)(f, "txtColor")
            Find(Of Control)(f, "txtMaterial").Text = "TWILL200"
            color.Text = "NAVY"
            ' The location is left empty, so only the material and color that were typed identify
            ' what Enter loads.
            Find(Of Control)(f, "txtLocation").Text = ""
            ' OnKeyDown is protected, so it is invoked through reflection to act as an Enter press
            ' in the color box.
            color.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(color, {New KeyEventArgs(Keys.Enter)})
            Assert.Equal("COTTON TWILL NAVY", Find(Of Control)(f, "Textbox015").Text.Trim)
        End Using
    End Sub

    ' UCA6170's own Form1 after its load button, once its grid has its tables.
    Private Shared Function OpenInventory() As UCA6170.Form1
        UseCompanyHS61()
        Dim f As New UCA6170.Form1
        f.Show()
        Find(Of Button)(f, "Button1").PerformClick()
        Dim grid = Find(Of Janus.Windows.GridEX.GridEX)(f, "GridEXA6170")
        Dim until = Now.AddSeconds(30)
        ' Pumps messages until the grid has a root table with at least one child table. After 30
        ' seconds the loop gives up without failing, and the asserts that follow report the
        ' problem.
        While grid.RootTable Is Nothing OrElse grid.RootTable.ChildTables.Count = 0
            Application.DoEvents()
            If Now > until Then Exit While
        End While
        Return f
    End Function

    ' The Products bar's Materials Inventory item and UCA6170's own Form1 both call FillupA6170Header.
    <Fact>
    Public Sub MaterialsInventoryShowsMaterialsLocationsAndLots()
        Using f = OpenInventory()
            Dim grid = Find(Of Janus.Windows.GridEX.GridEX)(f, "GridEXA6170")
            ' The grid's source is a DataSet, and the asserts read its tables by the names used
            ' for the header and two detail levels.
            Dim ds = DirectCast(grid.DataSource, DataSet)
            Assert.True(grid.Hierarchical)
            ' Counts are lower bounds, since materials seeded by other tests add rows.
            Assert.True(ds.Tables("GetA6170Header").Rows.Count >= 2)
            Assert.True(ds.Tables("GetA6170Detail").Rows.Count >= 1)
            Assert.True(ds.Tables("GetA6170Detail2").Rows.Count >= 1)
            ' The key column is hidden in the first child level.
            Assert.False(grid.RootTable.ChildTables(0).Columns("FABRIC/CLR").Visible)
        End Using
    End Sub

    ' The locations' lines show in the places of the materials' columns, the Picture among them: the grid paints them and the program goes on.
    <Fact>
    Public Sub MaterialsInventoryPaintsTheLocationsUnderThePicture()
        ' Passes only when FaultIn returns Nothing for an action that opens the inventory,
        ' repaints the grid and pumps the paint messages.
        Assert.Null(FaultIn(Sub()
                                Using f = OpenInventory()
                                    Find(Of Janus.Windows.GridEX.GridEX)(f, "GridEXA6170").Refresh()
                                    Application.DoEvents()
                                End Using
                            End Sub))
    End Sub

    Private Shared Sub SeedMaterialOnce(ByVal fabric As String, ByVal color As String)
        UseCompanyHS61()
        ' Pads the key as the mirror stores it, for example "DELTEST1SAGE", and seeds only when no
        ' row has it.
        Dim key = LSet(fabric, 8) & LSet(color, 4)
        If Sql("SELECT [FABRIC/CLR] FROM AMS2_FAB WHERE [FABRIC/CLR]=@Key", key) Is Nothing Then SeedMaterial(fabric, color)
    End Sub

End Class
