Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports ZenvoMex.Profiler
Imports System.Xml

''' <summary>
''' Edits one code table at a time in a grid, loading it from SQL Server through a stored procedure
''' and saving every change to both the SQL Server table AMS2_TABLE and the ODBC table AMS2.TABLE.
''' Showing the form loads the table list from an embedded XML resource and starts a background
''' worker that opens the ODBC connection; the table selector command is enabled only after it
''' connects, and the form closes if it cannot. The Save command runs ProcessTable, which writes
''' added, then modified, then deleted rows, each row going to ODBC first and to SQL only if ODBC
''' reported no error. New record locations come from a counter row in the SQL table
''' AMS2_RECORD-LOC, sent to ODBC as a plus sign and 19 digits and stored as a number in SQL. After
''' a save that is not cut short during inserts, the grid is reloaded from SQL, so skipped or
''' refused edits are dropped.
''' </summary>
Public Class FormTable

    ''' <summary>
    ''' Tablekey holds the last key given to GetTableKey; TableNO is the table currently loaded,
    ''' compared after Trim against "03" and other table numbers to choose SQL text and column
    ''' layouts.
    ''' </summary>
    Private Tablekey, TableNO As String
    ''' <summary>
    ''' AMS2_Rec_loc is the numeric form of the last location fetched for an insert; DirectLoc holds
    ''' the counter value read and incremented by GetODBCNextRecordLoc.
    ''' </summary>
    Private AMS2_Rec_loc, DirectLoc As Integer
    ''' <summary>
    ''' Last location from GetAMS2NextRecordLoc in its sign-plus-19-digit text form; an empty string
    ''' means the counter could not be read.
    ''' </summary>
    Private Record_Loc As String
    ''' <summary>
    ''' Grid data for the current table; GetTable replaces it on every load and ProcessTable reads
    ''' its pending changes from Tables(0).
    ''' </summary>
    Private DTSTable As New DataSet
    ''' <summary>
    ''' Shared SQL helper: each write sets SQLStatement and then calls DBupdate, so whatever
    ''' statement was set last before DBupdate is the one executed.
    ''' </summary>
    Private RBSSQL As New SyleVio.SQL(SyleVio.SQL.DatabaseType.SQL)
    ''' <summary>
    ''' ODBC link opened by the background worker and closed when the form closes; its _Error text
    ''' is checked after each DBupdate to decide whether to carry on.
    ''' </summary>
    Private RBSODBC As New SyleVio.ODBC
    Private PROFILE As New ZenvoMex.Profiler
    ''' <summary>
    ''' Shared row index used as the loop counter by the insert, change and delete loops; after the
    ''' insert loop stops early, ProcessTable reads it as the number of added rows already written.
    ''' </summary>
    Private r As Integer
    Private ODBCConnected As Boolean

    ''' <summary>
    ''' Raised after ProcessTable finishes a save, just before the table is cleared and reloaded;
    ''' not raised when the insert step returns early.
    ''' </summary>
    Public Event TableUpdated()

#Region "Property Loader"

    ''' <summary>
    ''' Setting a table number of two or more characters stores it and reloads the grid from SQL;
    ''' shorter values are ignored and the current table stays loaded.
    ''' </summary>
    Public Property GetTableNO() As String
        Get
            Return TableNO
        End Get
        Set(ByVal Value As String)
            If Value.Length > 1 Then
                TableNO = Value
                GetTable(TableNO)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Storing a key positions the grid on a row whose first column begins with the trimmed key; a
    ''' blank key or an empty grid only stores the value.
    ''' </summary>
    Public Property GetTableKey() As String
        Get
            Return Tablekey
        End Get
        Set(ByVal Value As String)
            Tablekey = Value
            'Need to loop into row and get the description
            If Value > " " Then
                If GridEXInfo.RecordCount > 0 Then
                    GridEXInfo.MoveFirst()
                    ' MoveFirst runs first so the search starts from the top row rather than
                    ' wherever the cursor was left.
                    GridEXInfo.Find(GridEXInfo.RootTable.Columns(0), ConditionOperator.BeginsWith, Value.Trim, -1, 1)
                End If
            End If
        End Set
    End Property

#End Region

#Region "Procedures"

    ''' <summary>
    ''' Runs on the worker thread. HPODBCType picks either a DSN named after the trimmed current
    ''' company or a driver string listing the databases, host address, port 30006 and sign-on
    ''' settings; any other type value leaves ConnectHP uncalled.
    ''' </summary>
    Private Sub ConnectOdbc()
        'Connects to the specific Tran table on the HP300
        Select Case HPODBCType
            Case "ODBCse"
                RBSODBC.ConnectionString = "DSN=AMS2000" & CurrentCompany.Trim & ";"
                RBSODBC.ConnectHP()
            Case "Minisoft"
                RBSODBC.ConnectionString = "DRIVER=HP3000 Data Access Driver;2DriverTable=;Database0=AMS2,TWO,N,4;Database1=AMSAUX,TWO,N,4;Database2=NABASE.PUB,TWO,N,4;Database3=EDI,TWO,N,4;Database4=EDP,TWO,N,4;Database5=DALREREL,TWO,N,4;2HostTable=;Server=" & _
                HPIPAddress & ";Server Port=30006;Jobname=MSJOB;User=" & _
                HPUser & ";User Password=" & _
                HPUserPass & " ;Group=" & _
                HPGroup & ";Group Password=" & _
                HPGroupPass & ";Account=" & _
                HPAccount & ";Account Password=" & _
                HPAccountPass
                RBSODBC.ConnectHP()
        End Select
    End Sub

    ''' <summary>
    ''' Called when the worker completes successfully; DoEvents repaints the status text at once.
    ''' </summary>
    Private Sub ConnectedToOdbc()
        CommandTableNo1.Enabled = Janus.Windows.UI.InheritableBoolean.True
        UiStatusBar1.Panels(1).Text = "Connected.Please select a table to edit."
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reports the failure and closes the form, since nothing can be saved without the ODBC link.
    ''' </summary>
    Private Sub CantConnectToODBC()
        MsgBox("Could not connect to HP3000." & vbLf & _
       "Make sure the ODBC listener is running." & vbLf & _
       "If not sure then contact Northwind Software. ", MsgBoxStyle.Critical, "ODBC Connection Problem")
        BackgroundWorkerODBC.CancelAsync()
        Close()
    End Sub

    'Table Maintenance
    Private Sub ProcessTable()    'Called from Command Save 
        ' Saves the grid in three passes, inserts, then updates, then deletes, only when DTSTable
        ' has changes; with nothing changed it still raises TableUpdated and reloads the table.
        Dim progressvalue As Integer
        Dim tmpTABLE As DataTable
        Dim shouldReturn As Boolean

        'Save DataSet to HP
        UiStatusBar1.Panels(1).Text = "Processing..."
        UiStatusBar1.Panels(0).ProgressBarValue = 0
        ' UpdateData commits the row being edited into the DataSet, otherwise HasChanges would not
        ' see it.
        GridEXInfo.UpdateData() 'Refelect data in grid to dataview
        Application.DoEvents()

        If DTSTable.HasChanges Then
            UiStatusBar1.Panels(0).Visible = True

            'Make a ODBC connection to the HP3000 
            If RBSODBC.Connected = False Then
                ' Saving needs the link opened by the background worker; without it the form
                ' closes and the pending changes are lost.
                MsgBox("Can't connect to the application server HP3000." & vbLf & _
                       " The ODBC listener does not appear to be running." & vbLf & _
                       " If not sure, please contact Northwind Software with this message.", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If
            ' The SQL writes in all three passes use these settings.
            RBSSQL.ConnectionString = SQLConnection
            RBSSQL.flag = "SQL"

            'Calculates progressbar increment
            Try
                ' Per-row step for the progress bar: with 3 changed rows, 100/3 is stored as 33.
                ' If the calculation throws, the step falls back to 1.
                progressvalue = 100 / DTSTable.Tables(0).GetChanges.Rows.Count
            Catch ex As System.Exception
                progressvalue = 1
            End Try

            'Processing inserts
            If DTSTable.HasChanges(DataRowState.Added) Then
                ' On an early return the first r added rows are already in both databases;
                ' accepting them marks them unchanged so a later save does not insert them again.
                ProcessTableInserts(tmpTABLE, progressvalue, shouldReturn)
                If shouldReturn Then
                    'Rows already written to both databases are no longer pending
                    Dim accepted As Integer = 0
                    For Each addedRow As DataRow In DTSTable.Tables(0).Rows
                        If accepted < r AndAlso addedRow.RowState = DataRowState.Added Then
                            addedRow.AcceptChanges()
                            accepted += 1
                        End If
                    Next
                    ' Returns without reloading, so the failed row and any later added rows stay
                    ' pending in the grid.
                    Return
                End If
            End If

            'Processing changes
            If DTSTable.HasChanges(DataRowState.Modified) = True Then
                ' The returned copy is handed to the delete pass, which reassigns it before use.
                tmpTABLE = ProcessTableChanges(progressvalue)
            End If

            'Processing deletes
            If DTSTable.HasChanges(DataRowState.Deleted) = True Then
                ProccessTableDeletes(tmpTABLE, progressvalue)
            End If
        End If      'End of datset 

        UiStatusBar1.Panels(0).Visible = False
        RaiseEvent TableUpdated()
        ' Clearing and reloading drops any change that was skipped, refused or failed above, so
        ' the grid shows what SQL now holds.
        DTSTable.Clear()
        GetTable(TableNO)
        UiStatusBar1.Panels(1).Text = "Finished Processing"

    End Sub

    ''' <summary>
    ''' Writes each added row to ODBC and then SQL under a fresh record location; shouldReturn is
    ''' set, and the loop stops at that row, when the counter cannot be read or ODBC reports an
    ''' error.
    ''' </summary>
    Private Sub ProcessTableInserts(ByRef tmpTABLE As DataTable, ByVal progressvalue As Integer, ByRef shouldReturn As Boolean)
        shouldReturn = False
        tmpTABLE = DTSTable.Tables(0).GetChanges(DataRowState.Added)
        ' Uses the shared field r, so ProcessTable can tell how many rows were written before a
        ' stop.
        For r = 0 To tmpTABLE.Rows.Count - 1
            'Increment Progress Bar
            If (UiStatusBar1.Panels(0).ProgressBarValue + progressvalue) < 100 Then
                UiStatusBar1.Panels(0).ProgressBarValue += progressvalue
            Else
                UiStatusBar1.Panels(0).ProgressBarValue = 0
            End If
            Application.DoEvents()

            ' Each inserted row takes a new location from the counter here, not the RECORD-LOC
            ' that AddRecord put in the row.
            Record_Loc = GetAMS2NextRecordLoc()          'Refelects on the AMS2_RECORD-LOC table in MS SQL
            If Record_Loc = "" Then
                shouldReturn = True
                Return
            End If
            ' Val drops the sign and leading zeros, so "+0000000000000000042" becomes 42.
            AMS2_Rec_loc = Val(Record_Loc)  'sets record loc to Integer

            'ODBC and MS SQL PROCESSING BOTH
            Dim TABLECASE As String
            TABLECASE = TableNO.Trim
            Select Case TABLECASE

                ' Terms table: LITERAL is the value padded or cut to 10 characters with columns 2
                ' to 5 appended; with the grid masks of 4, 1, 3 and 2 digits a full literal is 20
                ' characters. TABLE-KEY is the table number followed by the code, so table 03 and
                ' code N3 give 03N3, and HOUSE is the third and fourth characters of
                ' CurrentCatalog.
                Case "03"
                    RBSSQL.SQLStatement = " INSERT INTO AMS2_TABLE" & _
                                " ([HOUSE], [TABLE-NO], [TABLE-KEY], [LITERAL], [RECORD-LOC])" & _
                                " VALUES ( '" & CurrentCatalog.Substring(2, 2) & "', " & _
                                " '" & TableNO & " '," & _
                                " '" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                " '" & LSet(padQuotes(tmpTABLE.Rows(r).Item(1).ToString), 10) & _
                                padQuotes(tmpTABLE.Rows(r).Item(2).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(3).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(4).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(5).ToString) & "', " & _
                                " " & Val(Record_Loc) & ")"

                    ' The ODBC copy uses underscore column names and stores RECORD_LOC as the
                    ' quoted padded text, while the SQL statement stores it as a number.
                    RBSODBC.SQLStatement = " INSERT INTO AMS2.TABLE (HOUSE, TABLE_NO, TABLE_KEY, LITERAL, RECORD_LOC)" & _
                                    " VALUES  ('" & CurrentCatalog.Substring(2, 2) & "', " & _
                                    " '" & TableNO & " '," & _
                                    " '" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                    " '" & LSet(padQuotes(tmpTABLE.Rows(r).Item(1).ToString), 10) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(2).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(3).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(4).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(5).ToString) & "'," & _
                                    " '" & Record_Loc & "')"
                ' Other tables store column 1 alone as LITERAL, without padding.
                Case Else                               'ALL other tables with TABLE_LITERAL no longer used

                    RBSSQL.SQLStatement = " INSERT INTO AMS2_TABLE" & _
                               " ([HOUSE], [TABLE-NO], [TABLE-KEY], [LITERAL], [RECORD-LOC])" & _
                               " VALUES ( '" & CurrentCatalog.Substring(2, 2) & "', " & _
                               " '" & TableNO & " '," & _
                               " '" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                               " '" & padQuotes(tmpTABLE.Rows(r).Item(1).ToString) & "', " & _
                               " " & Val(Record_Loc) & ")"

                    RBSODBC.SQLStatement = " INSERT INTO AMS2.TABLE (HOUSE, TABLE_NO, TABLE_KEY, LITERAL, RECORD_LOC)" & _
                    " VALUES  ('" & CurrentCatalog.Substring(2, 2) & "', " & _
                    " '" & TableNO & " '," & _
                    " '" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                    " '" & padQuotes(tmpTABLE.Rows(r).Item(1).ToString) & "'," & _
                    " '" & Record_Loc & "')"
            End Select
            'Update AMS2 ODBC
            RBSODBC.DBupdate(RBSODBC.SQLStatement)
            ' A non-blank _Error means the ODBC write failed; returning before RBSSQL.DBupdate
            ' keeps SQL from getting a row that ODBC lacks.
            If RBSODBC._Error > " " Then
                MsgBox("There was the following ODBC error Adding a Record to HP3000." & vbLf & RBSODBC._Error, _
                    MsgBoxStyle.Critical, "A8110 Adding Record")
                shouldReturn = True
                Return
            End If
            'Update SQL
            RBSSQL.DBupdate()

        Next r

    End Sub

    ''' <summary>
    ''' Updates each modified row in both databases, matched by RECORD-LOC; if SQL has no row at
    ''' that location, the user may re-add it under a new location instead. Answering No, a failed
    ''' counter read or an ODBC error stops the loop, leaving the remaining modified rows unwritten.
    ''' </summary>
    Private Function ProcessTableChanges(ByVal progressvalue As Integer) As DataTable

        ' Always True, so the ElseIf below runs exactly when the row was found.
        Dim shouldexit As Boolean = True
        Dim tmpTABLE As DataTable
        tmpTABLE = DTSTable.Tables(0).GetChanges(DataRowState.Modified)
        For r = 0 To tmpTABLE.Rows.Count - 1

            'Increment Progress Bar
            If (UiStatusBar1.Panels(0).ProgressBarValue + progressvalue) < 100 Then
                UiStatusBar1.Panels(0).ProgressBarValue += progressvalue
            Else
                UiStatusBar1.Panels(0).ProgressBarValue = 0
            End If
            Application.DoEvents()

            ' RECORD-LOC goes in unquoted because the SQL table holds it as a number.
            RBSSQL.SQLStatement = "SELECT [TABLE-KEY] FROM AMS2_TABLE WHERE [RECORD-LOC]=" & tmpTABLE.Rows(r).Item("RECORD-LOC")
            Dim recordFound As Boolean = RBSSQL.dbFind
            If recordFound = False Then
                'Asksuser if they want to re add it
                If MsgBox("Table " & TableNO & "Record " & tmpTABLE.Rows(r).Item(0) & " does not Exist." & vbLf & "Would you like to re-add it?", _
                        MsgBoxStyle.YesNo, "A8110 Updating Record") = MsgBoxResult.No Then Exit For
                ' A re-added row gets a new location; the grid row keeps its old value until
                ' ProcessTable reloads the table.
                Record_Loc = GetAMS2NextRecordLoc()      'LOAD CURRENT INVOICE RECORD-KEY
                If Record_Loc = "" Then Exit For
                AMS2_Rec_loc = Val(Record_Loc)           'sets record loc to Integer

                Dim TABLECASE As String
                TABLECASE = TableNO.Trim
                Select Case TABLECASE
                    Case "03"
                        RBSSQL.SQLStatement = " INSERT INTO AMS2_TABLE" & _
                                " ([HOUSE], [TABLE-NO], [TABLE-KEY], [LITERAL], [RECORD-LOC])" & _
                                " VALUES ( '" & CurrentCatalog.Substring(2, 2) & "', " & _
                                " '" & TableNO & " '," & _
                                " '" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                " '" & LSet(padQuotes(tmpTABLE.Rows(r).Item(1).ToString), 10) & _
                                padQuotes(tmpTABLE.Rows(r).Item(2).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(3).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(4).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(5).ToString) & "', " & _
                                " " & Val(Record_Loc) & ")"
                        RBSODBC.SQLStatement = " INSERT INTO AMS2.TABLE (HOUSE, TABLE_NO, TABLE_KEY, LITERAL, RECORD_LOC)" & _
                                    " VALUES  ('" & CurrentCatalog.Substring(2, 2) & "', " & _
                                    " '" & TableNO & " '," & _
                                    " '" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                    " '" & LSet(padQuotes(tmpTABLE.Rows(r).Item(1).ToString), 10) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(2).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(3).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(4).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(5).ToString) & "'," & _
                                    " '" & Record_Loc & "')"
                    Case Else
                        RBSSQL.SQLStatement = " INSERT INTO AMS2_TABLE" & _
                                               " ([HOUSE], [TABLE-NO], [TABLE-KEY], [LITERAL], [RECORD-LOC]) " & _
                                               " VALUES ( '" & CurrentCatalog.Substring(2, 2) & "', " & _
                                               " '" & TableNO & " '," & _
                                               " '" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                               " '" & padQuotes(tmpTABLE.Rows(r).Item(1).ToString) & "', " & _
                                               " " & Val(Record_Loc) & " " & _
                                               " )"
                        RBSODBC.SQLStatement = " INSERT INTO AMS2.TABLE (HOUSE, TABLE_NO, TABLE_KEY, LITERAL, RECORD_LOC)" & _
                                    " VALUES  ('" & CurrentCatalog.Substring(2, 2) & "', " & _
                                    " '" & TableNO & " '," & _
                                    " '" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                    " '" & padQuotes(tmpTABLE.Rows(r).Item(1).ToString) & "'," & _
                                    " '" & Record_Loc & "') "
                End Select

            ElseIf recordFound = shouldexit Then

                Dim TABLECASE As String
                TABLECASE = TableNO.Trim
                Select Case TABLECASE

                    Case "03"

                        ' HOUSE comes from the row itself here, unlike inserts; RECORD-LOC is set
                        ' to its own value, so the key used in WHERE does not change.
                        RBSSQL.SQLStatement = " UPDATE AMS2_TABLE SET [HOUSE]='" & padQuotes(tmpTABLE.Rows(r).Item("HOUSE").ToString) & "', " & _
                                " [TABLE-NO]='" & TableNO & " '," & _
                                " [TABLE-KEY]='" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                " [LITERAL]='" & LSet(padQuotes(tmpTABLE.Rows(r).Item(1).ToString), 10) & _
                                padQuotes(tmpTABLE.Rows(r).Item(2).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(3).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(4).ToString) & _
                                padQuotes(tmpTABLE.Rows(r).Item(5).ToString) & "', " & _
                                " [RECORD-LOC]= " & tmpTABLE.Rows(r).Item("RECORD-LOC") & " " & _
                                " WHERE" & _
                                " [RECORD-LOC]= " & tmpTABLE.Rows(r).Item("RECORD-LOC")

                        ' ODBC matches on the padded text form: a location of 42 becomes
                        ' '+0000000000000000042', a plus sign and 19 digits.
                        RBSODBC.SQLStatement = " UPDATE AMS2.TABLE SET HOUSE='" & padQuotes(tmpTABLE.Rows(r).Item("HOUSE").ToString) & "', " & _
                                    " TABLE_NO='" & TableNO & " '," & _
                                    " TABLE_KEY='" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                    " LITERAL='" & LSet(padQuotes(tmpTABLE.Rows(r).Item(1).ToString), 10) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(2).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(3).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(4).ToString) & _
                                    padQuotes(tmpTABLE.Rows(r).Item(5).ToString) & "'," & _
                                    " RECORD_LOC='" & Format(tmpTABLE.Rows(r).Item("RECORD-LOC"), "+000000000000000000#") & "'" & _
                                    " WHERE" & _
                                    " RECORD_LOC='" & Format(tmpTABLE.Rows(r).Item("RECORD-LOC"), "+000000000000000000#") & "'"

                    Case Else

                        RBSSQL.SQLStatement = " UPDATE AMS2_TABLE SET [HOUSE]='" & padQuotes(tmpTABLE.Rows(r).Item("HOUSE").ToString) & "', " & _
                                " [TABLE-NO]='" & TableNO & " '," & _
                                " [TABLE-KEY]='" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                " [LITERAL]='" & padQuotes(tmpTABLE.Rows(r).Item(1).ToString) & "', " & _
                                " [RECORD-LOC]= " & tmpTABLE.Rows(r).Item("RECORD-LOC") & " " & _
                                " WHERE" & _
                                " [RECORD-LOC]= " & tmpTABLE.Rows(r).Item("RECORD-LOC")

                        RBSODBC.SQLStatement = " UPDATE AMS2.TABLE SET HOUSE='" & padQuotes(tmpTABLE.Rows(r).Item("HOUSE").ToString) & "', " & _
                                    " TABLE_NO='" & TableNO & " '," & _
                                    " TABLE_KEY='" & TableNO & padQuotes(tmpTABLE.Rows(r).Item(0).ToString) & "'," & _
                                    " LITERAL='" & padQuotes(tmpTABLE.Rows(r).Item(1).ToString) & "'," & _
                                    " RECORD_LOC='" & Format(tmpTABLE.Rows(r).Item("RECORD-LOC"), "+000000000000000000#") & "'" & _
                                    " WHERE" & _
                                    " RECORD_LOC='" & Format(tmpTABLE.Rows(r).Item("RECORD-LOC"), "+000000000000000000#") & "'"
                End Select
            End If
            'Update HP3000
            RBSODBC.DBupdate(RBSODBC.SQLStatement)
            ' Any error text stops the loop before the SQL write for this row, so SQL never runs
            ' ahead of ODBC.
            If RBSODBC._Error > "" Then
                MsgBox("There was the following error updating Table " & TableNO & "Record " & tmpTABLE.Rows(r).Item(0) & vbLf & RBSODBC._Error, _
                    MsgBoxStyle.Critical, "A8110 Updating Record")
                Exit For
            End If

            'Update SQL
            RBSSQL.DBupdate()
        Next r

        Return tmpTABLE
    End Function

    ''' <summary>
    ''' Deletes the rows removed in the grid from both databases, refusing any code still used
    ''' elsewhere; tmpTABLE is reassigned at once, so the argument passed in is not used.
    ''' </summary>
    Private Sub ProccessTableDeletes(ByVal tmpTABLE As DataTable, ByVal progressvalue As Integer)
        'Checks to see if the table value is used by any record, then deletes the record from SQL and the HP3000
        tmpTABLE = DTSTable.Tables(0).GetChanges(DataRowState.Deleted)
        If tmpTABLE.Rows.Count = 0 Then Exit Sub
        ' Deleted rows throw when their fields are read; rejecting changes on this copy brings
        ' their values back so Code and RECORD-LOC can be read, without touching DTSTable.
        tmpTABLE.RejectChanges()
        For r = 0 To tmpTABLE.Rows.Count - 1
            'Increment Progress Bar
            If (UiStatusBar1.Panels(0).ProgressBarValue + progressvalue) < 100 Then
                UiStatusBar1.Panels(0).ProgressBarValue += progressvalue
            Else
                UiStatusBar1.Panels(0).ProgressBarValue = 0
            End If
            Application.DoEvents()

            ' Only the table numbers listed below have an in-use check, terms against orders and
            ' the rest against fabric or style records by the named column; every other table
            ' deletes without one.
            Dim CheckInUse As Boolean = True
            Dim TABLECASE As String
            TABLECASE = TableNO.Trim
            Select Case TABLECASE
                Case "03"
                    RBSSQL.SQLStatement = "SELECT [TERMS] FROM AMS2_ORDERS WHERE [TERMS]='" & padQuotes(tmpTABLE.Rows(r).Item("Code").ToString) & "'"
                Case "25"
                    RBSSQL.SQLStatement = "SELECT [GROUP] FROM AMS2_FAB WHERE [GROUP]='" & padQuotes(tmpTABLE.Rows(r).Item("Code").ToString) & "'"
                Case "95"
                    RBSSQL.SQLStatement = "SELECT [DIVISION] FROM AMS2_STYLES WHERE [DIVISION]='" & padQuotes(tmpTABLE.Rows(r).Item("Code").ToString) & "'"
                Case "96"
                    RBSSQL.SQLStatement = "SELECT [SEASON] FROM AMS2_STYLES WHERE [SEASON]='" & padQuotes(tmpTABLE.Rows(r).Item("Code").ToString) & "'"
                Case "98"
                    RBSSQL.SQLStatement = "SELECT [CONTENT] FROM AMS2_FAB WHERE [CONTENT]='" & padQuotes(tmpTABLE.Rows(r).Item("Code").ToString) & "'"
                Case "FO"
                    RBSSQL.SQLStatement = "SELECT [ORIGIN] FROM AMS2_FAB WHERE [ORIGIN]='" & padQuotes(tmpTABLE.Rows(r).Item("Code").ToString) & "'"
                Case "FT"
                    RBSSQL.SQLStatement = "SELECT [CATEGORY] FROM AMS2_STYLES WHERE [CATEGORY]='" & padQuotes(tmpTABLE.Rows(r).Item("Code").ToString) & "'"
                Case Else
                    CheckInUse = False
            End Select

            If CheckInUse Then
                Dim ExistsCheck As Boolean
                ExistsCheck = RBSSQL.dbFind
                If ExistsCheck = True Then

                    MsgBox("Table " & TableNO.Trim & " record " & tmpTABLE.Rows(r).Item("Code") & " Can not be deleted because records exist that use this value!", _
                     MsgBoxStyle.Critical, "A8110 Record Delete")
                    ' The refused row is left in neither database's delete, and after ProcessTable
                    ' reloads from SQL it reappears in the grid.
                    Continue For
                End If
            End If

            ' SQL matches on the numeric location, ODBC on the same value formatted as a plus sign
            ' and 19 digits.
            RBSSQL.SQLStatement = " DELETE FROM AMS2_TABLE WHERE [RECORD-LOC]= " & tmpTABLE.Rows(r).Item("RECORD-LOC")
            RBSODBC.SQLStatement = " DELETE FROM AMS2.TABLE WHERE RECORD_LOC='" & Format(tmpTABLE.Rows(r).Item("RECORD-LOC"), "+000000000000000000#") & "'"
            'Update HP3000
            RBSODBC.DBupdate(RBSODBC.SQLStatement)
            If RBSODBC._Error > "" Then
                MsgBox("There was the following error deleting Table " & TableNO & "Record " & tmpTABLE.Rows(r).Item(0) & vbLf & RBSODBC._Error, _
                    MsgBoxStyle.Critical, "A8110 Updating Record")
                Exit For
            End If

            'Update SQL
            RBSSQL.DBupdate()

        Next r
    End Sub


#End Region

#Region "ShowA8110"

    ''' <summary>
    ''' Shows the form with the table list and starts the ODBC connection in the background; table
    ''' selection stays disabled until ConnectedToOdbc runs.
    ''' </summary>
    Public Sub ShowA8110()

        UiStatusBar1.Panels(1).Text = "Connecting...Please wait!"
        Me.Show()
        GetTableList()
        BackgroundWorkerODBC.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Same, but loads the given table from SQL straight away, before the ODBC result is known;
    ''' saving still needs that connection.
    ''' </summary>
    Public Sub ShowA8110(ByVal TableNumber As String)
        UiStatusBar1.Panels(1).Text = "Connecting...Please wait!"
        Me.Show()
        GetTableList()
        TableNO = TableNumber
        GetTable(TableNO)
        BackgroundWorkerODBC.RunWorkerAsync()
    End Sub


    ''' <summary>
    ''' Writes the embedded Table XML resource to the startup folder and reads it back as the
    ''' combo's source; the combo shows Description and returns TableNo as its value.
    ''' </summary>
    Private Sub GetTableList()
        Dim INIDATA As New DataSet
        Dim RPath As String
        Dim APPpath As String

        APPpath = Application.StartupPath
        RPath = System.IO.Directory.GetParent(APPpath).ToString
        SaveXMLFileforRefelection("Table")
        INIDATA.ReadXml(APPpath & "\TABLE.XML")
        ComboTableNo.SetDataBinding(INIDATA, "AMS2_Table")
        ComboTableNo.DropDownList.RetrieveStructure()
        ComboTableNo.DropDownList.AutoSizeColumns()
        ComboTableNo.DisplayMember = "Description"
        ComboTableNo.ValueMember = "TableNo"
        ComboTableNo.DropDownList.Columns(0).Caption = "No."
        ComboTableNo.DropDownList.Columns(0).Width = 50
        ComboTableNo.DropDownList.Columns(1).Width = 150
    End Sub

    ''' <summary>
    ''' Before switching tables, pending edits are offered for saving: Cancel restores the previous
    ''' table number, Yes saves and then reapplies the chosen number, and No falls through to load
    ''' the new table, dropping the edits.
    ''' </summary>
    Private Sub ComboTableNo_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboTableNo.ValueChanged
        GridEXInfo.UpdateData()
        If DTSTable.HasChanges Then
            Dim newTableNo As Object = sender.Value
            Select Case MsgBox("The current Table has changes. Do you want to update?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Cancel
                    ' The handler is detached while restoring the value so the change back does
                    ' not prompt again.
                    RemoveHandler ComboTableNo.ValueChanged, AddressOf ComboTableNo_ValueChanged
                    ComboTableNo.Value = TableNO
                    AddHandler ComboTableNo.ValueChanged, AddressOf ComboTableNo_ValueChanged
                    Exit Sub
                Case MsgBoxResult.Yes
                    ProcessTable()
                    ' Changes still pending mean the insert step stopped early, so the switch is
                    ' abandoned to keep those rows.
                    If DTSTable.HasChanges Then Exit Sub
                    ' ProcessTable's reload sets the combo back to the current table, so assigning
                    ' the chosen number again re-enters this handler with nothing pending and
                    ' loads it.
                    ComboTableNo.Value = newTableNo
                    Exit Sub
            End Select
        End If
        ' Values of one character or less are ignored, as in the GetTableNO setter.
        If sender.Value.length > 1 Then
            sender.SelectAll()
            GetTableNO = sender.VALUE
            UiStatusBar1.Panels(1).Text = "Table " & TableNO & "-" & sender.text
        End If

    End Sub

    ''' <summary>
    ''' Loads a table through the GetTABLE stored procedure, unlocks its editable columns, binds it
    ''' to the grid and sets column rules for the terms table 03 or for all others.
    ''' </summary>
    Private Sub GetTable(ByVal TableNumber As String)

        GridEXInfo.ClearStructure()
        DTSTable = New DataSet
        DTSTable = RBSSQL.dbget("EXEC GetTABLE '" & TableNumber.Trim & "'", SQLConnection, System.Data.CommandType.Text)
        ' Each new DataRow draws a location from the counter at once, so the counter advances even
        ' for rows that are never saved.
        AddHandler DTSTable.Tables(0).TableNewRow, AddressOf AddRecord
        DTSTable.Tables(0).Columns(0).ReadOnly = False
        DTSTable.Tables(0).Columns(1).ReadOnly = False
        ' Only the terms table has columns 2 to 5, which feed its literal.
        If TableNumber.Trim = "03" Then
            DTSTable.Tables(0).Columns(2).ReadOnly = False
            DTSTable.Tables(0).Columns(3).ReadOnly = False
            DTSTable.Tables(0).Columns(4).ReadOnly = False
            DTSTable.Tables(0).Columns(5).ReadOnly = False
        End If
        ' New rows leave HOUSE empty; inserts take HOUSE from CurrentCatalog instead.
        DTSTable.Tables(0).Columns.Item("HOUSE").AllowDBNull = True
        GridEXInfo.SetDataBinding(DTSTable, "TABLE")
        GridEXInfo.RetrieveStructure()

        GridEXInfo.Tables(0).Columns(0).Width = 50

        Select Case TableNumber.Trim

            Case "03"                         'Terms table needs special config.
                ' These lengths match the save code: a 10-character value fits the LSet padding of
                ' the terms literal.
                GridEXInfo.Tables(0).Columns("CODE").MaxLength = 2
                GridEXInfo.Tables(0).Columns("VALUE").MaxLength = 10
                GridEXInfo.Tables(0).Columns(2).EditType = EditType.TextBox
                GridEXInfo.Tables(0).Columns(2).InputMask = "0000"
                GridEXInfo.Tables(0).Columns(2).FormatMode = FormatMode.UserDefined
                GridEXInfo.Tables(0).Columns(2).FormatString = "####"
                GridEXInfo.Tables(0).Columns(3).EditType = EditType.TextBox
                GridEXInfo.Tables(0).Columns(3).InputMask = "0"
                GridEXInfo.Tables(0).Columns(3).FormatMode = FormatMode.UserDefined
                GridEXInfo.Tables(0).Columns(3).FormatString = "#"
                GridEXInfo.Tables(0).Columns(4).EditType = EditType.TextBox
                GridEXInfo.Tables(0).Columns(4).FormatString = "###"
                GridEXInfo.Tables(0).Columns(4).InputMask = "000"
                GridEXInfo.Tables(0).Columns(4).FormatMode = FormatMode.UserDefined
                GridEXInfo.Tables(0).Columns(5).EditType = EditType.TextBox
                GridEXInfo.Tables(0).Columns(5).FormatString = "##"
                GridEXInfo.Tables(0).Columns(5).InputMask = "00"
                GridEXInfo.Tables(0).Columns(5).FormatMode = FormatMode.UserDefined
            Case Else                               'All other tables
                GridEXInfo.Tables(0).Columns("CODE").MaxLength = 16
                GridEXInfo.Tables(0).Columns("VALUE").MaxLength = 30
        End Select
        GridEXInfo.Tables(0).Columns(0).ColumnType = ColumnType.Text
        GridEXInfo.Tables(0).Columns(1).ColumnType = ColumnType.Text

        ' RECORD-LOC and HOUSE are hidden but stay bound, since updates and deletes read them.
        GridEXInfo.Tables(0).Columns("RECORD-LOC").Visible = False
        GridEXInfo.Tables(0).Columns("HOUSE").Visible = False
        ' Rebuilds the table list and reselects the current number in the combo.
        GetTableList()
        ComboTableNo.Value = TableNO
        CommandCancel1.Enabled = Janus.Windows.UI.InheritableBoolean.True
        CommandPrint1.Enabled = Janus.Windows.UI.InheritableBoolean.True
        CommandSave1.Enabled = Janus.Windows.UI.InheritableBoolean.True

        GridEXInfo.MoveToNewRecord()
    End Sub

    ''' <summary>
    ''' TableNewRow handler; Val turns the padded text back into a number, so "+0000000000000000042"
    ''' gives 42, and an empty counter result gives 0.
    ''' </summary>
    Private Sub AddRecord(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        e.Row("RECORD-LOC") = Val(GetAMS2NextRecordLoc)
    End Sub

    ''' <summary>
    ''' Only marks the selected grid row as deleted; nothing leaves either database until Save.
    ''' </summary>
    Private Sub DeleteRow()
        If GridEXInfo.SelectedItems.Count > 0 Then
            GridEXInfo.Delete()
        End If
    End Sub

    Private Sub FormTable_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        RBSODBC.CloseHP()
    End Sub


    ''' <summary>
    ''' Reads the ODBC counter, adds one and writes the new value to the counter rows with key '00'
    ''' in both ODBC and SQL; if the ODBC write fails the SQL row is left alone and a formatted zero
    ''' is returned.
    ''' </summary>
    Private Function GetODBCNextRecordLoc() As String
        'This function returns a Record_Loc from the ODBC database and increases the ODBC database number
        'It also updates AMS2_RECORD Loc with the same 
        Dim Data_Reader As Odbc.OdbcDataReader
        Data_Reader = RBSODBC.GetDataReader("SELECT RECORD_LOC FROM AMS2.RECORD_LOC")
        Data_Reader.Read()
        DirectLoc = Data_Reader.GetString(0)
        DirectLoc += 1
        Data_Reader.Close()

        RBSSQL.SQLStatement = " UPDATE [AMS2_RECORD-LOC]" & _
                              " SET [RECORD-LOC]='" & Format(DirectLoc, "+000000000000000000#") & "'" & _
                              " WHERE [REC-LOC-KEY]='00'"
        RBSODBC.SQLStatement = " UPDATE AMS2.RECORD_LOC" & _
                                " SET RECORD_LOC='" & Format(DirectLoc, "+000000000000000000#") & "'" & _
                                " WHERE REC_LOC_KEY='00'"
        'Update HP3000
        RBSODBC.DBupdate(RBSODBC.SQLStatement)
        If RBSODBC._Error > "" Then
            MsgBox(RBSODBC._Error & vbLf & RBSODBC.SQLStatement)
            Return Format(0, "+000000000000000000#")
        Else
            'Update SQL
            RBSSQL.ConnectionString = SQLConnection
            RBSSQL.flag = "SQL"
            RBSSQL.DBupdate()
            Return Format(DirectLoc, "+000000000000000000#")
        End If
    End Function

    ''' <summary>
    ''' Reads the SQL counter, adds one, writes it back and returns it as a plus sign and 19 digits;
    ''' only the SQL counter row changes. On any read error it shows the message and returns an
    ''' empty string, which the save loops take as a stop.
    ''' </summary>
    Public Function GetAMS2NextRecordLoc() As String
        'This function returns a Record_Loc from the SQL database, updates AMS2_RECORD Loc SQL table "AMS2_RECORD_LOC"
        Dim DirectLoc As Integer

        Dim Data_Reader As SqlClient.SqlDataReader = Nothing
        Try
            Data_Reader = SyleVio.SQL.GetDataReader("SELECT [RECORD-LOC] FROM [AMS2_RECORD-LOC]", SQLConnection)
            Data_Reader.Read()
            DirectLoc = Data_Reader.GetValue(0)
            DirectLoc += 1

            Data_Reader.Close()
        Catch sqlEX As SqlClient.SqlException
            MsgBox(sqlEX.Message)
            Return ""
        Catch ex As Exception
            MsgBox(ex.Message)
            Return ""
        Finally
            ' The reader is closed here whether or not an error occurred.
            If Data_Reader IsNot Nothing Then Data_Reader.Close()
        End Try
        RBSSQL.SQLStatement = " UPDATE [AMS2_RECORD-LOC]" & _
                              " SET [RECORD-LOC]='" & Format(DirectLoc, "+000000000000000000#") & "'" & _
                              " WHERE [REC-LOC-KEY]='00'"
        RBSSQL.ConnectionString = SQLConnection
        RBSSQL.flag = "SQL"
        RBSSQL.DBupdate()
        Return Format(DirectLoc, "+000000000000000000#")
    End Function

    ''' <summary>
    ''' Writes the given value to the ODBC counter row only; an error is shown and nothing else
    ''' happens.
    ''' </summary>
    Public Sub SaveAMS2FinalRecordLoc(ByVal DirectLoc As Integer)
        RBSODBC.SQLStatement = " UPDATE AMS2.RECORD_LOC" & _
                              " SET RECORD_LOC='" & Format(DirectLoc, "+000000000000000000#") & "'" & _
                              " WHERE REC_LOC_KEY='00'"
        'Update HP3000
        RBSODBC.DBupdate(RBSODBC.SQLStatement)
        If RBSODBC._Error > "" Then
            MsgBox(RBSODBC._Error & vbLf & RBSODBC.SQLStatement)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal: O'Neil becomes
    ''' O''Neil. An empty input returns an empty string.
    ''' </summary>
    Private Function padQuotes(ByVal instring As String) As String
        Dim outstring As String
        outstring = ""
        Dim i As Integer
        For i = 1 To Len(instring)
            outstring = outstring & Mid(instring, i, 1)
            If Mid(instring, i, 1) = "'" Then
                outstring = outstring + Mid(instring, i, 1)
            End If
        Next i
        padQuotes = outstring
    End Function

    ''' <summary>
    ''' Loads the named embedded resource of this assembly into an XmlDocument.
    ''' </summary>
    Private Function GetXML(ByVal strIdentifier As String) As XmlDocument
        Dim doc As New XmlDocument
        Dim sr As New System.IO.StreamReader(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream(strIdentifier))
        doc.Load(sr.BaseStream)
        sr.Close()
        GetXML = doc
        sr = Nothing
    End Function

    ''' <summary>
    ''' Copies the resource InfoWin.&lt;name&gt;.xml to &lt;name&gt;.xml in the startup folder,
    ''' overwriting any file already there.
    ''' </summary>
    Private Sub SaveXMLFileforRefelection(ByVal ProgramName As String)
        Dim xmldoc As XmlDocument = GetXML("InfoWin." & ProgramName.Trim & ".xml")
        xmldoc.Save(Application.StartupPath & "\" & ProgramName.Trim & ".xml")
    End Sub

#End Region


    ''' <summary>
    ''' Save and Print return the cursor to the new-row line afterwards; Cancel deletes the selected
    ''' row rather than discarding edits.
    ''' </summary>
    Private Sub UiCommandManager1_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManager1.CommandClick

        Select Case e.Command.Key
            Case "CommandSave"
                ProcessTable()
                GridEXInfo.MoveToNewRecord()
            Case "CommandCancel"
                DeleteRow()
                GridEXInfo.MoveToNewRecord()
            Case "CommandExit"
                Me.Close()
            Case "CommandPrint"
                PrintTable()
                GridEXInfo.MoveToNewRecord()
        End Select
    End Sub

    Private Sub PrintTable()
        With GridEXPrintDocument1
            .PageHeaderCenter = "Table " & TableNO & vbLf & ComboTableNo.Text
            .PageFooterCenter = "Northwind Software" & vbLf & "A8110 Table List"
            .RepeatHeaders = True
            .FitColumns = FitColumnsMode.SizingColumns
            .DefaultPageSettings.Landscape = False
        End With
        PrintPreviewDialog1.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Fills in the page number as each page prints.
    ''' </summary>
    Private Sub GridEXPrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles GridEXPrintDocument1.PrintPage
        With GridEXPrintDocument1
            .PageHeaderRight = "Page " & .Page & " of " & .TotalPages
        End With
    End Sub

    ''' <summary>
    ''' Connecting on the worker thread keeps the form responsive while the link opens.
    ''' </summary>
    Private Sub BackgroundWorkerODBC_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerODBC.DoWork
        ConnectOdbc()
    End Sub

    ''' <summary>
    ''' The outcome is judged only by RBSODBC.Connected: success enables table selection, failure
    ''' closes the form.
    ''' </summary>
    Private Sub BackgroundWorkerODBC_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerODBC.RunWorkerCompleted
        If RBSODBC.Connected Then
            'Continue on if successfull
            ConnectedToOdbc()
        Else
            CantConnectToODBC()
        End If
    End Sub

End Class
