Option Strict Off
Imports ZenvoMex
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
''' <summary>
''' Maps numbered record calls onto SQL Server tables. Each call resolves BASE and DSET to a
''' bracketed table name, runs one query and reports the outcome as a fixed-width status string.
''' That string is kept per dataset number in FM_STATUS_AREA, so the next call resumes from the
''' stored position. Reads are flattened from the DataSet FM into a fixed-width text buffer, and
''' writes cut such a buffer back into SQL literals using the same field widths.
''' </summary>
Public Class HP3000
    ''' <summary>
    ''' Backs LOOKUP_KEY. Mode 7 of the two DBget overloads without a key parameter matches against
    ''' this value.
    ''' </summary>
    Private FM_LOOKUP_KEY As String
    Private FM_LOOKUP_KEY_TYPE As String
    Private FM_LOOKUP_RESULT As String
    Private FM_CHAIN As String
    ''' <summary>
    ''' Holds the last result filled for each table name. DBupdate and DBdelete build on it, so a
    ''' DBget or DBfind on the same table has to run first.
    ''' </summary>
    Private FM As New DataSet
    Private FM_DATATABLE As New DataTable
    Private PROFILE As New Profiler
    ''' <summary>
    ''' Built by DBOPEN and handed to every SqlDataAdapter in DBfind and FillFMDataset. DBOPEN must
    ''' therefore run before any read.
    ''' </summary>
    Dim FMSQLConnection As SqlConnection
    Dim FMSQLselectCMD As SqlCommand
    Dim FMSQLDataAdapter As SqlDataAdapter
    Dim FMSQLDataRow As DataRow
    Dim FMDataRowsCommandBuilder As SqlCommandBuilder
    Dim FMsELECTCMD As String
    Dim FMError As String
    Dim FMTableName As String
    Dim FMDatabaseName As String
    ''' <summary>
    ''' Shared, so every instance of the class reads and overwrites the same record buffer.
    ''' DB_BUFFER exposes it and FillHD1 rebuilds it on each row read.
    ''' </summary>
    Public Shared M_HD1 As String
    ''' <summary>
    ''' One status string per dataset number, indexes 0 to 1000, Nothing until a call stores one.
    ''' The slot is where a read position survives between calls, because the fields below are
    ''' reloaded from it.
    ''' </summary>
    Dim FM_STATUS_AREA(1000) As String
    ''' <summary>
    ''' Working copies of the status fields, in the order FormatStatusArea writes them. They belong
    ''' to the instance, not to a dataset, so each call reloads them from its own slot before use.
    ''' </summary>
    Dim c_w As Integer = 0
    Dim d_l As Integer = 0
    Dim r_n As Integer = 0
    Dim c_l As Integer = 0
    Dim b_a As Integer = 0
    Dim f_a As Integer = 0
    ''' <summary>
    ''' One-based index into the current table of FM; 0 means no row has been selected yet.
    ''' </summary>
    Dim RowNumber As Integer = 0
    Property CHAIN() As String
        Get
            Return FM_CHAIN
        End Get
        Set(ByVal Value As String)
            FM_CHAIN = Value
        End Set
    End Property
    ''' <summary>
    ''' Takes any value but stores it as text through CType. A number set here is therefore matched
    ''' as a quoted string by DBget mode 7.
    ''' </summary>
    Property LOOKUP_KEY() As Object
        Get
            Return FM_LOOKUP_KEY
        End Get
        Set(ByVal Value As Object)
            FM_LOOKUP_KEY = CType(Value, String)
        End Set
    End Property
    Property LOOKUP_KEY_TYPE() As String
        Get
            Return FM_LOOKUP_KEY_TYPE
        End Get
        Set(ByVal Value As String)
            FM_LOOKUP_KEY_TYPE = Value
        End Set
    End Property
    Property LOOKUP_RESULT() As String
        Get
            Return FM_LOOKUP_RESULT
        End Get
        Set(ByVal Value As String)
            FM_LOOKUP_RESULT = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes the shared M_HD1, so a value set here is seen by every instance until the
    ''' next successful DBget replaces it.
    ''' </summary>
    Property DB_BUFFER() As String
        Get
            Return M_HD1
        End Get
        Set(ByVal Value As String)
            M_HD1 = Value
        End Set
    End Property
    ''' <summary>
    ''' Only creates the connection from Profiler.SQLConnection; BASE, PASSWORD, MODE_OPEN and
    ''' STATUS_AREA have no effect. The connection is not opened here, because SqlDataAdapter.Fill
    ''' opens and closes a closed connection itself.
    ''' </summary>
    Public Sub DBOPEN(ByVal BASE As String, ByVal PASSWORD As String, ByVal MODE_OPEN As Short, ByVal STATUS_AREA As String)

        FMSQLConnection = New SqlConnection(Profiler.SQLConnection)

    End Sub
    ''' <summary>
    ''' Returns a status with every field zero except the current row. The returned string is not
    ''' written into STATUS_AREA.
    ''' </summary>
    Public Function DBCLOSE(ByVal BASE As String, ByVal DSET As String, ByVal MODE_OPEN As Short, ByRef STATUS_AREA As String) As String
        ' Mode 1 needs DBOPEN to have run, since it calls Close on the connection field.
        If MODE_OPEN = 1 Then
            FMSQLConnection.Close()
        End If
        ' Mode 3 forgets the position for one dataset. The next DBget on that DSET finds the slot
        ' empty, starts from zero and reloads the table in mode 2.
        If MODE_OPEN = 3 Then
            RowNumber = 0
            FM_STATUS_AREA(Val(DSET)) = Nothing
        End If
        Return FormatStatusArea(0, 0, 0, 0, 0, 0, RowNumber)
    End Function
    ''' <summary>
    ''' Inserts one record. ITEM selects the columns whose order and types drive the insert, and HD1
    ''' supplies their values as one fixed-width string. Condition 11 is reported when the SQL
    ''' object returns an error text, otherwise 0. All position fields are reset, so a read sequence
    ''' on this DSET restarts afterwards.
    ''' </summary>
    Public Function DBput(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String, ByVal ITEM As String, ByRef HD1 As String) As String
        Dim SQLObject As New SQL(SQL.DatabaseType.SQL)
        Dim FMSQLDataset As New DataSet
        Dim FMSQLDatatable As New DataTable
        ' Resolves the three-part table name into FMTableName through the ByRef parameter.
        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName)
        c_w = 0
        d_l = Val(DSET)
        r_n = 0
        c_l = 0
        b_a = 0
        f_a = 0
        RowNumber = 0

        ' The table given to SQLObject here is the one AddSQL reads columns from below. The column
        ' list in ITEM thus decides which fields the buffer must carry and in what order.
        With SQLObject
            .ConnectionString = Profiler.SQLConnection
            ._Dataset = FMSQLDataset
            ._DataTable = FMSQLDatatable
            .SQLTable = FMTableName
            .flag = "SQL"
            .SQLStatement = " SELECT " & ITEM & " FROM " & FMTableName
            .dbInfo()
        End With
        ' The insert text replaces the SELECT statement on the same SQL object before DBupdate
        ' sends it.
        SQLObject.SQLStatement = AddSQL(FMSQLDatatable, FMTableName, HD1)
        SQLObject.DBupdate()
        If SQLObject._Error > "" Then
            c_w = 11
        Else
            c_w = 0
        End If
        ' Storing the status in the slot before returning keeps the slot, STATUS_AREA and the
        ' return value identical.
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, r_n, c_l, b_a, f_a, RowNumber)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBput = FM_STATUS_AREA(d_l)
    End Function
    ''' <summary>
    ''' Rewrites the current record of a DSET from HD1. The column layout comes from the table last
    ''' filled into FM under the same name, and the target row is the RECORD-LOC value r_n that
    ''' DBget stored in the slot. The slot must already hold a status, because Substring is called
    ''' on it. Condition 1 is reported when the SQL object returns an error text.
    ''' </summary>
    Public Function DBupdate(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String, ByVal ITEM As String, ByRef HD1 As String) As String
        Dim SQLObject As New SQL(SQL.DatabaseType.SQL)

        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName)
        c_w = 0
        d_l = Val(DSET)
        ' Offsets follow FormatStatusArea: two 5-character fields, then 10-character fields
        ' starting at 10, 20, 30, 40 and 50.
        r_n = Val(FM_STATUS_AREA(d_l).Substring(10, 10))
        c_l = Val(FM_STATUS_AREA(d_l).Substring(20, 10))
        b_a = Val(FM_STATUS_AREA(d_l).Substring(30, 10))
        f_a = Val(FM_STATUS_AREA(d_l).Substring(40, 10))
        RowNumber = Val(FM_STATUS_AREA(d_l).Substring(50, 10))
        With SQLObject
            .ConnectionString = Profiler.SQLConnection
            ._Dataset = FM
            ._DataTable = FM_DATATABLE
            .SQLTable = FMTableName
            .flag = "SQL"
            ' QUOTED_IDENTIFIER OFF makes SQL Server read double-quoted text as string literals,
            ' which UpdateSQL emits for most string values.
            .SQLStatement = " SET QUOTED_IDENTIFIER OFF UPDATE " & FMTableName & " SET " & UpdateSQL(FM.Tables(FMTableName), FMTableName, HD1) & " WHERE [RECORD-LOC]=" & r_n

            .DBupdate()

        End With
        If SQLObject._Error > "" Then
            c_w = 1
        Else
            c_w = 0
        End If
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, r_n, c_l, b_a, f_a, RowNumber)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBupdate = FM_STATUS_AREA(d_l)
    End Function
    ''' <summary>
    ''' Deletes the current record of a DSET by its stored RECORD-LOC. It returns condition 11
    ''' without contacting the server when nothing has ever been read into FM. The local row and the
    ''' stored position stay unchanged, so RowNumber and c_l still count the deleted row.
    ''' </summary>
    Public Function DBdelete(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String) As String
        Dim SQLObject As SQL
        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName)
        c_w = 0
        d_l = Val(DSET)
        r_n = Val(FM_STATUS_AREA(d_l).Substring(10, 10))
        c_l = Val(FM_STATUS_AREA(d_l).Substring(20, 10))
        b_a = Val(FM_STATUS_AREA(d_l).Substring(30, 10))
        f_a = Val(FM_STATUS_AREA(d_l).Substring(40, 10))
        RowNumber = Val(FM_STATUS_AREA(d_l).Substring(50, 10))

        ' A DataSet with no tables means no DBget or DBfind has filled anything yet.
        If FM.Tables.Count = 0 Then
            c_w = 11
            FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, r_n, c_l, b_a, f_a, RowNumber)
            STATUS_AREA = FM_STATUS_AREA(d_l)
            Return FM_STATUS_AREA(d_l)
        End If

        SQLObject = New SQL(SQL.DatabaseType.SQL)
        With SQLObject
            .ConnectionString = Profiler.SQLConnection
            ._Dataset = FM
            ._DataTable = FM_DATATABLE
            .SQLTable = FMTableName
            .flag = "SQL"
            ' r_n comes from the slot, so the row deleted is the last one DBget positioned on for
            ' this DSET.
            .SQLStatement = " DELETE  FROM " & FMTableName & " WHERE ([RECORD-LOC]=" & r_n & ")"
            .DBupdate()

        End With
        If SQLObject._Error > "" Then
            c_w = 11
        Else
            c_w = 0
        End If
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, r_n, c_l, b_a, f_a, RowNumber)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBdelete = FM_STATUS_AREA(d_l)
    End Function
    ''' <summary>
    ''' Loads all rows whose CHAIN column equals a numeric key and leaves the position before the
    ''' first row. The status is stored with c_l set to the number of rows found and RowNumber 0. A
    ''' later DBget in mode 5 or 2 therefore moves to row 1: with three matches, three mode 5 calls
    ''' return rows 1, 2 and 3, and the fourth reports condition 15.
    ''' </summary>
    Public Function DBfind(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String, ByVal CHAIN As String, ByVal LOOKUP_KEY As Integer) As String
        d_l = Val(DSET)
        If IsDBNull(FM) Then FM = New DataSet
        FM_DATATABLE = New DataTable
        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName)

        ' Clearing first keeps rows from an earlier read out of the count, because Fill would
        ' otherwise add to the existing table.
        If FM.Tables.Contains(FMTableName) Then
            FM.Tables(FMTableName).Clear()
        End If
        ' The integer key is appended unquoted; the column name is bracketed with any ] doubled.
        FMsELECTCMD = " SELECT * FROM " & FMTableName & " WHERE " & BracketName(CHAIN) & "=" & LOOKUP_KEY & " "
        FMSQLDataAdapter = New SqlDataAdapter(FMsELECTCMD, FMSQLConnection)
        FMDataRowsCommandBuilder = New SqlCommandBuilder(FMSQLDataAdapter)
        FMDataRowsCommandBuilder.QuotePrefix = "["
        FMDataRowsCommandBuilder.QuoteSuffix = "]"
        ' AddWithKey also loads the primary key, so Fill into an existing table updates rows with
        ' matching keys instead of adding duplicates.
        FMSQLDataAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try
            FMSQLDataAdapter.Fill(FM, FMTableName)
        Catch myerror As Exception
            MsgBox(myerror.Message)
            c_w = 17
            FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, 0, 0, 0, 0, 0)
            STATUS_AREA = FM_STATUS_AREA(d_l)
            Return FM_STATUS_AREA(d_l)
        End Try
        ' Condition 17 marks an empty result. f_a is 1 only when at least one row exists.
        If FM.Tables(FMTableName).Rows.Count > 0 Then
            c_w = 0
            f_a = 1
        Else
            c_w = 17
            f_a = 0
        End If
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, 0, FM.Tables(FMTableName).Rows.Count, 0, f_a, 0)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBfind = FM_STATUS_AREA(d_l)
    End Function
    ''' <summary>
    ''' Same as the numeric DBfind, but the key is sent as a single-quoted literal.
    ''' </summary>
    Public Function DBfind(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String, ByVal CHAIN As String, ByVal LOOKUP_KEY As String) As String
        d_l = Val(DSET)
        If IsDBNull(FM) Then FM = New DataSet
        FM_DATATABLE = New DataTable
        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName)

        If FM.Tables.Contains(FMTableName) Then
            FM.Tables(FMTableName).Clear()
        End If
        ' Single quotes inside the key are doubled, so O'Brien is sent as 'O''Brien'.
        FMsELECTCMD = " SELECT * FROM " & FMTableName & " WHERE " & BracketName(CHAIN) & "='" & Replace(LOOKUP_KEY, "'", "''") & "' "
        FMSQLDataAdapter = New SqlDataAdapter(FMsELECTCMD, FMSQLConnection)
        FMDataRowsCommandBuilder = New SqlCommandBuilder(FMSQLDataAdapter)
        FMDataRowsCommandBuilder.QuotePrefix = "["
        FMDataRowsCommandBuilder.QuoteSuffix = "]"
        FMSQLDataAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try
            FMSQLDataAdapter.Fill(FM, FMTableName)
        Catch myerror As Exception
            MsgBox(myerror.Message)
            c_w = 17
            FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, 0, 0, 0, 0, 0)
            STATUS_AREA = FM_STATUS_AREA(d_l)
            Return FM_STATUS_AREA(d_l)
        End Try

        If FM.Tables(FMTableName).Rows.Count > 0 Then
            c_w = 0
            f_a = 1
        Else
            c_w = 17
            f_a = 0
        End If
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, 0, FM.Tables(FMTableName).Rows.Count, 0, f_a, 0)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBfind = FM_STATUS_AREA(d_l)
    End Function

    ''' <summary>
    ''' Reads one record of a DSET according to MODE, copies it into HD1 and returns the new status.
    ''' The position is carried over from the slot, except r_n, which keeps the instance field's
    ''' value until a row is selected. Modes 1, 3 and 8 move nothing, so they return the row already
    ''' current if it is still in range. Modes 2 and 5 step forward, mode 6 steps back, and modes 4
    ''' and 7 run a new query.
    ''' </summary>
    Public Function DBget(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String, ByVal ITEM As String, ByRef HD1 As String, ByVal CHAIN As String) As String
        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName, FMDatabaseName)
        c_w = 0
        d_l = Val(DSET)

        ' An empty slot means a fresh start for this DSET.
        If FM_STATUS_AREA(d_l) Is Nothing Then
            r_n = 0
            c_l = 0
            b_a = 0
            f_a = 0
            RowNumber = 0
        Else
            ' r_n is not reloaded here; it is recomputed below from the selected row.
            c_l = Val(FM_STATUS_AREA(d_l).Substring(20, 10))
            b_a = Val(FM_STATUS_AREA(d_l).Substring(30, 10))
            f_a = Val(FM_STATUS_AREA(d_l).Substring(40, 10))
            RowNumber = Val(FM_STATUS_AREA(d_l).Substring(50, 10))
        End If

        Select Case MODE
            Case 1
            Case 2
                ' Mode 2 queries the whole table only when no position and no count exist. After a
                ' DBfind, c_l is already set, so mode 2 just walks the found rows. For example,
                ' with a 3-row table the calls yield rows 1, 2 and 3, and the fourth finds
                ' RowNumber 4 above c_l and reports condition 11.
                If RowNumber = 0 And c_l = 0 Then
                    Call FillFMDataset(FMTableName, " SELECT " & ITEM & " FROM " & FMTableName, c_w)
                    If Not c_w = 17 Then
                        RowNumber = 1
                        c_l = FM.Tables(FMTableName).Rows.Count
                    End If
                Else
                    ' b_a and f_a are set to the neighbouring positions, so stepping from row 1
                    ' stores 1 and 3 around row 2.
                    RowNumber = RowNumber + 1
                    b_a = RowNumber - 1
                    f_a = RowNumber + 1
                End If
            Case 3
            ' Mode 4 takes Val(CHAIN) as the RECORD-LOC to read. Text that does not start with a
            ' number yields 0.
            Case 4
                '/# MODE 4 READ DIRECT #/;
                FillFMDataset(FMTableName, " SELECT " & ITEM & " FROM " & FMTableName & " WHERE [RECORD-LOC]=" & Val(CHAIN), c_w)
                If Not c_w = 17 Then
                    RowNumber = 1
                    c_l = FM.Tables(FMTableName).Rows.Count
                End If
            ' Mode 5 performs no bounds check of its own; running past c_l is caught by the range
            ' test below.
            Case 5
                '/# MODE 5 READ NEXT #/;
                RowNumber = RowNumber + 1
                b_a = RowNumber - 1
                f_a = RowNumber + 1
            ' From row 1 this moves to 0, which fails the range test and reports condition 14.
            Case 6
                '/# MODE 6 READ PREVIOUS #/;
                RowNumber = RowNumber - 1
                b_a = RowNumber - 1
                f_a = RowNumber + 1
            ' This overload has no key parameter, so the value set through LOOKUP_KEY is matched
            ' as a quoted string against the CHAIN column.
            Case 7
                '/# MODE 7 READ BY CHAIN @#/;
                FillFMDataset(FMTableName, " SELECT * FROM " & FMTableName & " WHERE " & BracketName(CHAIN) & "='" & Replace(FM_LOOKUP_KEY, "'", "''") & "' ", c_w)
                If Not c_w = 17 Then
                    RowNumber = 1
                    c_l = FM.Tables(FMTableName).Rows.Count
                End If
            Case 8
        End Select
        ' Rows.Count is only evaluated when the table exists. The row must lie between 1 and c_l.
        If FM.Tables.Contains(FMTableName) AndAlso FM.Tables(FMTableName).Rows.Count > 0 And RowNumber <= c_l And RowNumber > 0 Then
            ' The selected columns must include RECORD-LOC, because its value becomes r_n for a
            ' later DBupdate or DBdelete.
            r_n = FM.Tables(FMTableName).Rows.Item(RowNumber - 1)("RECORD-LOC")
            ' FillHD1 reads FMTableName and RowNumber from the fields, so both must be set as
            ' above before this call.
            FillHD1(FMTableName, CStr(MODE), M_HD1, c_w)
            If c_w = 0 Then
                HD1 = M_HD1
            End If
        Else
            ' When no row is in range, the condition depends only on the mode.
            Select Case MODE
                Case "1", "8"
                    c_w = 17
                Case "2"
                    c_w = 11
                Case "3"
                    c_w = 10
                Case "4"
                    c_w = 17
                Case "5"
                    c_w = 15
                Case "6"
                    c_w = 14
                Case "7"
                    c_w = 17
            End Select
        End If

        ' FormatStatusArea also resets every working field to the stored values, so the slot and
        ' the fields agree after each call.
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, r_n, c_l, b_a, f_a, RowNumber)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBget = FM_STATUS_AREA(d_l)
    End Function
    ''' <summary>
    ''' Same logic as the String-CHAIN overload, but CHAIN is an Integer. Mode 4 uses it directly as
    ''' the RECORD-LOC, and mode 7 brackets its digits as the column name.
    ''' </summary>
    Public Function DBget(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String, ByVal ITEM As String, ByRef HD1 As String, ByVal CHAIN As Integer) As String
        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName)
        c_w = 0
        d_l = Val(DSET)
        If FM_STATUS_AREA(d_l) Is Nothing Then
            r_n = 0
            c_l = 0
            b_a = 0
            f_a = 0
            RowNumber = 0
        Else
            c_l = Val(FM_STATUS_AREA(d_l).Substring(20, 10))
            b_a = Val(FM_STATUS_AREA(d_l).Substring(30, 10))
            f_a = Val(FM_STATUS_AREA(d_l).Substring(40, 10))
            RowNumber = Val(FM_STATUS_AREA(d_l).Substring(50, 10))
        End If

        Select Case MODE
            Case 1
            Case 2
                If RowNumber = 0 And c_l = 0 Then
                    Call FillFMDataset(FMTableName, " SELECT " & ITEM & " FROM " & FMTableName, c_w)
                    If Not c_w = 17 Then
                        RowNumber = 1
                        c_l = FM.Tables(FMTableName).Rows.Count
                    End If
                Else
                    RowNumber = RowNumber + 1
                    b_a = RowNumber - 1
                    f_a = RowNumber + 1
                End If
            Case 3
            Case 4
                '/# MODE 4 READ DIRECT #/;
                FillFMDataset(FMTableName, " SELECT " & ITEM & " FROM " & FMTableName & " WHERE [RECORD-LOC]=" & Val(CHAIN), c_w)
                If Not c_w = 17 Then RowNumber = 1 : c_l = FM.Tables(FMTableName).Rows.Count
            Case 5
                '/# MODE 5 READ NEXT #/;
                RowNumber = RowNumber + 1
                b_a = RowNumber - 1
                f_a = RowNumber + 1
            Case 6
                '/# MODE 6 READ PREVIOUS #/;
                RowNumber = RowNumber - 1
                b_a = RowNumber - 1
                f_a = RowNumber + 1
            Case 7
                '/# MODE 7 READ BY CHAIN @#/;
                Call FillFMDataset(FMTableName, " SELECT * FROM " & FMTableName & " WHERE " & BracketName(CHAIN) & "='" & Replace(FM_LOOKUP_KEY, "'", "''") & "' ", c_w)
                If Not c_w = 17 Then RowNumber = 1 : c_l = FM.Tables(FMTableName).Rows.Count
            Case 8
        End Select
        If FM.Tables.Contains(FMTableName) AndAlso FM.Tables(FMTableName).Rows.Count > 0 And RowNumber <= c_l And RowNumber > 0 Then
            r_n = FM.Tables(FMTableName).Rows.Item(RowNumber - 1)("RECORD-LOC")
            FillHD1(FMTableName, CStr(MODE), M_HD1, c_w)
            If c_w = 0 Then HD1 = M_HD1
        Else
            Select Case MODE
                Case "1", "8"
                    c_w = 17
                Case "2"
                    c_w = 11
                Case "3"
                    c_w = 10
                Case "4"
                    c_w = 17
                Case "5"
                    c_w = 15
                Case "6"
                    c_w = 14
                Case "7"
                    c_w = 17
            End Select
        End If
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, r_n, c_l, b_a, f_a, RowNumber)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBget = FM_STATUS_AREA(d_l)
    End Function
    ''' <summary>
    ''' Chain read with a String key passed in. The parameter FM_LOOKUP_KEY hides the field of the
    ''' same name, so mode 7 matches the argument rather than LOOKUP_KEY.
    ''' </summary>
    Public Function DBget(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String, ByVal ITEM As String, ByRef HD1 As String, ByVal CHAIN As String, ByVal FM_LOOKUP_KEY As String) As String
        '===BY CHAIN     Primary key String
        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName)
        c_w = 0
        d_l = Val(DSET)
        If FM_STATUS_AREA(d_l) Is Nothing Then
            r_n = 0
            c_l = 0
            b_a = 0
            f_a = 0
            RowNumber = 0
        Else
            c_l = Val(FM_STATUS_AREA(d_l).Substring(20, 10))
            b_a = Val(FM_STATUS_AREA(d_l).Substring(30, 10))
            f_a = Val(FM_STATUS_AREA(d_l).Substring(40, 10))
            RowNumber = Val(FM_STATUS_AREA(d_l).Substring(50, 10))
        End If
        Select Case MODE
            Case 1
            Case 2
                If RowNumber = 0 And c_l = 0 Then
                    Call FillFMDataset(FMTableName, " SELECT " & ITEM & " FROM " & FMTableName, c_w)
                    If Not c_w = 17 Then RowNumber = 1 : c_l = FM.Tables(FMTableName).Rows.Count
                Else
                    RowNumber = RowNumber + 1
                    b_a = RowNumber - 1
                    f_a = RowNumber + 1
                End If
            Case 3
            Case 4
                '/# MODE 4 READ DIRECT #/;
                Call FillFMDataset(FMTableName, " SELECT " & ITEM & " FROM " & FMTableName & " WHERE [RECORD-LOC]=" & Val(CHAIN), c_w)
                If Not c_w = 17 Then RowNumber = 1 : c_l = FM.Tables(FMTableName).Rows.Count
            Case 5
                '/# MODE 5 READ NEXT #/;
                RowNumber = RowNumber + 1
                b_a = RowNumber - 1
                f_a = RowNumber + 1
            Case 6
                '/# MODE 6 READ PREVIOUS #/;
                RowNumber = RowNumber - 1
                b_a = RowNumber - 1
                f_a = RowNumber + 1
            Case 7
                '/# MODE 7 READ BY CHAIN @#/;
                Call FillFMDataset(FMTableName, " SELECT * FROM " & FMTableName & " WHERE " & BracketName(CHAIN) & "='" & Replace(FM_LOOKUP_KEY, "'", "''") & "' ", c_w)
                If Not c_w = 17 Then RowNumber = 1 : c_l = FM.Tables(FMTableName).Rows.Count
            Case 8
        End Select
        If FM.Tables.Contains(FMTableName) AndAlso FM.Tables(FMTableName).Rows.Count > 0 And RowNumber <= c_l And RowNumber > 0 Then
            r_n = FM.Tables(FMTableName).Rows.Item(RowNumber - 1)("RECORD-LOC")
            FillHD1(FMTableName, CStr(MODE), M_HD1, c_w)
            If c_w = 0 Then HD1 = M_HD1
        Else
            Select Case MODE
                Case "1", "8"
                    c_w = 17
                Case "2"
                    c_w = 11
                Case "3"
                    c_w = 10
                Case "4"
                    c_w = 17
                Case "5"
                    c_w = 15
                Case "6"
                    c_w = 14
                Case "7"
                    c_w = 17
            End Select
        End If
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, r_n, c_l, b_a, f_a, RowNumber)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBget = FM_STATUS_AREA(d_l)
    End Function
    ''' <summary>
    ''' Chain read with an Integer key passed in. As in the previous overload, the parameter hides
    ''' the field, and here mode 7 appends the key unquoted.
    ''' </summary>
    Public Function DBget(ByVal BASE As String, ByVal DSET As String, ByVal MODE As Short, ByRef STATUS_AREA As String, ByVal ITEM As String, ByRef HD1 As String, ByVal CHAIN As String, ByVal FM_LOOKUP_KEY As Integer) As String
        '===BY CHAIN     Primary key Integer
        GetSQL_TableName_DatabaseName(BASE, DSET, FMTableName)
        c_w = 0
        d_l = Val(DSET)
        If FM_STATUS_AREA(d_l) Is Nothing Then
            r_n = 0
            c_l = 0
            b_a = 0
            f_a = 0
            RowNumber = 0
        Else
            c_l = Val(FM_STATUS_AREA(d_l).Substring(20, 10))
            b_a = Val(FM_STATUS_AREA(d_l).Substring(30, 10))
            f_a = Val(FM_STATUS_AREA(d_l).Substring(40, 10))
            RowNumber = Val(FM_STATUS_AREA(d_l).Substring(50, 10))
        End If
        ' The shared buffer is emptied first, so it is blank, not stale, when no row is read.
        M_HD1 = ""
        Select Case MODE
            Case 1
            Case 2
                If RowNumber = 0 And c_l = 0 Then
                    Call FillFMDataset(FMTableName, " SELECT " & ITEM & " FROM " & FMTableName, c_w)
                    If Not c_w = 17 Then
                        RowNumber = 1
                        c_l = FM.Tables(FMTableName).Rows.Count
                    End If
                Else
                    RowNumber = RowNumber + 1
                    b_a = RowNumber - 1
                    f_a = RowNumber + 1
                End If
            Case 3
            Case 4
                '/# MODE 4 READ DIRECT #/;
                Call FillFMDataset(FMTableName, " SELECT " & ITEM & " FROM " & FMTableName & " WHERE [RECORD-LOC]=" & Val(CHAIN), c_w)
                If Not c_w = 17 Then
                    RowNumber = 1
                    c_l = FM.Tables(FMTableName).Rows.Count
                End If
            Case 5
                '/# MODE 5 READ NEXT #/;
                RowNumber = RowNumber + 1
                b_a = RowNumber - 1
                f_a = RowNumber + 1
            Case 6
                '/# MODE 6 READ PREVIOUS #/;
                RowNumber = RowNumber - 1
                b_a = RowNumber - 1
                f_a = RowNumber + 1
            Case 7
                '/# MODE 7 READ BY CHAIN @#/;
                Call FillFMDataset(FMTableName, " SELECT * FROM " & FMTableName & " WHERE " & BracketName(CHAIN) & "=" & FM_LOOKUP_KEY & " ", c_w)
                If Not c_w = 17 Then RowNumber = 1 : c_l = FM.Tables(FMTableName).Rows.Count
            Case 8
        End Select

        If FM.Tables.Contains(FMTableName) AndAlso FM.Tables(FMTableName).Rows.Count > 0 And RowNumber <= c_l And RowNumber > 0 Then
            r_n = FM.Tables(FMTableName).Rows.Item(RowNumber - 1)("RECORD-LOC")
            FillHD1(FMTableName, CStr(MODE), M_HD1, c_w)
            If c_w = 0 Then HD1 = M_HD1
        Else
            Select Case MODE
                Case "1", "8"
                    c_w = 17
                Case "2"
                    c_w = 11
                Case "3"
                    c_w = 10
                Case "4"
                    c_w = 17
                Case "5"
                    c_w = 15
                Case "6"
                    c_w = 14
                Case "7"
                    c_w = 17
            End Select
        End If
        FM_STATUS_AREA(d_l) = FormatStatusArea(c_w, d_l, r_n, c_l, b_a, f_a, RowNumber)
        STATUS_AREA = FM_STATUS_AREA(d_l)
        DBget = FM_STATUS_AREA(d_l)
    End Function
    ''' <summary>
    ''' Builds an INSERT whose values are cut from HPData column by column in table order. String
    ''' columns take MaxLength characters, Int32 takes 10, Int16 takes 5 and Int64 takes 19. These
    ''' widths match what FillHD1 writes, so a buffer read by DBget can be inserted back. Columns of
    ''' other types add no value text and consume no characters.
    ''' </summary>
    Private Function AddSQL(ByVal addDatatable As DataTable, ByVal TableName As String, ByVal HPData As String) As String
        Dim i As Integer
        Dim ch1 As Integer = 1
        Dim s1 As String = ""
        Dim s As String = ""
        Dim FieldName As String = ""
        ch1 = 1
        ' QUOTED_IDENTIFIER OFF lets the double-quoted values below be read as string literals.
        s = " SET QUOTED_IDENTIFIER OFF INSERT INTO " & TableName & " ("
        For i = 0 To addDatatable.Columns.Count - 1
            s &= "[" & addDatatable.Columns(i).ColumnName & "],"
        Next
        ' Drops the trailing comma from the column list.
        s = Mid(s, 1, Len(s) - 1)
        s &= ") VALUES ("
        For i = 0 To addDatatable.Columns.Count - 1
            FieldName = addDatatable.Columns(i).DataType.Name
            ' Example: with a String column of MaxLength 4 followed by an Int32 column, buffer
            ' "ABCD+000000042" gives "ABCD" and 42. Val reads the sign and leading zeros.
            If FieldName = "String" Then
                s1 = Mid(HPData, ch1, addDatatable.Columns(i).MaxLength)
                ' Text with a double quote after its first character is single-quoted with single
                ' quotes doubled. Any other text is double-quoted with double quotes doubled, so
                ' a"b becomes 'a"b' and abc becomes "abc".
                If s1.IndexOf(""""c) > 0 Then
                    s &= "'" & Replace(s1, "'", "''") & "' "
                Else
                    s &= """" & Replace(s1, """", """""") & """ "
                End If
                ch1 = ch1 + addDatatable.Columns(i).MaxLength
            Else
                If FieldName = "Int32" Then
                    s &= Val(Mid(HPData, ch1, 10))
                    ch1 += 10
                Else
                    If FieldName = "Int16" Then
                        s &= Val(Mid(HPData, ch1, 5))
                        ch1 += 5
                    Else
                        If FieldName = "Int64" Then
                            s &= ODBC.Int64Text(Mid(HPData, ch1, 19))
                            ch1 += 19
                        End If
                    End If
                End If
            End If
            s &= ","
        Next
        ' Removes the comma added after the last value before closing the list.
        s = Mid(s, 1, Len(s) - 1)
        s &= ")"
        Return s
    End Function
    ''' <summary>
    ''' Builds the SET list "[col]=value,..." from HPData, using the same slicing widths and quoting
    ''' rules as AddSQL. The caller supplies the WHERE clause.
    ''' </summary>
    Private Function UpdateSQL(ByVal UPDatatable As DataTable, ByVal TableName As String, ByVal HPData As String) As String
        Dim i As Integer
        Dim ch1 As Integer = 1
        Dim s1 As String = ""
        Dim s As String = ""
        Dim FieldName As String = ""
        ch1 = 1
        For i = 0 To UPDatatable.Columns.Count - 1
            s &= "[" & UPDatatable.Columns(i).ColumnName & "]="
            FieldName = UPDatatable.Columns(i).DataType.Name
            If FieldName = "String" Then
                s1 = Mid(HPData, ch1, UPDatatable.Columns(i).MaxLength)
                If s1.IndexOf(""""c) > 0 Then
                    s &= "'" & Replace(s1, "'", "''") & "' "
                Else
                    s &= """" & Replace(s1, """", """""") & """ "
                End If
                ch1 = ch1 + UPDatatable.Columns(i).MaxLength
            Else
                If FieldName = "Int32" Then
                    s &= Val(Mid(HPData, ch1, 10))
                    ch1 += 10
                Else
                    If FieldName = "Int16" Then
                        s &= Val(Mid(HPData, ch1, 5))
                        ch1 += 5
                    Else
                        If FieldName = "Int64" Then
                            s &= ODBC.Int64Text(Mid(HPData, ch1, 19))
                            ch1 += 19
                        End If
                    End If
                End If
            End If
            s &= ","
        Next
        s = Mid(s, 1, Len(s) - 1)
        Return s
    End Function
    ''' <summary>
    ''' Builds "([col]=value) AND ..." from the stored values of row rn, quoting strings the way
    ''' AddSQL does. Numeric values are copied as text, and columns of other types add only the
    ''' column name and the closing bracket.
    ''' </summary>
    Private Function WhereSQL(ByVal UPDatatable As DataTable, ByVal TableName As String, ByVal SQLCatalog As String, ByVal HPData As String, ByVal rn As Integer) As String
        Dim i As Integer
        Dim s As String = ""
        Dim s1 As String = ""
        Dim FieldName As String = ""

        For i = 0 To UPDatatable.Columns.Count - 1
            s &= "([" & UPDatatable.Columns(i).ColumnName & "]="
            FieldName = UPDatatable.Columns(i).DataType.Name

            If FieldName = "String" Then
                s1 = CStr(UPDatatable.Rows(rn)(i))
                If s1.IndexOf(""""c) > 0 Then
                    s &= "'" & Replace(s1, "'", "''") & "' "
                Else
                    s &= """" & Replace(s1, """", """""") & """ "
                End If
            Else
                If FieldName = "Int32" Then
                    s &= CStr(UPDatatable.Rows(rn)(i))
                Else
                    If FieldName = "Int16" Then
                        s &= CStr(UPDatatable.Rows(rn)(i))
                    Else
                        If FieldName = "Int64" Then
                            s &= CStr(UPDatatable.Rows(rn)(i))
                        End If
                    End If
                End If
            End If
            s &= ") AND"
        Next
        ' Cuts the final "AND", leaving ") " at the end.
        s = Mid(s, 1, Len(s) - 3)
        Return s
    End Function
    ''' <summary>
    ''' Same INSERT as AddSQL, but it switches to SQLCatalog with USE and names the table as
    ''' dbo.[TableName]. The table needs at least one column.
    ''' </summary>
    Private Function AddHP3000(ByVal addDatatable As DataTable, ByVal TableName As String, ByVal SQLCatalog As String, ByVal HPData As String) As String
        Dim i As Integer
        Dim ch1 As Integer = 1
        Dim s1 As String = ""
        Dim s As String = ""
        Dim FieldName As String = ""
        ch1 = 1
        s = " SET QUOTED_IDENTIFIER OFF USE " & SQLCatalog & " INSERT INTO dbo.[" & TableName & "] ("
        ' The loop stops one short, so no trailing comma is written. After it ends, i holds Count
        ' - 1 and is reused to close the list with the last column.
        For i = 0 To addDatatable.Columns.Count - 2
            s &= "[" & addDatatable.Columns(i).ColumnName & "],"
        Next
        s &= "[" & addDatatable.Columns(i).ColumnName & "]) VALUES ("
        For i = 0 To addDatatable.Columns.Count - 1
            FieldName = addDatatable.Columns(i).DataType.Name

            If FieldName = "String" Then
                s1 = Mid(HPData, ch1, addDatatable.Columns(i).MaxLength)
                If s1.IndexOf(""""c) > 0 Then
                    s &= "'" & Replace(s1, "'", "''") & "' "
                Else
                    s &= """" & Replace(s1, """", """""") & """ "
                End If
                ch1 = ch1 + addDatatable.Columns(i).MaxLength
            Else
                If FieldName = "Int32" Then
                    s &= Val(Mid(HPData, ch1, 10))
                    ch1 += 10
                Else
                    If FieldName = "Int16" Then
                        s &= Val(Mid(HPData, ch1, 5))
                        ch1 += 5
                    Else
                        If FieldName = "Int64" Then
                            s &= ODBC.Int64Text(Mid(HPData, ch1, 19))
                            ch1 += 19
                        End If
                    End If
                End If
            End If
            s &= ","
        Next
        s = Mid(s, 1, Len(s) - 1)
        s &= ")"
        Return s
    End Function
    ''' <summary>
    ''' Produces the same SET list as UpdateSQL from the same slicing and quoting rules.
    ''' </summary>
    Private Function UpdateHP3000(ByVal UPDatatable As DataTable, ByVal TableName As String, ByVal SQLCatalog As String, ByVal HPData As String) As String
        Dim i As Integer
        Dim ch1 As Integer = 1
        Dim s1 As String = ""
        Dim s As String = ""
        Dim FieldName As String = ""
        ch1 = 1
        For i = 0 To UPDatatable.Columns.Count - 1
            s &= "[" & UPDatatable.Columns(i).ColumnName & "]="
            FieldName = UPDatatable.Columns(i).DataType.Name
            If FieldName = "String" Then
                s1 = Mid(HPData, ch1, UPDatatable.Columns(i).MaxLength)
                If s1.IndexOf(""""c) > 0 Then
                    s &= "'" & Replace(s1, "'", "''") & "' "
                Else
                    s &= """" & Replace(s1, """", """""") & """ "
                End If
                ch1 = ch1 + UPDatatable.Columns(i).MaxLength
            Else
                If FieldName = "Int32" Then
                    s &= Val(Mid(HPData, ch1, 10))
                    ch1 += 10
                Else
                    If FieldName = "Int16" Then
                        s &= Val(Mid(HPData, ch1, 5))
                        ch1 += 5
                    Else
                        If FieldName = "Int64" Then
                            s &= ODBC.Int64Text(Mid(HPData, ch1, 19))
                            ch1 += 19
                        End If
                    End If
                End If
            End If
            s &= ","
        Next
        s = Mid(s, 1, Len(s) - 1)
        Return s
    End Function
    ''' <summary>
    ''' Turns BASE and DSET into [database].dbo.[table_dataset] and returns it, also writing it to
    ''' TableName and the database to DatabaseName. The first two characters of both BASE and DSET
    ''' are skipped, and BASE is cut at the first ";". Example: BASE "xxAR.PUB;m" with DSET
    ''' "01CUSTOMERS" gives table AR and the current catalog, but the AR rule then forces PUB. The
    ''' result is [PUB].dbo.[AR_CUSTOMERS].
    ''' </summary>
    Private Function GetSQL_TableName_DatabaseName(ByVal BASE As String, ByVal DSET As String, Optional ByRef TableName As String = " ", Optional ByRef DatabaseName As String = "PUB") As String
        ' Here we make conversion k58 to [k58]
        Dim SQL_Base() As String = BASE.Substring(2).Split(";"c)
        ' A name after a dot picks the database; the word PUB there means the current catalog.
        Dim sqlbase() As String = SQL_Base(0).Split("."c)
        Dim TableN As String
        Dim SQLdatabasename As String
        If sqlbase.Length - 1 > 0 Then
            TableN = sqlbase(0)
            If sqlbase(1) = "PUB" Then
                SQLdatabasename = Profiler.CurrentCatalog
            Else
                SQLdatabasename = sqlbase(1)
            End If
        Else
            TableN = SQL_Base(0)
            SQLdatabasename = Profiler.CurrentCatalog
        End If
        ' These base names always resolve to PUB, and ALNETO and AMSAUX do so only for the listed
        ' datasets. Note that those datasets are compared with the full trimmed DSET, while the
        ' table name uses DSET from its third character on.
        Select Case TableN.Trim()
            Case "NABASE", "AR", "DISTR", "EDI", "EDP", "INV"
                SQLdatabasename = "PUB"
            Case "ALNETO"
                If DSET.Trim() = "VENDOR" Then SQLdatabasename = "PUB"
            Case "AMSAUX"
                If DSET.Trim() = "BOL-MAST" Or DSET.Trim() = "BOL-DETAIL" Then SQLdatabasename = "PUB"
        End Select
        ' BracketName doubles any ] so each part stays one identifier.
        TableName = BracketName(SQLdatabasename) & ".dbo." & BracketName(TableN.Trim() & "_" & DSET.Substring(2).Trim())
        DatabaseName = SQLdatabasename
        Return TableName
    End Function
    ''' <summary>
    ''' Replaces the rows of TableName in FM with the result of SQLStatement. On failure it shows
    ''' the message and sets condition to 17; otherwise condition is left as the caller set it, and
    ''' callers clear it to 0 first.
    ''' </summary>
    Private Sub FillFMDataset(ByVal TableName As String, ByVal SQLStatement As String, ByRef condition As Integer)
        If IsDBNull(FM) Then FM = New DataSet
        ' Clearing keeps RowNumber and c_l counted over the new result only.
        If FM.Tables.Contains(TableName) Then
            FM.Tables(TableName).Clear()
        End If
        FMSQLDataAdapter = New SqlDataAdapter(SQLStatement, FMSQLConnection)
        FMDataRowsCommandBuilder = New SqlCommandBuilder(FMSQLDataAdapter)
        ' Key information lets later fills of the same table match rows by primary key.
        FMSQLDataAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try
            FMSQLDataAdapter.Fill(FM, TableName)
        Catch myerror As Exception
            MsgBox(myerror.Message)
            condition = 17
        End Try
    End Sub
    ''' <summary>
    ''' Flattens the row at RowNumber of the FMTableName table into M_HD1. Strings are padded or cut
    ''' to MaxLength with LSet, and integers are signed with leading zeros. The TableName argument
    ''' is not consulted; the field FMTableName is. On success condition becomes 0 and data receives
    ''' the buffer.
    ''' </summary>
    Private Sub FillHD1(ByVal TableName As String, ByVal modes As String, ByRef data As String, ByRef condition As Integer)
        Dim i As Integer
        M_HD1 = ""
        Dim s As String
        Dim errmessage As String
        Try
            For i = 0 To FM.Tables(FMTableName).Columns.Count - 1
                s = FM.Tables(FMTableName).Columns(i).DataType.Name
                If s = "String" Then
                    M_HD1 &= LSet(FM.Tables(FMTableName).Rows(RowNumber - 1).Item(i).ToString, FM.Tables(FMTableName).Columns(i).MaxLength)
                Else
                    If s = "Int32" Then
                        ' "+000000000" gives 10 characters, so 42 becomes +000000042, which AddSQL
                        ' and UpdateSQL read back with Val.
                        M_HD1 &= Format(FM.Tables(FMTableName).Rows(RowNumber - 1).Item(i), "+000000000;-000000000")
                    Else
                        If s = "Int16" Then
                            M_HD1 &= Format(FM.Tables(FMTableName).Rows(RowNumber - 1).Item(i), "+0000;-0000")
                        Else
                            If s = "Int64" Then
                                M_HD1 &= Format(FM.Tables(FMTableName).Rows(RowNumber - 1).Item(i), "+000000000000000000;-000000000000000000")
                            End If
                        End If
                    End If
                End If
            Next i
            ' These run only after every column has been appended, so a failure part-way leaves
            ' data unchanged.
            condition = 0
            data = M_HD1
        Catch myerror As Exception
            MsgBox(myerror.Message)
            errmessage = modes
            Select Case errmessage
                Case "2"
                    condition = 11
                Case "4"
                    condition = 17
                Case "5"
                    condition = 15
                Case "6"
                    condition = 14
                Case "7"
                    condition = 17
            End Select
        End Try
    End Sub
    ''' <summary>
    ''' Packs seven numbers into the status string: two 5-digit fields, then five 10-digit fields,
    ''' 60 characters for non-negative values that fit. For example, condition 17, dataset 3, record
    ''' 42, count 5, before 1, after 3 and row 2 give 00017, 00003, 0000000042, 0000000005,
    ''' 0000000001, 0000000003 and 0000000002 joined together.
    ''' </summary>
    Private Function FormatStatusArea(ByVal Condition As Integer, ByVal BufferSize As Integer, ByVal RecordNumber As Integer, ByVal NumberOfRecords As Integer, ByVal BeforeRow As Integer, ByVal AfterRow As Integer, ByVal CurrentRow As Integer) As String
        ' The working fields are overwritten too, so a caller's later use of them sees exactly
        ' what was stored.
        c_w = Condition
        d_l = BufferSize
        r_n = RecordNumber
        c_l = NumberOfRecords
        b_a = BeforeRow
        f_a = AfterRow
        RowNumber = CurrentRow
        FormatStatusArea = Format(Condition, "0000#") & Format(BufferSize, "0000#") & Format(RecordNumber, "000000000#") & Format(NumberOfRecords, "000000000#") & Format(BeforeRow, "000000000#") & Format(AfterRow, "000000000#") & Format(CurrentRow, "000000000#")
    End Function
    ''' <summary>
    ''' Wraps a name in square brackets and doubles any ], so "a]b" becomes "[a]]b]".
    ''' </summary>
    Private Shared Function BracketName(ByVal name As String) As String
        Return "[" & Replace(name, "]", "]]") & "]"
    End Function
End Class
