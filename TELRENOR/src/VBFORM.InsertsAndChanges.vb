Imports ZenvoMex
Imports ZenvoMex.Profiler
Imports System.Data.Odbc

Partial Public Class VBFORM
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' For each row added to ALNETO_VENDOR, sends one INSERT to ALNETO.VENDOR on the caller's
    ''' command. It then writes one AMS2 table entry through INSERT_AMS2_TABLE, chosen by vendor
    ''' type. Rows go one at a time in table order, and the first exception stops the loop, so later
    ''' rows are not sent. GetChanges returns Nothing when no row was added, so this is to be called
    ''' only when added rows exist.
    ''' </summary>
    Private Sub ProcessALNETOInsertedValues(ByVal Command As OdbcCommand)

        ' Panel 1 carries the step name, and DoEvents lets the status bar repaint before the long
        ' loop starts.
        UiStatusBar1.Panels(1).Text = "Processing Adding..."
        Application.DoEvents()

        Dim Rec_Loc_Str As String
        Dim ROW As DataRow
        ' GetChanges hands back copies of the added rows, so reading them here leaves the rows in
        ' PUBDataSet still marked Added.
        For Each ROW In PUBDataSet.Tables("ALNETO_VENDOR").GetChanges(DataRowState.Added).Rows
            ' The custom format pads to at least 18 digits behind a literal plus sign: a
            ' RECORD-LOC of 42 becomes +000000000000000042, which is the text written to
            ' RECORD_LOC.
            Rec_Loc_Str = Format(ROW.Item("RECORD-LOC"), "+000000000000000000#")
            ' Val reads the sign and digits back, so the example gives 42 again.
            ALNETO_Rec_Loc = Val(Rec_Loc_Str)
            Try


                ' The statement is built as literal SQL, so the 30 column names and the 30 values
                ' must stay in the same order, and the dataset's hyphenated names map to the
                ' host's underscored ones. Text values pass through padQuotes, which doubles each
                ' single quote (O'Hara becomes O''Hara) so it cannot end the literal. The five
                ' date columns are joined in unchanged, in their default string form.
                Command.CommandText = _
                                        " INSERT INTO ALNETO.VENDOR " + _
                                        "(ACCOUNT_NO, " + _
                                        "VENDOR_TYPE, " + _
                                        "FACTOR_NO, " + _
                                        "NAME, " + _
                                        "ADDRESS_1, " + _
                                        "ADDRESS_2, " + _
                                         " CITY, " + _
                                         "STATE, " + _
                                         "ZIP_CODE, " + _
                                         "COUNTRY, " + _
                                         "CONTACT_NAME, " + _
                                         "TELEPHONE, " + _
                                         "MOBIL, " + _
                                         "FAX, " + _
                                         "GARMENT_REG, " + _
                                         "GR_EXP_DATE, " + _
                                         "PROCESS_CODE, " + _
                                         "DATE_LAST_ORDER, " + _
                                         "STATUS, " + _
                                         "NOTES, " + _
                                         "REGULAR_TERMS, " + _
                                         "DATE_CREATED, " + _
                                         "DATE_LAST_CHANGD, " + _
                                         "WORKERS_COMP_NO, " + _
                                         "POLICY_NO, " + _
                                         "POLICY_EXP_DATE, " + _
                                         "EMAIL, " + _
                                         "WEBSITE, " + _
                                         "FILLER20, " + _
                                         "RECORD_LOC " + _
                                        ") VALUES (" + _
                                        "'" & padQuotes(ROW.Item("ACCOUNT-NO")) & "'," & _
                                        " '" & padQuotes(ROW.Item("VENDOR-TYPE")) & "'," & _
                                        " '" & padQuotes(ROW.Item("FACTOR-NO")) & "'," & _
                                        " '" & padQuotes(ROW.Item("NAME")) & "', " & _
                                        " '" & padQuotes(ROW.Item("ADDRESS-1")) & "'," & _
                                        " '" & padQuotes(ROW.Item("ADDRESS-2")) & "', " & _
                                        " '" & padQuotes(ROW.Item("CITY")) & "', " & _
                                        " '" & padQuotes(ROW.Item("STATE")) & "', " & _
                                        " '" & padQuotes(ROW.Item("ZIP-CODE")) & "', " & _
                                        " '" & padQuotes(ROW.Item("COUNTRY")) & "', " & _
                                        " '" & padQuotes(ROW.Item("CONTACT-NAME")) & "', " & _
                                        " '" & padQuotes(ROW.Item("TELEPHONE")) & "', " & _
                                        " '" & padQuotes(ROW.Item("MOBIL")) & "'," & _
                                        " '" & padQuotes(ROW.Item("FAX")) & "', " & _
                                        " '" & padQuotes(ROW.Item("GARMENT-REG")) & "'," & _
                                        " '" & ROW.Item("GR-EXP-DATE") & "', " & _
                                        " '" & padQuotes(ROW.Item("PROCESS-CODE")) & "', " & _
                                        " '" & ROW.Item("DATE-LAST-ORDER") & "', " & _
                                        " '" & padQuotes(ROW.Item("STATUS")) & "', " & _
                                        " '" & padQuotes(ROW.Item("NOTES")) & "', " & _
                                        " '" & padQuotes(ROW.Item("REGULAR-TERMS")) & "'," & _
                                        " '" & ROW.Item("DATE-CREATED") & "', " & _
                                        " '" & ROW.Item("DATE-LAST-CHANGD") & "'," & _
                                       " '" & padQuotes(ROW.Item("WORKERS-COMP-NO")) & "', " & _
                                        " '" & padQuotes(ROW.Item("POLICY-NO")) & "', " & _
                                        " '" & ROW.Item("POLICY-EXP-DATE") & "'," & _
                                        " '" & padQuotes(ROW.Item("EMAIL")) & "', " & _
                                        " '" & padQuotes(ROW.Item("WEBSITE")) & "', " & _
                                        " '" & padQuotes(ROW.Item("FILLER20")) & "', " & _
                                        " '" & Rec_Loc_Str & "'" & _
                                         ")"
                Application.DoEvents()


                ' Runs on whatever connection and transaction the caller has set on Command; a
                ' refused row throws into the Catch below before any table entry is written for
                ' it.
                Command.ExecuteNonQuery()
                Application.DoEvents()

                ' Together with the steps after the table entry and at the end of the loop, one
                ' vendor can move the bar up to three times.
                UpdateProgress()

                ''TABLES ENTRIES
                Select Case ROW.Item("VENDOR-TYPE").ToString.Trim()
                    ' Types M and C become tables 34 and 12 and are skipped while AMS2 option 2175
                    ' is on. AG, PE and PS keep their own code, VA is written as table VS, and any
                    ' other trimmed type adds no entry.
                    Case "M"
                        ' Exit Select leaves only the Select, so the DoEvents and progress step
                        ' after it still run, and so does the next row.
                        If MOD_Global.RBSSQL.CheckForAMS2Option(2175) Then
                            Exit Select
                        End If

                        UpdateProgress()
                        INSERT_AMS2_TABLE(Command, ROW, "34")
                    Case "C"

                        If MOD_Global.RBSSQL.CheckForAMS2Option(2175) Then
                            Exit Select
                        End If

                        UpdateProgress()
                        INSERT_AMS2_TABLE(Command, ROW, "12")
                    Case "AG"
                        UpdateProgress()
                        INSERT_AMS2_TABLE(Command, ROW, "AG")
                    Case "PE"
                        UpdateProgress()
                        INSERT_AMS2_TABLE(Command, ROW, "PE")
                    Case "PS"
                        UpdateProgress()
                        INSERT_AMS2_TABLE(Command, ROW, "PS")
                    Case "VA"
                        UpdateProgress()
                        INSERT_AMS2_TABLE(Command, ROW, "VS")
                End Select
                Application.DoEvents()
            Catch ex As Exception
                ' A row the host refuses fails the whole save: ProcessTable shows the error and
                ' rolls the host transaction back.
                Throw
            End Try
            UpdateProgress()
        Next

    End Sub

    ''' <summary>
    ''' Writes one AMS2 table entry for a new vendor twice: first to AMS2.TABLE through the caller's
    ''' ODBC command, then to AMS2_TABLE through RBSSQL.DBupdate on SQLConnection. Both rows carry
    ''' the same house code and the same key, made of the table number followed by the account
    ''' number; table 34 and account A100, for example, give 34A100. The house code is the third and
    ''' fourth characters of CurrentCatalog, so a catalog name shorter than four characters makes
    ''' Substring throw before anything is sent.
    ''' </summary>
    Private Sub INSERT_AMS2_TABLE(ByVal command As OdbcCommand, ByVal row As DataRow, ByVal Table_no As String)

        UiStatusBar1.Panels(1).Text = "Processing Adding HP " & Table_no.Trim & "..."
        Application.DoEvents()

        ' The next record location is taken once, so both inserts carry the same number: quoted as
        ' text in the first, bare in the second.
        Dim Rec_Loc_Str As String = MOD_Global.GetAMS2NextRecordLoc
        AMS2_Rec_Loc = Val(Rec_Loc_Str)


        ''''INSERT ONLY NEW VALUES
        command.CommandText = _
                           " INSERT INTO AMS2.TABLE " + _
                           "(HOUSE," + _
                           "TABLE_NO," + _
                           "TABLE_KEY," + _
                           "LITERAL," + _
                           "RECORD_LOC" + _
                           ") VALUES (" + _
                           "'" + Profiler.CurrentCatalog.Substring(2, 2) + "'," + _
                           " '" + Table_no.Trim + "'," + _
                           " '" + Table_no & _
                            padQuotes(row.Item("ACCOUNT-NO")) & "'," & _
                           " '" & padQuotes(row.Item("NAME")) & "'," & _
                           " '" & Rec_Loc_Str & "'" & _
                           ")"



        Application.DoEvents()
        ' If this insert fails, the exception leaves before the second insert runs, so AMS2_TABLE
        ' never gets an entry that AMS2.TABLE lacks.
        command.ExecuteNonQuery()
        Application.DoEvents()

        ''POST TO AMS2.DBF
        MOD_Global.RBSSQL.DBupdate( _
                           " INSERT INTO AMS2_TABLE " + _
                           "(HOUSE," + _
                           "[TABLE-NO]," + _
                           "[TABLE-KEY]," + _
                           "[LITERAL]," + _
                           "[RECORD-LOC]" + _
                           ") VALUES (" + _
                           "'" + Profiler.CurrentCatalog.Substring(2, 2) + "'," + _
                           " '" + Table_no.Trim + "'," + _
                           " '" + Table_no.Trim & _
                            padQuotes(row.Item("ACCOUNT-NO")) & "'," & _
                           " '" & padQuotes(row.Item("NAME")) & "'," & _
                           " " & Rec_Loc_Str & _
                           ")", _
                           SQLConnection)

        Application.DoEvents()

    End Sub

    ''' <summary>Changed contacts go to ALNETO.VENDOR and AMS2.TABLE through the Document tab's control, which holds the step.</summary>
    Private Sub ProcessALNETOChanges(ByVal command As OdbcCommand)
        A6910F011.ProcessALNETOChanges(command, Me.PUBDataSet)
    End Sub

End Class
