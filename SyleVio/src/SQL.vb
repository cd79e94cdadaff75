Imports System.Data.SqlClient
''' <summary>
''' Runs synchronous SQL Server work. Most instance methods read the connection string, statement
''' and table name set through the properties below. Results go to _Dataset or _DataTable. A failure
''' is shown in a message box and its text is kept in _Error; it is never rethrown, so callers check
''' _Error or the returned value.
''' </summary>
Public Class SQL
    ''' <summary>
    ''' Keeps the enum member's name as text, e.g. DatabaseType.ODBC gives flag "ODBC". With no
    ''' argument, flag is "SQL".
    ''' </summary>
    Sub New(Optional ByVal DBType As DatabaseType = DatabaseType.SQL)
        flag = DBType.ToString()
    End Sub
    Public Enum DatabaseType
        SQL = 0
        ODBC = 1
        Accounts = 2
        SqlServer = 3
        SQLDatabase = 4
        MSSQL2008 = 5
    End Enum

    ''' <summary>
    ''' DBselectCMD, DBConnectionString and DBtable are the inputs of the parameterless dbget,
    ''' DBupdate, dbInfo and dbFind. DBError holds the message of the last failure those methods
    ''' recorded.
    ''' </summary>
    Private DBFlag, DBConnectionString, DBselectCMD, DBtable, DBError As String
    Private MyDataset As DataSet
    Private MyDataTable As DataTable


    ''' <summary>
    ''' Both events are raised only by the parameterless dbget, on the caller's own thread, before
    ''' dbget returns.
    ''' </summary>
    Public Event DBGetComplete(ByVal DTS As DataSet, ByVal dTable As String)
    Public Event NoDataRetrieved(ByVal dTable As String)
    Public Property flag() As String
        Get
            Return DBFlag
        End Get
        Set(ByVal NewFlag As String)
            DBFlag = NewFlag
        End Set
    End Property
    Public Property ConnectionString() As String
        Get
            Return DBConnectionString
        End Get
        Set(ByVal NewConnectionString As String)
            DBConnectionString = NewConnectionString
        End Set
    End Property
    Public Property SQLStatement() As String
        Get
            Return DBselectCMD
        End Get
        Set(ByVal NewSQLstatement As String)
            DBselectCMD = NewSQLstatement
        End Set
    End Property
    Public Property SQLTable() As String
        Get
            Return DBtable
        End Get
        Set(ByVal NewSQLTable As String)
            DBtable = NewSQLTable
        End Set
    End Property
    ''' <summary>
    ''' Each dbget call replaces this with a new DataSet, so a reference taken earlier keeps the
    ''' older result.
    ''' </summary>
    Public Property _Dataset() As DataSet
        Get
            Return MyDataset
        End Get
        Set(ByVal NewDataset As DataSet)
            MyDataset = NewDataset
        End Set
    End Property
    ''' <summary>
    ''' dbInfo writes the column schema of its query into the table held here.
    ''' </summary>
    Public Property _DataTable() As DataTable
        Get
            Return MyDataTable
        End Get
        Set(ByVal NewDataTable As DataTable)
            MyDataTable = NewDataTable
        End Set
    End Property
    ''' <summary>
    ''' Besides exception messages, the parameterless dbget stores "17" here when its table came
    ''' back with no rows.
    ''' </summary>
    Public Property _Error() As String
        Get
            Return DBError
        End Get
        Set(ByVal NewError As String)
            DBError = NewError
        End Set
    End Property
    ''' <summary>
    ''' Returns True when option OptionNumber of AMS2_OPTIONS in the current catalog has [OPT-FLAG]
    ''' 1. A missing row or a failure gives False. The flag is read with GetInt16, so the column
    ''' must come back as a 16-bit integer, or the read fails and lands in the Catch.
    ''' </summary>
    Public Function CheckForAMS2Option(ByVal OptionNumber As Integer) As Boolean
        Dim SQLDR As SqlDataReader
        Dim ReturnValue As Boolean = False
        Dim AMS2Options As New SqlConnection(ZenvoMex.Profiler.SQLConnection)
        Dim LookUp As New SqlCommand("SELECT [OPT-FLAG] FROM " + ZenvoMex.Profiler.CurrentCatalog + ".dbo.AMS2_OPTIONS WHERE ( [OPT-NO] = " + OptionNumber.ToString + " )", AMS2Options)

        Try
            AMS2Options.Open()
            ' CloseConnection ties the connection to the reader, so closing the reader also closes
            ' the connection.
            SQLDR = LookUp.ExecuteReader(CommandBehavior.CloseConnection)
            ' Each row overwrites ReturnValue, so the last row read decides. Rows with flags 1
            ' then 0 give False.
            Do While SQLDR.Read()
                If SQLDR.GetInt16(0) = 1 Then
                    ReturnValue = True
                Else
                    ReturnValue = False
                End If
            Loop
            SQLDR.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Cleanup runs on success and failure alike. The connection is closed here only if it
            ' is still open, e.g. when ExecuteReader failed after Open.
            If Not SQLDR Is Nothing Then
                SQLDR.Dispose()
                SQLDR = Nothing
            End If
            If Not LookUp Is Nothing Then
                LookUp.Dispose()
                LookUp = Nothing
            End If
            If Not AMS2Options Is Nothing Then
                If (AMS2Options.State = ConnectionState.Open) Then _
                    AMS2Options.Close()

                AMS2Options = Nothing
            End If
        End Try
        Return (ReturnValue)

    End Function
    ''' <summary>
    ''' Returns the [LITERAL] of the first AMS2_TABLE row whose [TABLE-KEY] equals TableKey (Nothing
    ''' is sent as ""). It returns "No Value" when no row matches and "Error" after a failure. A
    ''' stored literal with one of those texts looks the same to a caller.
    ''' </summary>
    Public Function GetAMS2_TABLE_LITERAL(ByVal TableKey As String) As String
        Dim AMS2Cmd As SqlClient.SqlCommand
        Dim AMS2Con As SqlConnection
        Dim AMS2dr As SqlDataReader
        Dim NewProfile As New ZenvoMex.Profiler
        Dim ReturnValue As String

        AMS2Con = New SqlConnection(ZenvoMex.Profiler.SQLConnection)
        AMS2Cmd = New SqlClient.SqlCommand("SELECT [LITERAL] FROM " + ZenvoMex.Profiler.CurrentCatalog + ".dbo.AMS2_TABLE WHERE ( [TABLE-KEY] = @TableKey )", AMS2Con)
        AMS2Cmd.Parameters.AddWithValue("@TableKey", If(TableKey, ""))

        Try
            AMS2Con.Open()
            AMS2dr = AMS2Cmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' Only the first matching row is read. A NULL literal makes GetString throw, which
            ' gives "Error" and a message box.
            If AMS2dr.HasRows Then
                AMS2dr.Read()
                ReturnValue = AMS2dr.GetString(0)

            Else
                ReturnValue = "No Value"
            End If
        Catch ex As Exception
            ReturnValue = "Error"
            MsgBox(ex.ToString)
        End Try
        ' Closing the reader also closes the connection through CloseConnection. The explicit
        ' Close covers a failure before the reader existed.
        If Not AMS2dr Is Nothing Then
            AMS2dr.Close()
        End If
        AMS2Con.Close()
        Return (ReturnValue)
    End Function
    ''' <summary>
    ''' Fills a new DataSet with SQLStatement's result under the name SQLTable, then raises exactly
    ''' one event. NoDataRetrieved is raised when the table is missing or empty; DBGetComplete is
    ''' raised when it has rows. Fill opens and closes the connection itself, so the connection is
    ''' never opened here.
    ''' </summary>
    Public Sub dbget()

        Dim MyCoammand As SqlCommand
        Dim MyConnection As SqlConnection
        Dim myDataAdapter As SqlDataAdapter

        Try

            'Initialise the connection 
            MyDataset = New DataSet
            MyConnection = New SqlConnection(DBConnectionString)
            MyCoammand = New SqlCommand(DBselectCMD, MyConnection)
            MyCoammand.CommandType = CommandType.Text 'open the connecton and get the info 
            myDataAdapter = New SqlDataAdapter(MyCoammand)
            ' Cleared only once the adapter exists, so after this point DBError holds nothing but
            ' a Fill failure's message.
            DBError = ""
            myDataAdapter.Fill(MyDataset, DBtable)
        Catch sqlExcept As SqlException
            DBError = sqlExcept.Message
            MsgBox("There was a problem with SQL DBGet following statement: " & DBselectCMD & vbCrLf & "The following error is :" & sqlExcept.Message)
        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with SQL DBget following statement: " & DBselectCMD & vbCrLf & "The following error is :" & ex.Message)
        Finally
            If Not myDataAdapter Is Nothing Then
                myDataAdapter.Dispose()
                myDataAdapter = Nothing
            End If
            If Not MyCoammand Is Nothing Then
                MyCoammand.Dispose()
                MyCoammand = Nothing
            End If
            If Not MyConnection Is Nothing Then
                If (MyConnection.State = ConnectionState.Open) Then _
                    MyConnection.Close()

                MyConnection = Nothing
            End If
        End Try
        ' if no data is returned the dataset table will have 0 rows 
        If MyDataset.Tables(DBtable) Is Nothing Then
            ' The table is missing, e.g. when Fill failed. _Error then still holds the message
            ' already shown.
            RaiseEvent NoDataRetrieved(DBtable)
        ElseIf MyDataset.Tables(DBtable).Rows.Count = 0 Then
            ' An empty result is told apart from a failure only through _Error, since both paths
            ' raise the same event.
            DBError = "17"
            RaiseEvent NoDataRetrieved(DBtable)
        Else

            RaiseEvent DBGetComplete(MyDataset, DBtable)
        End If

    End Sub
    ''' <summary>
    ''' Returns the DataSet instead of raising events. CommandType allows e.g. a stored procedure.
    ''' Tables get Fill's default names "Table", "Table1", and so on for each result set. On failure
    ''' the DataSet is returned anyway, empty or partly filled, and it also replaces _Dataset.
    ''' </summary>
    Public Function dbget(ByVal SQLStatement As String, ByVal connectionstring As String, ByVal SQLCommandType As CommandType) As DataSet

        Dim MyCoammand As SqlCommand
        Dim MyConnection As SqlConnection
        Dim myDataAdapter As SqlDataAdapter

        Try

            'Initialise the connection 
            MyDataset = New DataSet
            MyConnection = New SqlConnection(connectionstring)
            MyCoammand = New SqlCommand(SQLStatement, MyConnection)
            MyCoammand.CommandType = SQLCommandType
            'open the connecton and get the info 
            myDataAdapter = New SqlDataAdapter(MyCoammand)
            myDataAdapter.Fill(MyDataset)
        Catch sqlExcept As SqlException
            DBError = sqlExcept.Message
            MsgBox("There was a problem with SQL DBGet following statement: " & DBselectCMD & vbCrLf & "The following error is :" & sqlExcept.Message)
        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with SQL DBget following statement: " & DBselectCMD & vbCrLf & "The following error is :" & ex.Message)
        Finally
            If Not myDataAdapter Is Nothing Then
                myDataAdapter.Dispose()
                myDataAdapter = Nothing
            End If
            If Not MyCoammand Is Nothing Then
                MyCoammand.Dispose()
                MyCoammand = Nothing
            End If
            If Not MyConnection Is Nothing Then
                If (MyConnection.State = ConnectionState.Open) Then _
                    MyConnection.Close()

                MyConnection = Nothing
            End If
        End Try
        Return MyDataset
    End Function
    ''' <summary>
    ''' Runs SQLStatement once inside a local transaction on ConnectionString. It commits on success
    ''' and rolls back on any exception. Nothing is returned, so callers read _Error to learn the
    ''' outcome.
    ''' </summary>
    Public Sub DBupdate()
        Dim MyCoammand As SqlCommand
        Dim MyConnection As SqlConnection
        Dim MyTrans As SqlTransaction

        Try
            'open a connection and update the data 
            MyConnection = New SqlConnection(DBConnectionString)
            MyCoammand = New SqlCommand(DBselectCMD, MyConnection)
            MyCoammand.CommandType = CommandType.Text
            ' The connection must be open before BeginTransaction.
            MyConnection.Open()
            'begin a transaction 
            MyTrans = MyConnection.BeginTransaction
            ' SqlClient rejects a command on a connection with a pending local transaction unless
            ' the command is given that transaction.
            MyCoammand.Transaction = MyTrans
            'execute SQL 
            MyCoammand.ExecuteNonQuery()
            MyTrans.Commit()
        Catch sqlExcept As SqlException
            If Not MyTrans Is Nothing Then
                MyTrans.Rollback()
            End If
            DBError = sqlExcept.Message
            MsgBox("There was a problem with SQL DBupdate following statement: " & DBselectCMD & vbCrLf & "The following error is :" & sqlExcept.Message)
        Catch ex As Exception
            If Not MyTrans Is Nothing Then
                MyTrans.Rollback()
            End If
            DBError = ex.Message
            MsgBox("There was a problem with SQL DBupdate following statement: " & DBselectCMD & vbCrLf & "The following error is :" & ex.Message)
        Finally
            If Not MyTrans Is Nothing Then
                MyTrans.Dispose()
                MyTrans = Nothing
            End If

            If Not MyCoammand Is Nothing Then
                MyCoammand.Dispose()
                MyCoammand = Nothing
            End If
            If Not MyConnection Is Nothing Then
                If (MyConnection.State = ConnectionState.Open) Then _
                    MyConnection.Close()

                MyConnection = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Runs the given statement once, with no transaction. DBError is cleared first, so an empty
    ''' _Error afterwards means ExecuteNonQuery did not throw.
    ''' </summary>
    Public Sub DBupdate(ByVal SQLStatement As String, ByVal ConnectionString As String)
        Dim MyCoammand As SqlCommand
        Dim MyConnection As SqlConnection

        DBError = ""
        Try
            'Initialise the connection 
            MyConnection = New SqlConnection(ConnectionString)
            MyCoammand = New SqlCommand(SQLStatement, MyConnection)
            MyCoammand.CommandType = CommandType.Text
            MyConnection.Open()
            ' execute the command 
            MyCoammand.ExecuteNonQuery()
        Catch sqlExcept As SqlException
            DBError = sqlExcept.Message
            MsgBox("There was a problem with SQL DBGet following statement: " & SQLStatement & vbCrLf & "The following error is :" & sqlExcept.Message)
        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with SQL DBget following statement: " & SQLStatement & vbCrLf & "The following error is :" & ex.Message)
        Finally
            If Not MyCoammand Is Nothing Then
                MyCoammand.Dispose()
                MyCoammand = Nothing
            End If
            If Not MyConnection Is Nothing Then
                If (MyConnection.State = ConnectionState.Open) Then _
                    MyConnection.Close()

                MyConnection = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads only the shape of SQLStatement's result: FillSchema with SchemaType.Source puts
    ''' columns, types and key information into _DataTable without any rows. The Exit Sub in the
    ''' general Catch still runs the Finally cleanup.
    ''' </summary>
    Public Sub dbInfo()
        Dim MyCoammand As SqlCommand
        Dim MyConnection As SqlConnection
        Dim myDataAdapter As SqlDataAdapter

        Try
            'Initialise the connection 
            MyConnection = New SqlConnection(DBConnectionString)
            MyCoammand = New SqlCommand(DBselectCMD, MyConnection)
            MyCoammand.CommandType = CommandType.Text
            MyConnection.Open()
            'open the connecton and get the info 
            myDataAdapter = New SqlDataAdapter(DBselectCMD, MyConnection)
            myDataAdapter.FillSchema(MyDataTable, SchemaType.Source)

        Catch sqlExcept As SqlException
            DBError = sqlExcept.Message
            MsgBox("There was a problem with SQL DBInfo following statement: " & DBselectCMD & vbCrLf & "The following error is :" & sqlExcept.Message)

        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with SQL DBInfo following statement: " & DBselectCMD & vbCrLf & "The following error is :" & ex.Message)
            Exit Sub
        Finally
            If Not myDataAdapter Is Nothing Then
                myDataAdapter.Dispose()
                myDataAdapter = Nothing
            End If

            If Not MyCoammand Is Nothing Then
                MyCoammand.Dispose()
                MyCoammand = Nothing
            End If
            If Not MyConnection Is Nothing Then
                If (MyConnection.State = ConnectionState.Open) Then _
                    MyConnection.Close()

                MyConnection = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' True when SQLStatement returns at least one row on ConnectionString. False means no rows or
    ''' a failure; an empty _Error marks the no-rows case.
    ''' </summary>
    Public Function dbFind() As Boolean
        Dim FindOK As Boolean
        Dim MyCoammand As SqlCommand
        Dim MyConnection As SqlConnection
        Dim MyDataReader As SqlDataReader

        DBError = ""
        FindOK = False
        Try
            'Initialise the connection 
            MyConnection = New SqlConnection(DBConnectionString)
            MyCoammand = New SqlCommand(DBselectCMD, MyConnection)
            MyCoammand.CommandType = CommandType.Text
            MyConnection.Open()
            ' HasRows answers without reading any row, so the result does not depend on how many
            ' rows match.
            MyDataReader = MyCoammand.ExecuteReader
            FindOK = MyDataReader.HasRows
            MyDataReader.Close()
        Catch sqlError As SqlException
            DBError = sqlError.Message
            MsgBox("There was a problem with SQL DBFind following statement: " & DBselectCMD & vbCrLf & "The following error is :" & sqlError.Message)
        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with SQL DBFind following statement: " & DBselectCMD & vbCrLf & "The following error is :" & ex.Message)
        Finally
            If Not MyDataReader Is Nothing Then
                MyDataReader.Dispose()
                MyDataReader = Nothing
            End If

            If Not MyCoammand Is Nothing Then
                MyCoammand.Dispose()
                MyCoammand = Nothing
            End If
            If Not MyConnection Is Nothing Then
                If (MyConnection.State = ConnectionState.Open) Then _
                    MyConnection.Close()

                MyConnection = Nothing
            End If
        End Try
        Return FindOK
    End Function
    ''' <summary>
    ''' Same test as the parameterless dbFind, for an explicit statement and connection string.
    ''' DBError is cleared first so it can tell no rows from failure.
    ''' </summary>
    Public Function dbFind(ByVal SQLStatement As String, ByVal ConnectionString As String) As Boolean
        Dim FindOK As Boolean
        Dim MyCoammand As SqlCommand
        Dim MyConnection As SqlConnection
        Dim MyDataReader As SqlDataReader

        DBError = ""
        FindOK = False
        Try
            'Initialise the connection 
            MyConnection = New SqlConnection(ConnectionString)
            MyCoammand = New SqlCommand(SQLStatement, MyConnection)
            MyCoammand.CommandType = CommandType.Text
            MyConnection.Open()
            MyDataReader = MyCoammand.ExecuteReader(CommandBehavior.CloseConnection)
            FindOK = MyDataReader.HasRows
            MyDataReader.Close()
        Catch sqlError As SqlException
            DBError = sqlError.Message
            MsgBox("There was a problem with SQL DBFind following statement: " & DBselectCMD & vbCrLf & "The following error is :" & sqlError.Message)
        Catch ex As Exception
            DBError = ex.Message
            MsgBox("There was a problem with SQL DBFind following statement: " & DBselectCMD & vbCrLf & "The following error is :" & ex.Message)
        Finally

            If Not MyDataReader Is Nothing Then
                MyDataReader.Dispose()
                MyDataReader = Nothing
            End If

            If Not MyCoammand Is Nothing Then
                MyCoammand.Dispose()
                MyCoammand = Nothing
            End If
            If Not MyConnection Is Nothing Then
                If (MyConnection.State = ConnectionState.Open) Then _
                    MyConnection.Close()

                MyConnection = Nothing
            End If
        End Try
        Return FindOK
    End Function

    ''' <summary>
    ''' Builds INSERT text from one fixed-width record, HPData, taking fields in the column order of
    ''' addDatatable. A String column takes MaxLength characters, Int32 takes 10, Int16 takes 5 and
    ''' Int64 takes 19. Example: NAME (String, MaxLength 4) and QTY (Int32) with HPData
    ''' "ABCD0000000012" give ... ([NAME],[QTY]) VALUES ("ABCD" ,12). Only these four types produce
    ''' a value.
    ''' </summary>
    Public Function AddSQL(ByVal addDatatable As DataTable, ByVal TableName As String, ByVal SQLCatalog As String, ByVal HPData As String) As String
        Dim nffdp As Integer = 1
        Dim HPFD As String = ""
        Dim coltype As String
        Dim SQLStatement As String = ""
        Dim Z As Integer
        ' With QUOTED_IDENTIFIER OFF, SQL Server reads double-quoted text as a string literal,
        ' which lets the String branch wrap values in double quotes.
        SQLStatement = " SET QUOTED_IDENTIFIER OFF USE " + SQLCatalog + " INSERT INTO dbo.[" + TableName + "] ("
        nffdp = 1
        ' Every column name but the last gets a trailing comma. After the loop Z equals Count-1,
        ' so the last name closes the list. With one column the loop body is skipped and Z is 0.
        ' The table needs at least one column.
        For Z = 0 To addDatatable.Columns.Count - 2
            SQLStatement = SQLStatement + "[" + addDatatable.Columns(Z).ColumnName + "],"
        Next
        SQLStatement = SQLStatement + "[" + addDatatable.Columns(Z).ColumnName + "]) VALUES ("
        For Z = 0 To addDatatable.Columns.Count - 1
            coltype = addDatatable.Columns(Z).DataType.Name
            Select Case coltype
                Case "String"
                    ' nffdp is the 1-based start of the current field. Text is not trimmed, so
                    ' padding is kept. Mid past the end of HPData returns a shorter string or "".
                    HPFD = Mid(HPData, nffdp, addDatatable.Columns(Z).MaxLength)
                    ' Values holding a double quote switch to single quotes, with embedded single
                    ' quotes doubled, e.g. AB"'C becomes 'AB"''C'.
                    If HPFD.IndexOf(Chr(34)) >= 0 Then
                        SQLStatement = SQLStatement + "'" & HPFD.Replace("'", "''") & "' "
                    Else
                        SQLStatement = SQLStatement + Chr(34) & HPFD & Chr(34) & " "
                    End If
                    nffdp = nffdp + addDatatable.Columns(Z).MaxLength

                Case "Int32"
                    ' Val reads the leading number and skips spaces, so "      12  " gives 12 and
                    ' a blank field gives 0.
                    SQLStatement = SQLStatement & Val(Mid(HPData, nffdp, 10))
                    nffdp = nffdp + 10
                Case "Int16"
                    SQLStatement = SQLStatement & Val(Mid(HPData, nffdp, 5))
                    nffdp = nffdp + 5
                Case "Int64"
                    ' The 19-character field goes through ODBC.Int64Text as it stands.
                    SQLStatement = SQLStatement & ODBC.Int64Text(Mid(HPData, nffdp, 19))
                    nffdp = nffdp + 19
            End Select
            SQLStatement = SQLStatement & ","
        Next
        ' Drops the comma that follows the last value.
        SQLStatement = Mid(SQLStatement, 1, Len(SQLStatement) - 1)
        SQLStatement = SQLStatement & ")"
        Return SQLStatement
    End Function
    ''' <summary>
    ''' Reads HPData by the same rules as AddSQL, but returns only the assignment list, e.g.
    ''' [NAME]="ABCD" ,[QTY]=12. No UPDATE, table name or WHERE is added. Double-quoted values are
    ''' read as strings only when the batch that runs this text has QUOTED_IDENTIFIER OFF.
    ''' </summary>
    Public Function UpdateSQL(ByVal UPDatatable As DataTable, ByVal TableName As String, ByVal SQLCatalog As String, ByVal HPData As String) As String
        Dim nffdp As Integer = 1
        Dim HPFD As String = ""
        Dim coltype As String
        Dim SQLStatement As String = ""
        Dim Z As Integer
        nffdp = 1
        For Z = 0 To UPDatatable.Columns.Count - 1
            SQLStatement = SQLStatement + "[" + UPDatatable.Columns(Z).ColumnName + "]="
            coltype = UPDatatable.Columns(Z).DataType.Name
            Select Case coltype
                Case "String"
                    HPFD = Mid(HPData, nffdp, UPDatatable.Columns(Z).MaxLength)
                    If HPFD.IndexOf(Chr(34)) >= 0 Then
                        SQLStatement = SQLStatement + "'" & HPFD.Replace("'", "''") & "' "
                    Else
                        SQLStatement = SQLStatement + Chr(34) & HPFD & Chr(34) & " "
                    End If
                    nffdp = nffdp + UPDatatable.Columns(Z).MaxLength

                Case "Int32"
                    SQLStatement = SQLStatement & Val(Mid(HPData, nffdp, 10))
                    nffdp = nffdp + 10
                Case "Int16"
                    SQLStatement = SQLStatement & Val(Mid(HPData, nffdp, 5))
                    nffdp = nffdp + 5
                Case "Int64"
                    SQLStatement = SQLStatement & ODBC.Int64Text(Mid(HPData, nffdp, 19))
                    nffdp = nffdp + 19
            End Select
            SQLStatement = SQLStatement & ","
        Next
        ' Drops the comma that follows the last assignment.
        SQLStatement = Mid(SQLStatement, 1, Len(SQLStatement) - 1)
        Return SQLStatement
    End Function
    ''' <summary>
    ''' Returns an open reader whose connection closes when the reader is closed, so the caller owns
    ''' it and must close it. On failure a message is shown and Nothing is returned.
    ''' </summary>
    Public Shared Function GetDataReader(ByVal SQLStatement As String, ByVal ConnectionString As String) As SqlDataReader

        Dim cmd As SqlCommand = New SqlCommand()
        Dim dr As SqlDataReader
        Try
            With cmd
                .Connection = New SqlConnection(ConnectionString)
                .Connection.Open()
                .CommandText = SQLStatement
                dr = .ExecuteReader(CommandBehavior.CloseConnection)
                ' Clearing cmd keeps the Finally from disposing the connection the returned reader
                ' still uses. On failure cmd stays set, so Finally disposes the connection.
                cmd = Nothing
                Return dr
            End With
        Catch sqlex As SqlException
            MsgBox("There was a problem with SQL GetDataReader following statement: " & SQLStatement & vbCrLf & "The following error is :" & sqlex.Message)
        Catch ex As Exception
            MsgBox("There was a problem with SQL GetDataReader following statement: " & SQLStatement & vbCrLf & "The following error is :" & ex.Message)

        Finally
            If cmd IsNot Nothing AndAlso cmd.Connection IsNot Nothing Then cmd.Connection.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same as the two-argument GetDataReader, with a CommandType for e.g. a stored procedure.
    ''' </summary>
    Public Shared Function GetDataReader(ByVal SQLStatement As String, ByVal ConnectionString As String, ByVal cmdtype As CommandType) As SqlDataReader

        Dim cmd As SqlCommand = New SqlCommand()
        Dim dr As SqlDataReader
        Try
            With cmd
                .Connection = New SqlConnection(ConnectionString)
                .Connection.Open()
                .CommandType = cmdtype
                .CommandText = SQLStatement
                dr = .ExecuteReader(CommandBehavior.CloseConnection)
                cmd = Nothing
                Return dr
            End With
        Catch sqlex As SqlException
            MsgBox("There was a problem with SQL GetDataReader following statement: " & SQLStatement & vbCrLf & "The following error is :" & sqlex.Message)
        Catch ex As Exception
            MsgBox("There was a problem with SQL GetDataReader following statement: " & SQLStatement & vbCrLf & "The following error is :" & ex.Message)

        Finally
            If cmd IsNot Nothing AndAlso cmd.Connection IsNot Nothing Then cmd.Connection.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The adapter opens and closes its own connection. On failure a message is shown and the
    ''' DataSet is still returned, empty or partly filled.
    ''' </summary>
    Public Shared Function GetDataSet(ByVal SQLStatement As String, ByVal ConnectionString As String) As DataSet
        Dim da As SqlDataAdapter
        Dim ds As DataSet = New DataSet
        Try
            da = New SqlDataAdapter(SQLStatement, ConnectionString)
            da.Fill(ds)
        Catch sqlex As SqlException
            MsgBox("There was a problem with SQL GetDataset following statement: " & SQLStatement & vbCrLf & "The following error is :" & sqlex.Message)
        Catch ex As Exception
            MsgBox("There was a problem with SQL GetDataset following statement: " & SQLStatement & vbCrLf & "The following error is :" & ex.Message)
        Finally
        End Try
        Return ds
    End Function
    ''' <summary>
    ''' Shaped as a DataTable.RowChanged handler. It writes the row's "name" value and the change
    ''' action to the console, so any table it serves needs a "name" column.
    ''' </summary>
    Private Shared Sub Row_Changed(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        Console.WriteLine("Row_Changed Event: name={0}; action={1}", e.Row("name"), e.Action)
    End Sub
End Class
