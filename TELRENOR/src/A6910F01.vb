' Loads business contacts by account number into a typed dataset, shows looked-up descriptions
' next to the entry boxes, and saves edits both to an ODBC host and to a SQL Server copy. A save
' goes through ProcessTable, which opens one ODBC transaction and passes the same command object
' to the insert, change and delete steps. Each step rewrites the command's CommandText and
' parameters, then calls a code-table helper chosen by the row's vendor type. After the commit,
' added rows are inserted into the SQL Server copy through the table adapter and deleted rows are
' removed from it. The ProcessFinished flag keeps a second save from starting while one is
' running.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient


''' <summary>
''' Edits business contacts bound to GetA6910F01. New, changed and deleted rows are written to
''' ALNETO.VENDOR and the AMS2.TABLE code table over ODBC, and to the SQL Server copy.
''' </summary>
Public Class A6910F01

    ''' <summary>
    ''' Raised with either a pipe-separated request string or a lookup box's Tag, plus a window
    ''' title; the form only raises it, and its handler decides what to show.
    ''' </summary>
    Public Event InfowinClick(ByVal WhatToView As String, ByVal Title As String)

    ''' <summary>
    ''' Starts True; SaveToolStripButton_Click sets it False around ProcessTable and back to True in
    ''' a Finally, so it returns to True even when the save throws.
    ''' </summary>
    Private ProcessFinished As Boolean = True
    ''' <summary>
    ''' Set by INSERT_AMS2_TABLE to the numeric value of the code-table record location it has just
    ''' written.
    ''' </summary>
    Private AMS2_Rec_Loc As Integer
    ''' <summary>
    ''' Set by CreateODBCAMSTARInsert to the numeric value of the formatted vendor record location,
    ''' read back through Val.
    ''' </summary>
    Private ALNETO_Rec_Loc As Integer

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        ' Asks the InfowinClick handler for the vendor list; the request string is passed exactly
        ' as written.
        RaiseEvent InfowinClick("GetVendorList|0|0|0", "Business Contact")
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        Try


            ' Validate runs the active control's validation first, so a control that fails it
            ' stops the save before any row is touched.
            If Me.Validate Then
                ' EndEdit pushes the edit still open in the bound controls into the current row;
                ' without it, HasChanges below would not see the last field typed.
                Me.GetA6910F01BindingSource.EndEdit()
                ' A click that comes in through ProcessTable's DoEvents while a save runs does nothing.
                If (Me.A6910F01DataSet.HasChanges()) AndAlso ProcessFinished Then
                    ProcessFinished = False
                    Try
                        ProcessTable()
                    Finally
                        ' In a Finally so that an exception from ProcessTable cannot leave the
                        ' flag False and block every later save.
                        ProcessFinished = True
                    End Try
                End If
            End If

        Catch ex As Exception
            ' Errors raised inside ProcessTable's ODBC block are shown there; this catch gets
            ' those from Validate, EndEdit and the parts of ProcessTable outside that block.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Toolbar Save Click error")
        End Try
    End Sub


    Private Sub JanusEditBox_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_terms.ButtonClick, txt_account_no.ButtonClick
        ' Each lookup box sends its Tag as the request and its button text as the title, both
        ' trimmed, so every box wired here needs a Tag set.
        RaiseEvent InfowinClick(sender.tag.Trim, sender.ButtonText.Trim)
    End Sub


    ''' <summary>
    ''' Refills the GetA6910F01 table with the rows the adapter's query returns for AccountNo,
    ''' building a new SqlConnection from the current profile on each attempt. SQL error 53 shows a
    ''' settings message and offers the setup dialog. After the dialog closes, GoTo RetryFill tries
    ''' again with the new setting, and this repeats for as long as the user answers Yes. Any other
    ''' error is only shown.
    ''' </summary>
    Public Sub GetBusinessContact(ByVal AccountNo As String)
RetryFill:
        Try
            GetA6910F01TableAdapter.Connection = New SqlConnection(ZenvoMex.Profiler.SQLConnection)
            GetA6910F01TableAdapter.Fill(A6910F01DataSet.GetA6910F01, AccountNo)
        Catch ex As System.Data.SqlClient.SqlException
            Select Case ex.Number
                Case 53
                    MsgBox("The SQL Server Settings are incorrect." & Chr(10) & "Please correct the following settings." & Chr(10) & "If you need further assistance, please contact your network administrator.", MsgBoxStyle.Critical, "SQL Settings Error")
                    If MsgBox("Would you like to setup SQL Server Settings to resolve this issue?", MsgBoxStyle.YesNo, "Setup SQL Server Settings") = MsgBoxResult.Yes Then
                        Dim setup As New ZenvoMex.frmSQLSetup
                        setup.ShowDialog()
                        GoTo RetryFill
                    Else
                        Exit Sub
                    End If
                Case Else
                    MsgBox(ex.Message)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try



    End Sub

    ''' <summary>
    ''' Runs SQLStatement and returns the first column of the last row read, or an empty string when
    ''' no row is read. That column must hold a non-null string, since GetString throws on anything
    ''' else and the catch then shows the message. txt_ProcessLiteral is blanked before the query,
    ''' whichever lookup calls this.
    ''' </summary>
    Private Function GetTableLiteral(ByVal SQLStatement As String, ByVal ConnectionString As String) As String
        GetTableLiteral = ""
        Try
            txt_ProcessLiteral.Text = ""
            Dim reader As SqlDataReader = SyleVio.SQL.GetDataReader(SQLStatement, ConnectionString)
            While reader.Read
                GetTableLiteral = reader.GetString(0)
            End While
            reader.Close()
            reader = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Get AMS2 Table Literal error")
        End Try

    End Function

    ''' <summary>
    ''' Sends the pending rows in a fixed order inside one serializable ODBC transaction: inserts,
    ''' then changes, then deletes. The code-table SQL Server writes made along the way use their
    ''' own connections and are not part of that transaction, so a rollback leaves them in place.
    ''' An exception in any step, an insert of one row included, skips Commit, and disposing the
    ''' connection rolls the ODBC work back. The added rows go to the SQL Server copy, and the deleted
    ''' ones leave it, only after Commit, and the saved rows are then accepted so that a later Save
    ''' does not send them again.
    ''' </summary>
    Private Sub ProcessTable()
        ' Panel 1 carries the status text and panel 0 the progress bar, which is hidden again at
        ' the end.
        UiStatusBar1.Panels(1).Text = "Processing..."
        UiStatusBar1.Panels(0).ProgressBarValue = 0
        ' DoEvents lets the status text repaint. Here and in the steps below, it also runs any
        ' queued clicks while the save is in progress; a Save click among them does nothing.
        Application.DoEvents()

        ' With no pending changes, only the status panels change.
        If Me.A6910F01DataSet.HasChanges() = True Then
            Using cn As New System.Data.Odbc.OdbcConnection(ZenvoMex.Profiler.ODBCConnection)
                Dim odbcCmd As New System.Data.Odbc.OdbcCommand
                Try
                    cn.Open()
                    ' Serializable isolation applies to every statement the steps run through
                    ' odbcCmd, because each step reuses this one command and its Transaction.
                    Dim odbcTrans As System.Data.Odbc.OdbcTransaction = cn.BeginTransaction(IsolationLevel.Serializable)
                    odbcCmd.Connection = cn
                    ' A command on a connection with an open transaction must carry that
                    ' transaction, or ExecuteNonQuery throws.
                    odbcCmd.Transaction = odbcTrans

                    'PROCESS INSERTS FIRST
                    Process_ODBC_ALNETO_Inserts(odbcCmd)

                    'PROCESS CHANGES
                    If Me.A6910F01DataSet.HasChanges(DataRowState.Modified) = True Then
                        ' Guarded because GetChanges(Modified) inside that method returns Nothing
                        ' when no row is modified, and looping over it would throw.
                        ProcessALNETOChanges(odbcCmd)

                    End If

                    'PROCESS DELETES
                    If Me.A6910F01DataSet.HasChanges(DataRowState.Deleted) = True Then
                        ' Guarded for the same reason: GetChanges(Deleted) returns Nothing when
                        ' nothing is deleted.
                        ProcessALNETODeletes(odbcCmd)
                    End If

                    odbcTrans.Commit()
                    ' Runs once the ODBC work is committed, so the SQL Server copy gets only what the
                    ' host has.
                    Process_SQL_ALNETO_Insert()
                    ' Deleted rows have no current version, so the key is read from the Original
                    ' version; this must run before AcceptChanges, which removes Deleted rows from
                    ' the table for good.
                    For Each D_R As DataRow In Me.A6910F01DataSet.GetA6910F01.Select("", "", DataViewRowState.Deleted)
                        GetA6910F01TableAdapter.Delete(D_R("RecordLoc", DataRowVersion.Original))
                    Next
                    Me.A6910F01DataSet.AcceptChanges()
                    Console.WriteLine("Both records are written to database.")
                Catch ex As System.Exception
                    MsgBox(ex.Message)
                End Try
            End Using


            Try
                ' Each changed row gets a quarter of its even share of 100; with 5 changed rows,
                ' (100 / 5) / 4 = 5. When no changes remain, GetChanges returns Nothing, the Rows
                ' access throws, and the Catch uses 1.
                progressvalue = (100 / Me.A6910F01DataSet.Tables(0).GetChanges.Rows.Count) / 4
            Catch ex As Exception
                progressvalue = 1
            End Try
        End If
        ' Hidden on every path, including a save with no changes.
        UiStatusBar1.Panels(0).Visible = False


        UiStatusBar1.Panels(1).Text = "Finished Processing"
    End Sub


    ''' <summary>
    ''' Sends each added row to ALNETO.VENDOR, then adds a code-table row for vendor types M, C, AG,
    ''' PE, PS and VA under table numbers 34, 12, AG, PE, PS and VS; any other type gets no
    ''' code-table row.
    ''' </summary>
    Private Sub Process_ODBC_ALNETO_Inserts(ByVal Command As System.Data.Odbc.OdbcCommand)
        'Executes the Insert Script

        Dim I_R As DataRow
        If Me.A6910F01DataSet.HasChanges(DataRowState.Added) = True Then
            UiStatusBar1.Panels(1).Text = "Processing Adding..."
            Application.DoEvents()
            ' Iterates a copy from GetChanges, so nothing here changes the state of the form's
            ' rows; the HasChanges check above means the copy is never Nothing.
            For Each I_R In Me.A6910F01DataSet.GetA6910F01.GetChanges(DataRowState.Added).Rows
                Try
                    'COMMAND IS SET IN PROCESSTABLE
                    Command.CommandText = CreateODBCAMSTARInsert(I_R)
                    ' The 30 values must follow the 30 column names of the insert text in order,
                    ' because the ? markers are bound by position; the record location comes last.
                    SetTextParameters(Command, _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.AccountNoColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.VendorTypeColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.FactorNoColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.NameColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.Address1Column), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.Address2Column), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.CityColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.StateColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.ZipCodeColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.CountryColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.ContactNameColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.TelephoneColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.MobilColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.FaxColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.GarmentRegColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.GrExpDateColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.ProcessCodeColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.DateLastOrderColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.StatusColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.NotesColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.RegularTermsColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.DateCreatedColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.DateLastChangedColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.WorkersCompNumberColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.PolicyNoColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.PolicyExpDateColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.EmailColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.WebsiteColumn), _
                        I_R.Item(Me.A6910F01DataSet.GetA6910F01.Filler20Column), _
                        Format(I_R("RECORD-LOC"), "+000000000000000000#"))
                    Application.DoEvents()
                    Command.ExecuteNonQuery()
                    Application.DoEvents()
                    UpdateProgress()

                    'INSERT INTO AMS DATABASE HERE
                    Select Case I_R("VENDOR-TYPE").ToString.Trim
                        ' Each branch passes the table number that INSERT_AMS2_TABLE writes as
                        ' TABLE_NO and puts in front of the account number to form TABLE_KEY.
                        Case "M"
                            UpdateProgress()
                            INSERT_AMS2_TABLE(Command, I_R, "34")
                        Case "C"
                            UpdateProgress()
                            INSERT_AMS2_TABLE(Command, I_R, "12")
                        Case "AG"
                            UpdateProgress()
                            INSERT_AMS2_TABLE(Command, I_R, "AG")
                        Case "PE"
                            UpdateProgress()
                            INSERT_AMS2_TABLE(Command, I_R, "PE")
                        Case "PS"
                            UpdateProgress()
                            INSERT_AMS2_TABLE(Command, I_R, "PS")
                        ' Type VA is written to table VS, not VA.
                        Case "VA"
                            UpdateProgress()
                            INSERT_AMS2_TABLE(Command, I_R, "VS")
                    End Select
                    'End AMS Table insert
                    Application.DoEvents()
                Catch ex As Exception
                    ' A row the host refuses fails the whole save: ProcessTable shows the error and
                    ' rolls the host transaction back.
                    Throw
                End Try
                UpdateProgress()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns the vendor insert text with 30 positional markers; the caller binds the row's values
    ''' through SetTextParameters, so the text itself is the same for every row.
    ''' </summary>
    Private Function CreateODBCAMSTARInsert(ByVal row As DataRow) As String

        ' Gives a plus sign followed by the number zero-padded to 19 digits: 42 becomes a plus
        ' sign, seventeen zeros and 42.
        Dim recordLoc As String = Format(row("RECORD-LOC"), "+000000000000000000#")
        ' Val reads the sign and digits back, so for that example the field holds 42.
        ALNETO_Rec_Loc = Val(recordLoc)

        Return " INSERT INTO ALNETO.VENDOR " & _
                    "(ACCOUNT_NO, VENDOR_TYPE, FACTOR_NO, NAME, ADDRESS_1, ADDRESS_2, " & _
                    " CITY, STATE, ZIP_CODE, COUNTRY, CONTACT_NAME, TELEPHONE, MOBIL, " & _
                    "FAX, GARMENT_REG, GR_EXP_DATE, PROCESS_CODE, DATE_LAST_ORDER, " & _
                    "STATUS, NOTES, REGULAR_TERMS, DATE_CREATED, DATE_LAST_CHANGD, " & _
                    "WORKERS_COMP_NO, POLICY_NO, POLICY_EXP_DATE, EMAIL, WEBSITE, " & _
                    "FILLER20, RECORD_LOC )" & " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"


    End Function

    ''' <summary>
    ''' Adds one AMS2.TABLE row for the vendor on the caller's command, so it runs inside the save's
    ''' transaction. HOUSE is the two characters at indexes 2 and 3 of the current catalog name; for
    ''' a catalog 'ABCDEF' it is 'CD'. A catalog name shorter than four characters makes Substring
    ''' throw, and the insert step rethrows that, so the save fails.
    ''' </summary>
    Private Sub INSERT_AMS2_TABLE(ByVal command As System.Data.Odbc.OdbcCommand, ByVal row As DataRow, ByVal Table_no As String)
        UiStatusBar1.Panels(1).Text = "Processing Adding Table " & Table_no.Trim & "..."
        Application.DoEvents()

        ' The record location from GetAMS2NextRecordLoc is bound as text unchanged and is also
        ' read into AMS2_Rec_Loc through Val.
        Dim recordLoc As String = GetAMS2NextRecordLoc()
        AMS2_Rec_Loc = Val(recordLoc)

        command.CommandText = " INSERT INTO AMS2.TABLE " & _
                                    "(HOUSE,TABLE_NO,TABLE_KEY,LITERAL,RECORD_LOC) " & _
                                    "VALUES (?, ?, ?, ?, ?)"
        ' TABLE_KEY is the untrimmed table number joined to the account number, so '34' and 'A100'
        ' give '34A100'; LITERAL is the vendor name.
        SetTextParameters(command, _
                          ZenvoMex.Profiler.CurrentCatalog.Substring(2, 2), _
                          Table_no.Trim, _
                          Table_no & row.Item("ACCOUNT-NO"), _
                          row.Item("NAME"), _
                          recordLoc)
        Application.DoEvents()
        command.ExecuteNonQuery()
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' After the host commit, inserts each added row into the SQL Server copy through the adapter's
    ''' Insert, passing the catalog name from index 2 onward as the first value. A row that fails
    ''' only shows its message, and the loop goes on with the next row.
    ''' </summary>
    Private Sub Process_SQL_ALNETO_Insert()
        'Check to see if there are changes
        If Me.A6910F01DataSet.HasChanges(DataRowState.Added) = True Then
            Dim I_R As DataRow
            ' Reads a GetChanges copy, so this must run before AcceptChanges in ProcessTable;
            ' after that, no row counts as Added.
            For Each I_R In Me.A6910F01DataSet.GetA6910F01.GetChanges(DataRowState.Added).Rows
                Try
                    GetA6910F01TableAdapter.Insert(ZenvoMex.Profiler.CurrentCatalog.Substring(2), _
                                                  I_R.Item(A6910F01DataSet.GetA6910F01.AccountNoColumn), _
                                               I_R.Item(Me.A6910F01DataSet.GetA6910F01.VendorTypeColumn), _
                                               I_R.Item(Me.A6910F01DataSet.GetA6910F01.FactorNoColumn), _
                                              I_R.Item(Me.A6910F01DataSet.GetA6910F01.NameColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.Address1Column), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.Address2Column), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.CityColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.StateColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.ZipCodeColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.CountryColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.ContactNameColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.TelephoneColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.MobilColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.FaxColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.GarmentRegColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.GrExpDateColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.ProcessCodeColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.DateLastOrderColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.StatusColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.NotesColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.RegularTermsColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.DateCreatedColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.DateLastChangedColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.WorkersCompNumberColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.PolicyNoColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.PolicyExpDateColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.EmailColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.WebsiteColumn), _
                                            I_R.Item(Me.A6910F01DataSet.GetA6910F01.Filler20Column))
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
        End If
    End Sub


    ''' <summary>Also VBFORM's step for its changed contacts: DS is then its PUBDataSet, whose ALNETO_VENDOR the names below fit.</summary>
    Friend Sub ProcessALNETOChanges(ByVal command As System.Data.Odbc.OdbcCommand, Optional ByVal DS As DataSet = Nothing)
        ' Stays True, so the ElseIf below is simply the found case.
        Dim changeds As Boolean = True
        UiStatusBar1.Panels(1).Text = "Processing Changes..."
        Application.DoEvents()

        Dim C_R As DataRow
        ' Uses DS when one is given, otherwise the form's dataset. GetChanges returns Nothing when
        ' no row is modified, so callers must check HasChanges(Modified) first, as ProcessTable
        ' does.
        For Each C_R In If(DS, Me.A6910F01DataSet).Tables("ALNETO_VENDOR").GetChanges(DataRowState.Modified).Rows

            ' Existence is checked in the SQL Server copy PUB.dbo.ALNETO_VENDOR, not in
            ' ALNETO.VENDOR. When the record location is absent there, the change goes to ODBC as
            ' an insert instead of an update.
            Dim foundInSql As Boolean = RBSSQL.dbFind("SELECT [RECORD-LOC] FROM PUB.dbo.ALNETO_VENDOR WHERE [RECORD-LOC] = " & Format(C_R("RECORD-LOC"), "+000000000000000000#") & "", ZenvoMex.Profiler.SQLConnection)

            If foundInSql = False Then
                'Create sql command to add to ODBC table since record was deleted from ODBC

                command.CommandText = _
                         " INSERT INTO ALNETO.VENDOR " & _
                                    "(ACCOUNT_NO, VENDOR_TYPE, FACTOR_NO, NAME, ADDRESS_1, ADDRESS_2, " & _
                                    " CITY, STATE, ZIP_CODE, COUNTRY, CONTACT_NAME, TELEPHONE, MOBIL, " & _
                                    "FAX, GARMENT_REG, GR_EXP_DATE, PROCESS_CODE, DATE_LAST_ORDER, " & _
                                    "STATUS, NOTES, REGULAR_TERMS, DATE_CREATED, DATE_LAST_CHANGD, " & _
                                    "WORKERS_COMP_NO, POLICY_NO, POLICY_EXP_DATE, EMAIL, WEBSITE, " & _
                                    "FILLER20, RECORD_LOC )" & " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                ' The same 30 values in the same order as the insert step, read here by column
                ' name, so the host gets the whole row back.
                SetTextParameters(command, C_R("ACCOUNT-NO"), C_R("VENDOR-TYPE"), C_R("FACTOR-NO"), C_R("NAME"), _
                                  C_R("ADDRESS-1"), C_R("ADDRESS-2"), C_R("CITY"), C_R("STATE"), C_R("ZIP-CODE"), _
                                  C_R("COUNTRY"), C_R("CONTACT-NAME"), C_R("TELEPHONE"), C_R("MOBIL"), C_R("FAX"), _
                                  C_R("GARMENT-REG"), C_R("GR-EXP-DATE"), C_R("PROCESS-CODE"), C_R("DATE-LAST-ORDER"), _
                                  C_R("STATUS"), C_R("NOTES"), C_R("REGULAR-TERMS"), C_R("DATE-CREATED"), _
                                  C_R("DATE-LAST-CHANGD"), C_R("WORKERS-COMP-NO"), C_R("POLICY-NO"), _
                                  C_R("POLICY-EXP-DATE"), C_R("EMAIL"), C_R("WEBSITE"), C_R("FILLER20"), _
                                  Format(C_R("RECORD-LOC"), "+000000000000000000#"))

            ElseIf foundInSql = changeds Then

                ' Thirty SET markers plus one WHERE marker: the record location is bound twice,
                ' once to rewrite it with the same value and once to find the row, which makes 31
                ' parameters.
                command.CommandText = _
                      " UPDATE  ALNETO.VENDOR " & " SET ACCOUNT_NO=?," & " VENDOR_TYPE=?," & " FACTOR_NO=?," & " NAME=?, " & " ADDRESS_1=?," & " ADDRESS_2=?, " & " CITY=?, " & " STATE=?, " & " ZIP_CODE=?, " & " COUNTRY=?, " & " CONTACT_NAME=?, " & " TELEPHONE=?, " & " MOBIL=?," & " FAX=?, " & " GARMENT_REG=?," & " GR_EXP_DATE=?, " & " PROCESS_CODE=?, " & " DATE_LAST_ORDER=?, " & " STATUS=?, " & " NOTES=?, " & " REGULAR_TERMS=?," & " DATE_CREATED=?, " & " DATE_LAST_CHANGD=?," & " WORKERS_COMP_NO=?, " & " POLICY_NO=?, " & " POLICY_EXP_DATE=?," & " EMAIL=?, " & " WEBSITE=?, " & " FILLER20=?, " & " RECORD_LOC=?" & " WHERE" & " RECORD_LOC=?"
                SetTextParameters(command, C_R("ACCOUNT-NO"), C_R("VENDOR-TYPE"), C_R("FACTOR-NO"), C_R("NAME"), _
                                  C_R("ADDRESS-1"), C_R("ADDRESS-2"), C_R("CITY"), C_R("STATE"), C_R("ZIP-CODE"), _
                                  C_R("COUNTRY"), C_R("CONTACT-NAME"), C_R("TELEPHONE"), C_R("MOBIL"), C_R("FAX"), _
                                  C_R("GARMENT-REG"), C_R("GR-EXP-DATE"), C_R("PROCESS-CODE"), C_R("DATE-LAST-ORDER"), _
                                  C_R("STATUS"), C_R("NOTES"), C_R("REGULAR-TERMS"), C_R("DATE-CREATED"), _
                                  C_R("DATE-LAST-CHANGD"), C_R("WORKERS-COMP-NO"), C_R("POLICY-NO"), _
                                  C_R("POLICY-EXP-DATE"), C_R("EMAIL"), C_R("WEBSITE"), C_R("FILLER20"), _
                                  Format(C_R("RECORD-LOC"), "+000000000000000000#"), _
                                  Format(C_R("RECORD-LOC"), "+000000000000000000#"))

            End If


            Application.DoEvents()
            ' Only ALNETO.VENDOR is written for a changed row. The SQL Server vendor row is not
            ' updated in this method.
            command.ExecuteNonQuery()
            Application.DoEvents()
            UpdateProgress()

            'Process Changes for AMS2 Database
            Application.DoEvents()
            ' Same type-to-table mapping as the insert step, with VA going to table VS.
            Select Case C_R("VENDOR-TYPE").ToString.Trim

                Case "M"
                    UpdateProgress()
                    UPDATE_AMS2_TABLE(command, C_R, "34")

                Case "C"
                    UpdateProgress()
                    UPDATE_AMS2_TABLE(command, C_R, "12")

                Case "AG"
                    UpdateProgress()
                    UPDATE_AMS2_TABLE(command, C_R, "AG")

                Case "PE"
                    UpdateProgress()
                    UPDATE_AMS2_TABLE(command, C_R, "PE")

                Case "PS"
                    UpdateProgress()
                    UPDATE_AMS2_TABLE(command, C_R, "PS")

                Case "VA"
                    UpdateProgress()
                    UPDATE_AMS2_TABLE(command, C_R, "VS")

            End Select

            UpdateProgress()

        Next


    End Sub

    ''' <summary>
    ''' Reads the SQL Server code-table rows whose key is the table number followed by the trimmed
    ''' account number, for example '34A100'. Each row read before one already matches the vendor's
    ''' name gets its host AMS2.TABLE row rewritten, found by that row's record location, and then
    ''' its SQL Server literal set. SELECT * is read by position, so ordinal 3 must be the literal
    ''' and ordinal 4 the record location.
    ''' </summary>
    Private Sub UPDATE_AMS2_TABLE(ByVal command As System.Data.Odbc.OdbcCommand, ByRef row As DataRow, ByVal TABLE_NO As String)
        UiStatusBar1.Panels(1).Text = "Processing Changes HP..."
        Application.DoEvents()

        ' padQuotes doubles any single quote, so a key that contains one still closes the quoted
        ' literal correctly.
        Dim changereader As SqlDataReader = SyleVio.SQL.GetDataReader("SELECT * FROM AMS2_TABLE WHERE [TABLE-KEY]='" & padQuotes(TABLE_NO.Trim & row.Item("ACCOUNT-NO").ToString.Trim) & "'", ZenvoMex.Profiler.SQLConnection)

        While changereader.Read
            ' Exit While on the first row whose literal already matches the name, so later rows with
            ' the same key are never checked.
            If changereader.GetString(3).Trim = row.Item("NAME").ToString.Trim Then
                'DO NOTHING  
                Exit While
            Else


                ' The record location is bound both as the new value and in WHERE, so the host row
                ' keeps its key.
                command.CommandText = " UPDATE AMS2.TABLE " & _
                                                        "SET HOUSE=?," & _
                                                        " TABLE_NO=?," & _
                                                        " TABLE_KEY=?," & _
                                                        " LITERAL=?," & _
                                                        " RECORD_LOC=?" & _
                                                " WHERE" & " RECORD_LOC=?"
                ' HOUSE here comes from indexes 2 and 3 of the profile's HPAccount value.
                SetTextParameters(command, _
                                  ZenvoMex.Profiler.HPAccount.Substring(2, 2), _
                                  TABLE_NO.Trim, _
                                  TABLE_NO.Trim & row.Item("ACCOUNT-NO"), _
                                  row.Item("NAME"), _
                                  Format(changereader.GetValue(4), "+000000000000000000#"), _
                                  Format(changereader.GetValue(4), "+000000000000000000#"))

                Application.DoEvents()
                command.ExecuteNonQuery()
                Application.DoEvents()

                'New technology processing
                RBSSQL.DBupdate(" UPDATE AMS2_TABLE SET [LITERAL]='" & padQuotes(row.Item("NAME")) & "'" & " WHERE" & " [RECORD-LOC]=" & changereader.GetValue(4), ZenvoMex.Profiler.SQLConnection)

                Application.DoEvents()

            End If
        End While
        changereader.Close()
    End Sub


    ''' <summary>
    ''' GetChanges returns a copy, and the current values of the deleted rows in it cannot be read.
    ''' RejectChanges on that copy sets them back to Unchanged so RecordLoc and VendorType can be
    ''' read. The form's own table keeps its Deleted rows.
    ''' </summary>
    Private Sub ProcessALNETODeletes(ByVal command As System.Data.Odbc.OdbcCommand)

        UiStatusBar1.Panels(1).Text = "Processing Deletes..."
        Application.DoEvents()

        Dim D_R As DataRow
        Dim deletedRows As DataTable

        ' The HasChanges(Deleted) check in ProcessTable keeps this from being Nothing.
        deletedRows = Me.A6910F01DataSet.GetA6910F01.GetChanges(DataRowState.Deleted)
        deletedRows.RejectChanges()

        ' Each deleted row removes one host vendor row by record location, then every code-table
        ' row found for its type and account.
        For Each D_R In deletedRows.Rows

            command.CommandText = _
                   " DELETE FROM ALNETO.VENDOR " & " WHERE RECORD_LOC=?"
            ' The record location is formatted as on insert, the form in which the host row was
            ' written.
            SetTextParameters(command, Format(D_R("RecordLoc"), "+000000000000000000#"))

            Application.DoEvents()
            command.ExecuteNonQuery()
            Application.DoEvents()
            UpdateProgress()

            Application.DoEvents()
            ' Same mapping as the insert and change steps: VA deletes from table VS.
            Select Case D_R("VendorType").ToString.Trim

                Case "M"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, D_R, "34")

                Case "C"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, D_R, "12")

                Case "AG"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, D_R, "AG")

                Case "PE"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, D_R, "PE")

                Case "PS"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, D_R, "PS")

                Case "VA"
                    UpdateProgress()
                    DELETE_AMS2_TABLE(command, D_R, "VS")

            End Select

            UpdateProgress()

        Next
        UiStatusBar1.Panels(1).Text = "Done Processing Deletes..."
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Finds every SQL Server code-table row whose key is the table number followed by the trimmed
    ''' account number. For each one, it deletes the host AMS2.TABLE row and then the SQL Server row
    ''' with the same record location, read from ordinal 4. The host delete runs on the caller's
    ''' command and so inside the save's transaction.
    ''' </summary>
    Private Sub DELETE_AMS2_TABLE(ByVal command As System.Data.Odbc.OdbcCommand, ByRef row As DataRow, ByVal TABLE_NO As String)
        UiStatusBar1.Panels(1).Text = "Processing Deletes on HP Table " & TABLE_NO.Trim & " ..."
        Application.DoEvents()

        Dim changereader As SqlDataReader = SyleVio.SQL.GetDataReader("SELECT * FROM AMS2_TABLE WHERE [TABLE-KEY]='" & padQuotes(TABLE_NO.Trim & row.Item("AccountNo").ToString.Trim) & "'", ZenvoMex.Profiler.SQLConnection)
        While changereader.Read

            command.CommandText = _
                    " DELETE FROM AMS2.TABLE " & " WHERE RECORD_LOC=?"
            SetTextParameters(command, Format(changereader.GetValue(4), "+000000000000000000#"))

            Application.DoEvents()
            command.ExecuteNonQuery()
            Application.DoEvents()

            RBSSQL.DBupdate(" DELETE FROM AMS2_TABLE WHERE [RECORD-LOC]=" & changereader.GetValue(4), ZenvoMex.Profiler.SQLConnection)

            Application.DoEvents()

        End While
        changereader.Close()
        Application.DoEvents()
    End Sub

    Private Sub UpdateProgress()
    End Sub

    ''' <summary>
    ''' Replaces the command's parameters with one per value, in the order given, each turned into
    ''' text by joining it to an empty string, so Nothing is sent as an empty string. ODBC binds the
    ''' ? markers by position, so the count and order of values must match the markers in
    ''' CommandText.
    ''' </summary>
    Private Sub SetTextParameters(ByVal command As System.Data.Odbc.OdbcCommand, ByVal ParamArray values() As Object)
        ' Cleared first because one command is reused for every statement in a save; leftover
        ' parameters would shift every marker.
        command.Parameters.Clear()
        For Each value As Object In values
            command.Parameters.AddWithValue("?", "" & value)
        Next
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, so it's becomes
    ''' it''s. Empty text, or Nothing, whose Len is 0, gives an empty string.
    ''' </summary>
    Private Function padQuotes(ByVal instring As String) As String
        With instring
            Dim temp As String = ""
            Dim i As Integer

            For i = 1 To Len(instring)
                temp = temp & Mid(instring, i, 1)
                If Mid(instring, i, 1) = "'" Then
                    temp = temp & Mid(instring, i, 1)
                End If
            Next
            instring = temp
        End With
        Return instring
    End Function

    Private Sub A6910F01_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Fills with a single-space account number when the form opens, before the user has
        ' entered one.
        Call GetBusinessContact(" ")
    End Sub


    Private Sub txt_account_no_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txt_account_no.Leave
    End Sub

    Private Sub txt_account_no_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txt_account_no.Enter
        ' Selects the whole text on entry so that typing replaces the account number.
        sender.SelectionStart = 0
        sender.SelectionLength = sender.MaxLength

    End Sub

    Private Sub txt_account_no_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_account_no.KeyDown
        ' Enter loads the typed account number, trimmed; other keys do nothing here.
        If e.KeyCode = Keys.Enter Then
            GetBusinessContact(sender.text.trim)
        End If
    End Sub

    Private Sub txt_processCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_processCode.TextChanged
        ' Runs on every change and looks up the process literal under key 'PL' plus the code, so
        ' code 'X1' gives key 'PLX1'; a code with no match shows an empty box.
        txt_ProcessLiteral.Text = GetTableLiteral("select LITERAL FROM AMS2_TABLE WHERE [TABLE-KEY]='PL" & padQuotes(txt_processCode.Text.Trim) & "'", ZenvoMex.Profiler.SQLConnection)
    End Sub


    Private Sub txt_factor_no_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_factor_no.TextChanged
        Dim factorName As String = ""
        ' The factor name comes from NABASE_NA for type BY and from ALNETO_VENDOR otherwise. The
        ' choice uses whatever txt_AccountType holds at the moment the factor number changes.
        Select Case txt_AccountType.Text.Trim
            Case "BY"
                factorName = GetTableLiteral("select NAME FROM [PUB].dbo.NABASE_NA WHERE [CUST-NO]='" & padQuotes(txt_factor_no.Text.Trim) & "'", ZenvoMex.Profiler.SQLConnectionStringPUB)
            Case Else
                factorName = GetTableLiteral("select NAME FROM [PUB].dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO]='" & padQuotes(txt_factor_no.Text.Trim) & "'", ZenvoMex.Profiler.SQLConnectionStringPUB)
        End Select
        ' Blank when no row matches the factor number.
        txt_FactorName.Text = factorName
    End Sub


    Private Sub txt_AccountType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_AccountType.TextChanged
        ' Any value not listed, blank included, leaves the last description in place. BY is
        ' described here but has no code-table mapping in the save steps.
        Select Case sender.text.ToString.Trim
            Case "M"
                txt_accountTypeDescr.Text = "Mill/Supplier"
            Case "C"
                txt_accountTypeDescr.Text = "Contractor"
            Case "AG"
                txt_accountTypeDescr.Text = "Agent"
            Case "PE"
                txt_accountTypeDescr.Text = "Port of Entry"
            Case "PS"
                txt_accountTypeDescr.Text = "Port of Shipment"
            Case "VA"
                txt_accountTypeDescr.Text = "Vessel/Airline"
            Case "BY"
                txt_accountTypeDescr.Text = "Buyers"
        End Select
    End Sub

End Class
