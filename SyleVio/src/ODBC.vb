Option Strict On
Imports System.ComponentModel
Imports System.Data.Odbc

Public Class ODBC

    'Globals
    Private DBflag As String
    ''' <summary>
    ''' Holds whatever is assigned through ConnectionString; none of the methods here read it to
    ''' open a connection.
    ''' </summary>
    Private DBConnectionString As String
    ''' <summary>
    ''' Holds the last statement given to dbget. The background worker reads it from here, and the
    ''' error messages of dbget and dbInfo quote it.
    ''' </summary>
    Private DBselectCMD As String
    ''' <summary>
    ''' Name of the DataTable inside MyDataset that dbget fills and then counts rows in. Set it
    ''' through SQLTable before calling dbget.
    ''' </summary>
    Private DBtable As String
    ''' <summary>
    ''' Each data method overwrites it, so it reflects only the most recent call. After DBupdate or
    ''' dbFind, an empty string means the call succeeded.
    ''' </summary>
    Private DBError As String
    ''' <summary>
    ''' Must be assigned through _Dataset before dbget, because Fill writes into this instance
    ''' rather than creating one.
    ''' </summary>
    Private MyDataset As DataSet
    ''' <summary>
    ''' Must be assigned through _DataTable before dbInfo, which fills its schema in place.
    ''' </summary>
    Private MyDataTable As DataTable
    ''' <summary>
    ''' Long-lived connection opened by ConnectHP and used by GetDataSet and CloseHP. dbget, dbInfo
    ''' and the background fill declare a local with the same name, so they never touch this field.
    ''' </summary>
    Private MyHPconnection As OdbcConnection
    Private MyHPdataAdapter As OdbcDataAdapter
    Private MyHP_SELECTCMD As OdbcCommand
    Private MyDataRowsCommandBuilder As OdbcCommandBuilder
    Private MyHPTrans As OdbcTransaction
    Private MyHPCommand As OdbcCommand
    ''' <summary>
    ''' Changed only by ConnectHP, CloseHP and the Connected setter. The per-call methods open their
    ''' own connections and do not consult it.
    ''' </summary>
    Private IsConnected As Boolean
    ''' <summary>
    ''' The methods below refer to this field as ProFile, since VB names ignore case. ConnectHP
    ''' reads ODBCConnection through the type name, so it is a shared member and every method gets
    ''' the same connection string.
    ''' </summary>
    Private PROFILE As New ZenvoMex.Profiler

    Public Event CantConnect()
    Public Event DBGetComplete(ByVal DTS As DataSet, ByVal dTable As String)
    Public Event NoDataRetrieved(ByVal dTable As String)
    Public Event ConnectedToHP3000()

    Public Property flag() As String
        'Flag (module code) to call to PC
        Get
            Return DBflag
        End Get
        Set(ByVal Value As String)
            DBflag = Value
        End Set
    End Property

    Public Property ConnectionString() As String
        'connection string needed for connection.
        Get
            Return DBConnectionString
        End Get
        Set(ByVal Value As String)
            DBConnectionString = Value
        End Set
    End Property

    Public Property SQLStatement() As String
        'SQL Statement to execute
        Get
            Return DBselectCMD
        End Get
        Set(ByVal Value As String)
            DBselectCMD = Value
        End Set
    End Property

    Public Property SQLTable() As String
        'SQL statement destination table 
        Get
            Return DBtable
        End Get
        Set(ByVal Value As String)
            DBtable = Value
        End Set
    End Property

    Public Property _Dataset() As DataSet
        'Dataset that stores the returned data
        Get
            Return MyDataset
        End Get
        Set(ByVal Value As DataSet)
            MyDataset = Value
        End Set
    End Property

    Public Property _DataTable() As DataTable
        'Table that stores the returned data
        Get
            Return MyDataTable
        End Get
        Set(ByVal Value As DataTable)
            MyDataTable = Value
        End Set
    End Property

    Public Property _Error() As String
        'error catching
        Get
            Return DBError
        End Get
        Set(ByVal Value As String)
            DBError = Value
        End Set
    End Property

    Public Property Connected() As Boolean

        'Connection state of the ODBC connection
        Get
            Return IsConnected
        End Get

        Set(ByVal Value As Boolean)
            IsConnected = Value
        End Set
    End Property

#Region "ODBC Get and Update"


    ''' <summary>
    ''' Each call puts a new connection object in MyHPconnection for GetDataSet to reuse. On failure
    ''' it shows the message, raises CantConnect and leaves Connected False. On success it sets
    ''' Connected before raising ConnectedToHP3000, so handlers already see True.
    ''' </summary>
    Public Sub ConnectHP()
        'The function to connect to ODBC
        Try
            MyHPconnection = New OdbcConnection
            ' Both handlers are Shared, so they get no instance state and can only report through
            ' message boxes.
            AddHandler MyHPconnection.StateChange, AddressOf ODBC.OnStateChange
            AddHandler MyHPconnection.InfoMessage, AddressOf ODBC.OnInfoMessage
            MyHPconnection.ConnectionString = ZenvoMex.Profiler.ODBCConnection
            MyHPconnection.Open()
        Catch exc As Exception
            MsgBox(exc.Message)
            RaiseEvent CantConnect()
            IsConnected = False
            Exit Sub
        End Try

        IsConnected = True
        RaiseEvent ConnectedToHP3000()
    End Sub

    ''' <summary>
    ''' Shows four message boxes for each error in the collection: message, native code, source and
    ''' SQLSTATE. An info message carrying two errors therefore produces eight boxes.
    ''' </summary>
    Private Shared Sub OnInfoMessage(ByVal sender As Object, ByVal args As OdbcInfoMessageEventArgs)
        'catch all the ODBC errors to the HP
        Dim err As OdbcError
        For Each err In args.Errors
            MsgBox(err.Message)
            MsgBox(err.NativeError)
            MsgBox(err.Source)
            MsgBox(err.SQLState)
        Next err
    End Sub

    Protected Shared Sub OnStateChange(ByVal sender As Object, ByVal args As StateChangeEventArgs)
    End Sub

    ''' <summary>
    ''' Exceptions from Close go to _Error instead of propagating, including the one raised when
    ''' ConnectHP never ran and the field is Nothing. Connected becomes False either way.
    ''' </summary>
    Public Sub CloseHP()
        'function to close the ODBC connection
        Try
            MyHPconnection.Close()
        Catch exc As Exception
            DBError = exc.Message
        End Try
        IsConnected = False
    End Sub

    ''' <summary>
    ''' The Handles clauses on bwDBGet_DoWork and bwDBGet_RunWorkerCompleted attach to any worker
    ''' assigned here. The threaded dbget overload instead wires a new local worker with AddHandler.
    ''' </summary>
    Friend WithEvents bwDBGet As BackgroundWorker

    ''' <summary>
    ''' Opens a fresh connection, runs SQLStatement and merges the rows into the SQLTable table of
    ''' _Dataset, then raises DBGetComplete or NoDataRetrieved. On any exception it shows a message,
    ''' stores it in _Error and returns without raising either event.
    ''' </summary>
    Public Sub dbget(ByVal dbCommand As String)
        'Function to retrieve data and puts it a datatable to be stored
        SQLStatement = dbCommand
        Try
            Using MyHPconnection As New OdbcConnection(ProFile.ODBCConnection)
                MyHPdataAdapter = New OdbcDataAdapter(SQLStatement, MyHPconnection)
                MyDataRowsCommandBuilder = New OdbcCommandBuilder(MyHPdataAdapter)
                ' AddWithKey brings in the primary key, so refilling with rows whose keys already
                ' exist updates those rows instead of adding duplicates.
                MyHPdataAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey

                MyHPconnection.Open()
                MyHPdataAdapter.Fill(MyDataset, DBtable)
            End Using
        Catch oexc As OdbcException
            DBError = oexc.Message
            MsgBox("There was a problem with DBGet via ODBC the following statement: " & DBselectCMD & vbCrLf & _
                "The following error is :" & oexc.Message)
            Exit Sub

        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with DBGet via ODBC the following statement: " & DBselectCMD & vbCrLf & _
                "The following error is :" & ex.Message)
            Exit Sub
        End Try

        ' The count covers every row in the table, not just the rows from this call. Rows left
        ' from an earlier fill of the same table therefore suppress NoDataRetrieved.
        If MyDataset.Tables(DBtable).Rows.Count = 0 Then
            DBError = "17"
            RaiseEvent NoDataRetrieved(DBtable)
        Else
            DBError = ""
            RaiseEvent DBGetComplete(MyDataset, DBtable)
        End If

    End Sub

    ''' <summary>
    ''' Runs the same fill as dbget on a BackgroundWorker, so the caller returns at once and the
    ''' completion handler raises the events.
    ''' </summary>
    Public Sub dbget(ByVal dbCommand As String, ByVal UseThread As Boolean)

        SQLStatement = dbCommand
        ' SQLStatement and DBtable are read from the fields when the worker runs, not captured
        ' here. They must stay unchanged until the completion events arrive.
        Dim RunPassThruInBackground As BackgroundWorker = New BackgroundWorker()

        AddHandler RunPassThruInBackground.DoWork, AddressOf bwDBGet_DoWork
        AddHandler RunPassThruInBackground.RunWorkerCompleted, AddressOf bwDBGet_RunWorkerCompleted
        RunPassThruInBackground.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Worker-thread body of the threaded dbget. Instead of letting exceptions escape, it records
    ''' them and sets e.Cancel so the completion handler skips the events.
    ''' </summary>
    Private Sub bwDBGet_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bwDBGet.DoWork
        'Function to retrieve data and puts it a datatable to be stored
        Try
            Using MyHPconnection As New OdbcConnection(ProFile.ODBCConnection)
                MyHPdataAdapter = New OdbcDataAdapter(SQLStatement, MyHPconnection)
                MyDataRowsCommandBuilder = New OdbcCommandBuilder(MyHPdataAdapter)
                MyHPdataAdapter.MissingSchemaAction = MissingSchemaAction.AddWithKey

                MyHPconnection.Open()
                MyHPdataAdapter.Fill(MyDataset, DBtable)
            End Using
        Catch oexc As OdbcException
            DBError = oexc.Message
            MsgBox("There was a problem with DBGet via ODBC the following statement: " & DBselectCMD & vbCrLf & _
                "The following error is :" & oexc.Message)
            ' Setting e.Cancel here surfaces as e.Cancelled in RunWorkerCompleted.
            e.Cancel = True
        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with DBGet via ODBC the following statement: " & DBselectCMD & vbCrLf & _
                "The following error is :" & ex.Message)
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises this on the starting thread when that thread has a synchronization
    ''' context, such as a UI thread, so the events below reach form handlers there. It mirrors the
    ''' row check at the end of the synchronous dbget.
    ''' </summary>
    Private Sub bwDBGet_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles bwDBGet.RunWorkerCompleted
        ' DoWork catches every exception, so e.Error stays Nothing and Cancelled is the usual
        ' failure signal. In either case no event is raised.
        If e.Cancelled OrElse e.Error IsNot Nothing Then Exit Sub
        If MyDataset.Tables(DBtable).Rows.Count = 0 Then
            DBError = "17"
            RaiseEvent NoDataRetrieved(DBtable)
        Else
            DBError = ""
            RaiseEvent DBGetComplete(MyDataset, DBtable)
        End If
    End Sub

    ''' <summary>
    ''' Runs a statement on its own connection, which Using closes even when the call fails. The
    ''' affected-row count is discarded, so success shows only as an empty _Error.
    ''' </summary>
    Public Sub DBupdate(ByVal dbCommand As String)
        'Function to execute a nonquery to the db
        DBError = ""
        Try
            Using MyHPconnectionINS As New OdbcConnection(ProFile.ODBCConnection)
                MyHPCommand = New OdbcCommand(dbCommand, MyHPconnectionINS)
                MyHPconnectionINS.Open()
                MyHPCommand.ExecuteNonQuery()
            End Using
        Catch oexc As OdbcException
            DBError = oexc.Message
            MsgBox("There was a problem with DBUpdate via ODBC the following statement: " & dbCommand & vbCrLf & _
                "The following error is :" & oexc.Message)
        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with DBUpdate via ODBC the following statement: " & dbCommand & vbCrLf & _
                "The following error is :" & ex.Message)

        End Try

    End Sub


    ''' <summary>
    ''' Fills _DataTable with the statement's column layout without reading rows. With
    ''' SchemaType.Source the columns keep the names the source returns. The MaxLength values set
    ''' here are what AddSQL and UpdateSQL use to slice fixed-width input.
    ''' </summary>
    Public Sub dbInfo(ByVal dbCommand As String)
        'Function to return the schema of the table/statement
        Try
            Using MyHPconnection As New OdbcConnection(ProFile.ODBCConnection)
                Dim MyHP_Sel_cmd As New OdbcDataAdapter(dbCommand, MyHPconnection)
                MyHPconnection.Open()
                Dim MyCB As New OdbcCommandBuilder(MyHP_Sel_cmd)
                MyHP_Sel_cmd.MissingSchemaAction = MissingSchemaAction.AddWithKey
                MyHP_Sel_cmd.FillSchema(MyDataTable, SchemaType.Source)
            End Using
        Catch oexc As OdbcException
            DBError = oexc.Message
            MsgBox("There was a problem with DBInfo via ODBC the following statement: " & DBselectCMD & vbCrLf & _
                "The following error is :" & oexc.Message)
        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with DBinfo via ODBC the following statement: " & DBselectCMD & vbCrLf & _
                "The following error is :" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the query yields at least one row, and False when it yields none or fails.
    ''' An empty or Nothing connection string falls back to the profile's. Only HasRows is checked;
    ''' row values are never read.
    ''' </summary>
    Public Function dbFind(ByVal ODBCStatement As String, ByVal ConnectionString As String) As Boolean
        'Function to verify a record exists the DB
        Dim myCommand As OdbcCommand
        Dim myDataReader As OdbcDataReader
        dbFind = False
        DBError = ""

        Try
            Using MyHPconnectionDBFind As New OdbcConnection(If(String.IsNullOrEmpty(ConnectionString), ProFile.ODBCConnection, ConnectionString))
                myCommand = New OdbcCommand(ODBCStatement, MyHPconnectionDBFind)
                MyHPconnectionDBFind.Open()

                With myCommand
                    ' SingleResult tells the driver that only the first result set is wanted.
                    myDataReader = .ExecuteReader(CommandBehavior.SingleResult)
                End With

                dbFind = myDataReader.HasRows

                myDataReader.Close()

            End Using

        Catch OdbcError As OdbcException
            DBError = OdbcError.Message
            MsgBox("There was a problem with DBFind via ODBC the following statement: " & ODBCStatement & vbCrLf & _
                "The following error is :" & OdbcError.Message, MsgBoxStyle.Critical, "ODBC dbfind OdbcException")

        Catch Error1 As Exception
            DBError = Error1.Message
            MsgBox("There was a problem with DBFind via ODBC the following statement: " & ODBCStatement & vbCrLf & _
                "The following error is :" & Error1.Message, MsgBoxStyle.Critical, "ODBC dbfind Exception")
        End Try
    End Function

    ''' <summary>
    ''' Builds one INSERT from a fixed-width record. HPData is cut left to right in column order:
    ''' MaxLength characters for strings, 10 for Int32, 5 for Int16 and 19 for Int64. Other column
    ''' types add nothing between the commas and consume no characters. Example: Name (String,
    ''' MaxLength 5) and Qty (Int32) with HPData "ABC  0000000042" gives VALUES ("ABC  " ,42).
    ''' </summary>
    Public Function AddSQL(ByVal addDatatable As DataTable, ByVal TableName As String, ByVal SQLCatalog As String, ByVal HPData As String) As String
        'Function to form the Add SQL statement to add a record to the SQL database
        Dim temp As Integer
        Dim Fieldindex As Integer
        Dim ColumnType As String
        Fieldindex = 1
        Dim FieldText As String = ""
        AddSQL = ""
        Fieldindex = 1

        ' QUOTED_IDENTIFIER OFF makes SQL Server read double-quoted text as string literals, which
        ' the value formatting below depends on.
        AddSQL = " SET QUOTED_IDENTIFIER OFF USE " & SQLCatalog & " INSERT INTO dbo.[" & TableName & "] ("


        ' The loop stops one column short so the last name can be closed with ") VALUES (". When
        ' the loop ends, temp equals Count - 1, which the next line reads, so the table needs at
        ' least one column.
        For temp = 0 To addDatatable.Columns.Count - 2
            AddSQL = AddSQL & "[" & addDatatable.Columns(temp).ColumnName & "],"
        Next

        AddSQL = AddSQL & "[" & addDatatable.Columns(temp).ColumnName & "]) VALUES ("

        For temp = 0 To addDatatable.Columns.Count - 1
            ColumnType = addDatatable.Columns(temp).DataType.Name
            Select Case ColumnType
                Case "String"
                    FieldText = Mid(HPData, Fieldindex, addDatatable.Columns(temp).MaxLength)
                    ' Text containing a double quote cannot sit inside double quotes. It is
                    ' wrapped in single quotes instead, with any single quotes doubled; other text
                    ' goes inside double quotes unchanged.
                    If FieldText.IndexOf(CChar("""")) >= 0 Then
                        AddSQL = AddSQL & "'" & FieldText.Replace("'", "''") & "' "
                    Else
                        AddSQL = AddSQL & Chr(34) & FieldText & Chr(34) & " "
                    End If
                    ' The index advances by MaxLength even when HPData is shorter, which keeps
                    ' later columns aligned. Mid returns an empty string once the start passes the
                    ' end of HPData.
                    Fieldindex = Fieldindex + addDatatable.Columns(temp).MaxLength

                Case "Int32"
                    ' Val reads leading digits and ignores trailing text, so "0000000042" yields
                    ' 42 and an all-blank field yields 0.
                    AddSQL = AddSQL & Val(Mid(HPData, Fieldindex, 10))
                    Fieldindex = Fieldindex + 10

                Case "Int16"
                    AddSQL = AddSQL & Val(Mid(HPData, Fieldindex, 5))
                    Fieldindex = Fieldindex + 5

                Case "Int64"
                    AddSQL = AddSQL & Int64Text(Mid(HPData, Fieldindex, 19))
                    Fieldindex = Fieldindex + 19

            End Select

            AddSQL = AddSQL & ","
        Next

        ' Drops the comma left after the last value before closing the list.
        AddSQL = Mid(AddSQL, 1, Len(AddSQL) - 1)
        AddSQL = AddSQL & ")"

    End Function

    ''' <summary>
    ''' Returns exact integer text when the trimmed field parses as a Long, so "0000000000000000123"
    ''' becomes "123". Otherwise it falls back to Val, which stops at the first non-numeric
    ''' character, so "12AB" becomes "12". A value such as 9007199254740993 has no exact Double,
    ''' which is why the Long path comes first.
    ''' </summary>
    Friend Shared Function Int64Text(ByVal Field As String) As String
        'Formats a 64-bit field without passing through a Double
        Dim Result As Long
        If Long.TryParse(Trim(Field), Result) Then
            Return Result.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return CStr(Val(Field))
    End Function

    ''' <summary>
    ''' Uses the same slicing and quoting as AddSQL but yields only the [column]=value list, for
    ''' example [Name]="ABC  " ,[Qty]=42. The result contains no UPDATE keyword, table name or WHERE
    ''' clause.
    ''' </summary>
    Public Function UpdateSQL(ByVal UPDatatable As DataTable, ByVal TableName As String, ByVal SQLCatalog As String, ByVal HPData As String) As String
        'Function to form the column assignments of the Update SQL statement
        Dim temp As Integer
        Dim Fieldindex As Integer
        Dim ColumnType As String
        Fieldindex = 1
        Dim FieldText As String = ""
        UpdateSQL = ""
        Fieldindex = 1


        For temp = 0 To UPDatatable.Columns.Count - 1
            UpdateSQL = UpdateSQL & "[" & UPDatatable.Columns(temp).ColumnName & "]="

            ColumnType = UPDatatable.Columns(temp).DataType.Name
            Select Case ColumnType
                Case "String"
                    FieldText = Mid(HPData, Fieldindex, UPDatatable.Columns(temp).MaxLength)
                    If FieldText.IndexOf(CChar("""")) >= 0 Then
                        UpdateSQL = UpdateSQL & "'" & FieldText.Replace("'", "''") & "' "
                    Else
                        UpdateSQL = UpdateSQL & Chr(34) & FieldText & Chr(34) & " "
                    End If
                    Fieldindex = Fieldindex + UPDatatable.Columns(temp).MaxLength

                Case "Int32"
                    UpdateSQL = UpdateSQL & Val(Mid(HPData, Fieldindex, 10))
                    Fieldindex = Fieldindex + 10

                Case "Int16"
                    UpdateSQL = UpdateSQL & Val(Mid(HPData, Fieldindex, 5))
                    Fieldindex = Fieldindex + 5

                Case "Int64"
                    UpdateSQL = UpdateSQL & Int64Text(Mid(HPData, Fieldindex, 19))
                    Fieldindex = Fieldindex + 19

            End Select


            UpdateSQL = UpdateSQL & ","
        Next

        ' Removes the trailing comma; unlike AddSQL, nothing is appended after it.
        UpdateSQL = Mid(UpdateSQL, 1, Len(UpdateSQL) - 1)

    End Function

    ''' <summary>
    ''' Returns an open reader whose connection closes when the reader is closed, so the caller owns
    ''' the reader and must close it. On failure the connection is closed here and the function
    ''' returns Nothing.
    ''' </summary>
    Public Function GetDataReader(ByVal ODBCStatement As String) As OdbcDataReader
        'Function to return a data reader for the statement
        Dim myCommand As OdbcCommand
        Dim myConnection As OdbcConnection = Nothing

        Try
            myConnection = New OdbcConnection(ProFile.ODBCConnection)
            myConnection.Open()

            myCommand = New OdbcCommand(ODBCStatement, myConnection)

            With myCommand
                GetDataReader = .ExecuteReader(CommandBehavior.CloseConnection)
            End With

        Catch OdbcError As OdbcException
            DBError = OdbcError.Message
            If myConnection IsNot Nothing Then myConnection.Close()
            MsgBox("There was a problem with Getdatareader via ODBC the following statement: " & ODBCStatement & vbCrLf & _
                "The following error is :" & OdbcError.Message)

        Catch Error1 As Exception
            DBError = Error1.Message
            If myConnection IsNot Nothing Then myConnection.Close()
            MsgBox("There was a problem with Getdatareader via ODBC the following statement: " & ODBCStatement & vbCrLf & _
                "The following error is :" & Error1.Message)
        End Try

    End Function


    ''' <summary>
    ''' Uses the MyHPconnection field from ConnectHP rather than a fresh connection. Fill opens that
    ''' connection if it is closed and closes it afterwards, but leaves an already-open one open. A
    ''' failed query still returns the new DataSet, empty, with the message in _Error.
    ''' </summary>
    Public Function GetDataSet(ByVal ODBCStatement As String) As DataSet
        'Function to return a dataset for the statement
        Dim MyDataset As New DataSet
        Dim MyDataAdapter As OdbcDataAdapter

        Try
            MyDataAdapter = New OdbcDataAdapter(ODBCStatement, MyHPconnection)

            MyDataAdapter.Fill(MyDataset)

        Catch OdbcError As OdbcException
            DBError = OdbcError.Message
            MsgBox("There was a problem with DBInfor via ODBC the following statement: " & ODBCStatement & vbCrLf & _
                "The following error is :" & OdbcError.Message)

        Catch Error1 As Exception
            DBError = Error1.Message
            MsgBox("There was a problem with DBinfo via ODBC the following statement: " & ODBCStatement & vbCrLf & _
                "The following error is :" & Error1.Message)
        End Try

        Return MyDataset

    End Function
#End Region

End Class
