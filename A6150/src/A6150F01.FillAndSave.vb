' Loads one material record into a bound data set and saves the user's edits to two stores.
' Setting MaterialLocation and then MaterialID fills the GetA6150F01 and AMS2_FAB_NET tables over
' SQL Server connections; when the SQL settings fail, it offers the setup dialog and retries. Save
' validates, ends the current edit and hands off to ProcessTable. ProcessTable writes adds,
' changes and deletes to the host over ODBC in one transaction, then mirrors them to SQL Server
' through the table adapter. Each added row takes a record location from the host counter, which
' is stored in the row and carried into the mirror insert. The toolbar and edit-box buttons raise
' InfowinClick for the container to handle.
Imports SyleVio.SQL
Imports System.Math
Imports System.Diagnostics
Imports System.Data.Odbc
Imports ZenvoMex.Profiler
Imports ZenvoMex.frmSQLSetup


Partial Public Class A6150F01
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Raised with the clicked control, a lookup key and a caption. The Open button passes its Tag
    ''' and the settings title, and the edit boxes pass their trimmed Tag and button text.
    ''' </summary>
    Public Event InfowinClick As InfowinClickEventHandler


    WriteOnly Property MaterialID() As String
        Set(ByVal Value As String)
            Const WhoAmI = "MaterialIDSet"

            ' A blank or all-space ID loads nothing. Otherwise the load uses whatever FabLoc holds
            ' now, so MaterialLocation must be set first; setting it afterwards does not reload.
            If Not (Value.Trim > "") Then Exit Property
            GetData(Value, FabLoc)

        End Set
    End Property
    WriteOnly Property MaterialLocation() As String
        Set(ByVal Value As String)
            Const WhoAmI = "MaterialLocationSet"
            ' Only stores the location; nothing is fetched until MaterialID is set.
            FabLoc = Value
        End Set
    End Property


    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        RaiseEvent InfowinClick(sender, sender.tag, My.Settings.Title)
    End Sub

    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        Try
            ' A False from Validate leaves the edit open and saves nothing. EndEdit pushes the
            ' bound row's pending edit into the data set first, so HasChanges can see it.
            If Me.Validate Then
                Me.GetA6150F01BindingSource.EndEdit()
                If Me.A6150F01DataSet.HasChanges Then
                    ProcessTable()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Toolbar Save Click error")
        End Try
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Puts the cursor in the material box, so the new row's key is typed first.
        Me.txtMaterial.Focus()
    End Sub

    ' Mono's BindingSource.AddNew (the navigator's Add new) leaves the position on the old row;
    ' .NET moves it to the new row, where the user types.
    Private Sub GetA6150F01BindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles GetA6150F01BindingSource.ListChanged
        ' Rows added by a Fill are not IsNew, so only a row begun by AddNew moves the position.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(GetA6150F01BindingSource(e.NewIndex), DataRowView).IsNew Then
            GetA6150F01BindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Dim new_report As New frmReports
        ' LSet pads or cuts to a fixed width, so material "AB12" and color "R" give "AB12    R
        ' ". That 8-character material and 4-character color key is used both in the title and as
        ' the report parameter.
        new_report.Text = LSet(Me.txtMaterial.Text, 8) & LSet(Me.txtColor.Text, 4) & "-Material Info"
        new_report.Show()
        new_report.MCP1.ReportParameters = LSet(Me.txtMaterial.Text, 8) & LSet(Me.txtColor.Text, 4)
        new_report.MCP1.Report = "MaterialInfo"
    End Sub

    Private Sub JanusEditBox_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrigin.ButtonClick, txtGroup.ButtonClick, _
  txtContent.ButtonClick, txtCare.ButtonClick, txtLocation.ButtonClick, txt_Vendor.ButtonClick, txtSeason.ButtonClick, txtDivision.ButtonClick, txtType.ButtonClick, txtStatus.ButtonClick
        ' One handler serves all ten edit boxes. Tag and ButtonText are read late bound from the
        ' sender, so each box needs a Tag set or the Trim call fails.
        RaiseEvent InfowinClick(sender, sender.tag.Trim, sender.ButtonText.Trim)
    End Sub

    Sub GetData(ByVal FabricClr As String, ByVal Location As String)
        ' The loop runs once unless the user opens the SQL setup after error 53. Continue Do then
        ' rebuilds both connections from SQLConnection, which the dialog may have changed. Every
        ' other path reaches Exit Sub.
        Do

            Try
                ' Fresh connections are made on each pass, and the GetA6150F01 adapter keeps its
                ' connection for the later mirror writes in ProcessTable. The house argument is
                ' characters 3 and 4 of CurrentCatalog, e.g. "XXAB" gives "AB"; a shorter catalog
                ' throws and lands in the general handler. If this first Fill fails, the
                ' AMS2_FAB_NET Fill does not run.
                GetA6150F01TableAdapter.Connection = New SqlClient.SqlConnection(SQLConnection)
                GetA6150F01TableAdapter.Fill(Me.A6150F01DataSet.GetA6150F01, CurrentCatalog.Substring(2, 2), FabricClr, Location)
                AMS2_FAB_NETTableAdapter.Connection = New SqlClient.SqlConnection(SQLConnection)
                AMS2_FAB_NETTableAdapter.Fill(Me.A6150F01DataSet.AMS2_FAB_NET, FabricClr)

            Catch ex As SqlClient.SqlException
                ' Only error 53 gets the settings prompt and a retry; any other SQL error is shown
                ' and the load ends.
                Select Case ex.Number
                    Case 53
                        MsgBox("The SQL Server Settings are incorrect." & Chr(10) & _
                               "Please correct the following settings." & Chr(10) & _
                               "If you need further assistance, please contact your network administrator.", MsgBoxStyle.Critical, "SQL Settings Error")

                        If MsgBox("Would you like to setup SQL Server Settings to resolve this issue?", MsgBoxStyle.YesNo, "Setup SQL Server Settings") = MsgBoxResult.Yes Then
                            Dim f As New ZenvoMex.frmSQLSetup
                            f.ShowDialog()
                            Continue Do   'try again with the new settings
                        Else
                            Exit Sub   'bail out
                        End If
                    Case Else
                        MsgBox(ex.Message)
                End Select

            Catch er As Exception
                MsgBox(er.Message)
            End Try
            Exit Sub
        Loop
    End Sub

    Private Function GetTableLiteral(ByVal SQLStatement As String, ByVal ConnectionString As String) As String
        Const WhoAmI = "GetTableLiteral"

        ' dr stays Nothing if GetDataReader throws, which the check in Finally allows for.
        Dim dr As SqlClient.SqlDataReader
        Dim Result As String = ""

        Try
            dr = GetDataReader(SQLStatement, ConnectionString)
            ' Each row overwrites Result, so the last row's first column wins, and no rows leaves
            ' "". An error, such as a DBNull that GetString cannot read, keeps whatever was read
            ' before it.
            While dr.Read
                Result = dr.GetString(0)
            End While
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Get AMS2 Table Literal error")
        Finally
            If dr IsNot Nothing Then
                dr.Close()
                dr = Nothing
            End If
        End Try
        Return Result
    End Function

    ''' <summary>
    ''' Adds, changes and deletes go through one Serializable ODBC transaction in that order. The
    ''' SQL Server mirror runs on the adapter's own connection, so it is not part of that transaction:
    ''' it is written only after the transaction commits.
    ''' </summary>
    Private Sub ProcessTable()
        'Use the odbc connection to write
        'Here we want to process any adds, updates or deletes
        'Must write the transaction, command, and command connection from ALNETO
        Const whoami = "ProcessTable"
        Dim Transaction As OdbcTransaction
        ' DoEvents lets the status bar repaint before the long write, since the save runs on the
        ' UI thread.
        UiStatusBar1.Panels.Item(1).Text = "Processing..."
        UiStatusBar1.Panels.Item(0).ProgressBarValue = 0
        Application.DoEvents()

        If Me.A6150F01DataSet.HasChanges Then
            Using cnn As System.Data.Odbc.OdbcConnection = New System.Data.Odbc.OdbcConnection(ZenvoMex.Profiler.ODBCConnection)
                Dim cmd As OdbcCommand = New OdbcCommand
                Try
                    cnn.Open()
                    ' The same cmd carries this Serializable transaction through all three steps,
                    ' so every host write commits or is dropped together.
                    Transaction = cnn.BeginTransaction(IsolationLevel.Serializable)
                    cmd.Connection = cnn
                    cmd.Transaction = Transaction
                    'Lets put insert first since it could already exist in ALNETO
                    If Me.A6150F01DataSet.HasChanges(DataRowState.Added) Then
                        'we need to process each table add
                        Process_ODBC_Inserts(cmd)
                    End If
                    If Me.A6150F01DataSet.HasChanges(DataRowState.Modified) Then
                        ProcessChanges(cmd)
                    End If

                    If Me.A6150F01DataSet.HasChanges(DataRowState.Deleted) Then
                        ProcessALNETODeletes(cmd)
                    End If
                    ' Process_ODBC_Inserts catches its own per-row errors, so a bad added row does
                    ' not stop the commit. An exception escaping any step jumps to the Catch,
                    ' skips Commit, and the uncommitted transaction goes away with the connection.
                    Transaction.Commit()
                    ' The SQL mirror follows: adds the host took, then changes and deletes through UpdateA6150F01/DeleteA6150F01.
                    Process_SQL_AMS2_FAB_Insert()
                    ' Added rows are left out because Process_SQL_AMS2_FAB_Insert has just
                    ' inserted them. Only modified and deleted rows go through the adapter's
                    ' update and delete commands.
                    GetA6150F01TableAdapter.Update(Me.A6150F01DataSet.GetA6150F01.Select("", "", DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
                    ' Marks every row unchanged and drops deleted rows, so the next save sends
                    ' only later edits.
                    Me.A6150F01DataSet.AcceptChanges()
                    Console.WriteLine("Both records are written to database.")

                Catch e As Exception
                    MsgBox(e.Message)
                Finally
                    ' Transaction is still Nothing if Open or BeginTransaction failed.
                    If Transaction IsNot Nothing Then
                        Transaction.Dispose()
                        Transaction = Nothing
                    End If
                    If cmd IsNot Nothing Then
                        cmd.Dispose()
                        cmd = Nothing
                    End If
                End Try
            End Using
            Try
                ' Splits 100 over the changed rows and then by 4, e.g. 5 changed rows give 100 / 5
                ' / 4 = 5. With no pending changes, GetChanges returns Nothing, the Rows lookup
                ' throws and the value falls back to 1.
                ProgressValue = 100 / Me.A6150F01DataSet.Tables(0).GetChanges.Rows.Count / 4
            Catch er As Exception
                ProgressValue = 1
            End Try
        End If
        ' Runs whether or not anything was written.
        UiStatusBar1.Panels.Item(0).Visible = False
        UiStatusBar1.Panels.Item(1).Text = "Finished Processing"

    End Sub


    Private Sub Process_ODBC_Inserts(ByVal Command As OdbcCommand)
        Const WhoAmI = "Process_ODBC_Inserts"

        If Me.A6150F01DataSet.HasChanges(DataRowState.Added) Then
            UiStatusBar1.Panels.Item(1).Text = "Processing Adding..."
            Application.DoEvents()
            Dim row As DataRow
            ' Each row gets its FAB insert and then its table 86 insert. If the FAB insert fails,
            ' that row's table insert is skipped and the loop goes on. A row whose host inserts fail
            ' keeps the error in RowError, so Process_SQL_AMS2_FAB_Insert does not mirror it.
            For Each row In Me.A6150F01DataSet.GetA6150F01.Select("", "", DataViewRowState.Added)
                ' Clears an error left by an earlier failed save, so a row that succeeds this time
                ' is mirrored.
                row.ClearErrors()
                Try

                    ' Building the text also assigns this row's RecordLoc and House, taking one
                    ' counter value even if the insert below fails.
                    Command.CommandText = CreateODBCAMS2_FAB_Insert(row)
                    Command.Parameters.Clear()
                    AddAMS2_FAB_Parameters(Command, row)
                    Application.DoEvents()
                    Command.ExecuteNonQuery()
                    Application.DoEvents()
                    ' UpdateProgress runs twice for a row that gets past the FAB insert and once
                    ' for a row that fails there.
                    UpdateProgress()
                    INSERT_AMS2_TABLE(Command, row, "86")

                    Application.DoEvents()
                Catch er As Exception
                    row.RowError = er.Message
                    MsgBox(er.Message)
                End Try
                UpdateProgress()

            Next
            ' Leaves the shared command without parameters for ProcessChanges and the delete step,
            ' which reuse it.
            Command.Parameters.Clear()
        End If
    End Sub

    Private Function CreateODBCAMS2_FAB_Insert(ByVal row As DataRow) As String
        Const WhoAmI = "CreateODBCAMS2_FAB_Insert"
        Dim RecLocStr As String
        ' A new row has no record location yet: the next one of the counter, a sign and 19 digits,
        ' e.g. "+0000000000000000042". Val turns it back into 42.
        RecLocStr = GetAMS2NextRecordLoc()
        ALNETO_Rec_Loc = Val(RecLocStr)
        ' The row keeps its host record and house, so a change or delete later in this session finds it.
        row(Me.A6150F01DataSet.GetA6150F01.RecordLocColumn) = ALNETO_Rec_Loc
        ' House is characters 3 and 4 of CurrentCatalog, the same value written as the literal
        ' below. Costs and the conversion factor are multiplied by 100 and formatted as a plus
        ' sign and nine digits, e.g. 2.5 gives "+000000250". Standard cost goes in quoted as text;
        ' the other two go in unquoted. [GROUP] is bracketed because GROUP is an SQL keyword.
        row(Me.A6150F01DataSet.GetA6150F01.HouseColumn) = CurrentCatalog.Substring(2, 2)
        ' ODBC parameters are positional. The 16 ? marks take values in exactly the order
        ' AddAMS2_FAB_Parameters adds them, so change both together.
        Return " INSERT INTO AMS2.FAB" & _
                     " (HOUSE, FABRIC_CLR, FAB_DESCR, MILL_NO, PATTERN, FAB_UN_MEAS, FAB_COST, FAB_SOLD, FAB_CUT," & _
                     " FAB_TREND_1, FAB_TREND_2, FAB_TREND_3, FAB_TREND_4, FAB_PLAN, [GROUP], LOCATION, FABRIC, SEASON, LEAD_TIME," & _
                     " FAB_OP_INVEN, FAB_ACT_INVEN, CONV_FACTOR, PO_PURCH_TOTAL, RESTART_FLAG, STD_COST, DIVISION, FAB_TYPE, STATUS," & _
                     " DAMAGED_GOODS, WIDTH, CONTENT, ORIGIN, FAB_ISSUED, VENDOR_ITEM, FAB_TRAN_IN, FAB_TRAN_OUT, FILLER20," & _
                     "RECORD_LOC ) VALUES ('" & CurrentCatalog.Substring(2, 2) & "'," & _
                     " ?," & _
                     " ?," & _
                     " ?, " & _
                     " ?," & _
                     " ?, " & _
                     " " & Format(row(Me.A6150F01DataSet.GetA6150F01.ActualCostColumn) * 100, "+00000000#") & ", " & _
                     " 0, " & _
                     " 0, " & _
                     " 0, " & _
                     " 0, " & _
                     " 0, " & _
                     " 0," & _
                     " 0, " & _
                     " ?," & _
                     " ?, " & _
                     " ?, " & _
                     " ?, " & _
                     " ?, " & _
                     " 0, " & _
                     " 0," & _
                     " " & Format(row(Me.A6150F01DataSet.GetA6150F01.ConversionFactorColumn) * 100, "+00000000#") & ", " & _
                     " 0," & _
                     " ' ', " & _
                     " '" & Format(row(Me.A6150F01DataSet.GetA6150F01.StandardCostColumn) * 100, "+00000000#") & "', " & _
                     " ?," & _
                     " ?, " & _
                     " ?, " & _
                     " 0, " & _
                     " ?, " & _
                     " ?, " & _
                     " ?, " & _
                     " 0," & _
                     " ' '," & _
                     " 0," & _
                     " 0," & _
                     " ' '," & _
                     " '" & RecLocStr & "')"

    End Function

    Private Sub AddAMS2_FAB_Parameters(ByVal command As OdbcCommand, ByVal row As DataRow)
        With Me.A6150F01DataSet.GetA6150F01
            ' FABRIC_CLR is material followed by color with nulls as "", e.g. "AB12" and "RED"
            ' give "AB12RED"; the FABRIC column later gets the material alone.
            AddTextParameter(command, TextOf(row(.MaterialColumn)) & TextOf(row(.ColorColumn)))
            ' Every value is sent as VarChar text whatever its column type, so lead time and width
            ' reach the host as their ToString form.
            AddTextParameter(command, row(.DescriptionColumn))
            AddTextParameter(command, row(.VendorColumn))
            AddTextParameter(command, row(.PatternColumn))
            AddTextParameter(command, row(.UnitOfMeasureColumn))
            AddTextParameter(command, row(.GroupColumn))
            AddTextParameter(command, row(.LocationColumn))
            AddTextParameter(command, row(.MaterialColumn))
            AddTextParameter(command, row(.SeasonColumn))
            AddTextParameter(command, row(.LeadTimeColumn))
            AddTextParameter(command, row(.DivisionColumn))
            AddTextParameter(command, row(.TypeColumn))
            AddTextParameter(command, row(.StatusColumn))
            AddTextParameter(command, row(.WidthColumn))
            AddTextParameter(command, row(.ContentColumn))
            AddTextParameter(command, row(.OriginColumn))
        End With
    End Sub

    Private Function TextOf(ByVal value As Object) As String
        ' Nothing and DBNull both become "", so a missing column value is sent as an empty string
        ' instead of failing.
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return value.ToString()
    End Function

    Private Sub AddTextParameter(ByVal command As OdbcCommand, ByVal value As Object)
        ' The ODBC provider ignores the name; only the order of the Add calls binds each value to
        ' its ? mark.
        command.Parameters.Add("?", OdbcType.VarChar).Value = TextOf(value)
    End Sub

    Private Sub INSERT_AMS2_TABLE(ByVal command As OdbcCommand, ByVal row As DataRow, ByVal Table_no As String)
        Const WhoAmI = "INSERT_AMS2_TABLE"

        UiStatusBar1.Panels.Item(1).Text = "Processing Adding Table " & Table_no.Trim() & "..."
        Application.DoEvents()

        Dim RecLocStr As String
        ' The table row gets its own record location, a second counter value after the FAB row's.
        RecLocStr = GetAMS2NextRecordLoc()
        AMS2_Rec_Loc = Val(RecLocStr)

        With A6150F01DataSet.GetA6150F01
            command.CommandText = _
                                   " INSERT INTO AMS2.TABLE (HOUSE,TABLE_NO,TABLE_KEY,LITERAL,RECORD_LOC)" & _
                                   " VALUES ('" & CurrentCatalog.Substring(2, 2) & "'," & _
                                     " '" & Table_no.Trim() & "'," & _
                                     " ?," & _
                                     " ?," & _
                                     " '" & RecLocStr & "')"
            command.Parameters.Clear()
            ' TABLE_KEY is the untrimmed table number followed by material and color, e.g. "86" +
            ' "AB12" + "RED" = "86AB12RED"; LITERAL is the long description.
            AddTextParameter(command, Table_no & TextOf(row(.MaterialColumn)) & TextOf(row(.ColorColumn)))
            AddTextParameter(command, row(.LongDescriptionColumn))
        End With
        Application.DoEvents()
        Try
            command.ExecuteNonQuery()
        Finally
            ' Parameters are cleared even when the insert throws. The exception still reaches
            ' Process_ODBC_Inserts, which records it on the row, although that row's FAB insert
            ' has already run inside the transaction.
            command.Parameters.Clear()
        End Try
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Called after the ODBC transaction commits. It adds one row per added record that the host took
    ''' (no RowError) through the adapter connection set up by the last GetData. A failed row is
    ''' reported and skipped.
    ''' </summary>
    Private Sub Process_SQL_AMS2_FAB_Insert()
        Const WhoAmI = "Process_SQL_AMS2_FAB_Insert"

        If Me.A6150F01DataSet.HasChanges(DataRowState.Added) Then

            Dim row As DataRow
            For Each row In Me.A6150F01DataSet.GetA6150F01.Select("", "", DataViewRowState.Added)
                If row.HasErrors Then Continue For

                Try
                    ' House here is CurrentCatalog from the third character to the end, not the
                    ' two characters the host writes use. RecordLoc carries the value
                    ' CreateODBCAMS2_FAB_Insert stored, which ties the mirror row to its host
                    ' record.
                    GetA6150F01TableAdapter.Insert(CurrentCatalog.Substring(2), row(Me.A6150F01DataSet.GetA6150F01.MaterialColumn), row(Me.A6150F01DataSet.GetA6150F01.ColorColumn), row(Me.A6150F01DataSet.GetA6150F01.LocationColumn), row(Me.A6150F01DataSet.GetA6150F01.WidthColumn), row(Me.A6150F01DataSet.GetA6150F01.UnitOfMeasureColumn), row(Me.A6150F01DataSet.GetA6150F01.ConversionFactorColumn), row(Me.A6150F01DataSet.GetA6150F01.LeadTimeColumn), row(Me.A6150F01DataSet.GetA6150F01.StandardCostColumn), row(Me.A6150F01DataSet.GetA6150F01.ActualCostColumn), row(Me.A6150F01DataSet.GetA6150F01.StatusColumn), row(Me.A6150F01DataSet.GetA6150F01.LongDescriptionColumn), row(Me.A6150F01DataSet.GetA6150F01.DescriptionColumn), row(Me.A6150F01DataSet.GetA6150F01.PatternColumn), row(Me.A6150F01DataSet.GetA6150F01.VendorColumn), row(Me.A6150F01DataSet.GetA6150F01.OriginColumn), row(Me.A6150F01DataSet.GetA6150F01.SeasonColumn), row(Me.A6150F01DataSet.GetA6150F01.DivisionColumn), row(Me.A6150F01DataSet.GetA6150F01.TypeColumn), row(Me.A6150F01DataSet.GetA6150F01.GroupColumn), row(Me.A6150F01DataSet.GetA6150F01.ContentColumn), row(Me.A6150F01DataSet.GetA6150F01.CareColumn), row(Me.A6150F01DataSet.GetA6150F01.FlameResColumn), row(Me.A6150F01DataSet.GetA6150F01.VendorItemColumn), row(Me.A6150F01DataSet.GetA6150F01.RecordLocColumn))
                Catch er As Exception
                    MsgBox(er.Message)
                End Try

            Next
        End If
    End Sub

End Class
