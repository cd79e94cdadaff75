Imports System.Data.SqlClient
Imports Xunit

' SyleVio.SQL against the stand-in SQL Server (stubs/SqlServer, started by tests/run).
Public Class SqlServerTests

    ''' <summary>
    ''' Builds a connection string for one catalog on the local server, defaulting the port to 1433.
    ''' Pooling=False makes each Open a new physical connection, so no connection or its session
    ''' settings, such as QUOTED_IDENTIFIER, carries over from one open to the next.
    ''' </summary>
    Private Shared Function Cs(db As String) As String
        Dim port = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        If String.IsNullOrEmpty(port) Then port = "1433"
        Return "server=127.0.0.1," & port & ";database=" & db & ";user id=sa;password=sa;Pooling=False"
    End Function

    ''' <summary>
    ''' Reads a LITERAL by its TABLE-KEY through a plain parameterised command, apart from
    ''' SyleVio.SQL. When no row matches, ExecuteScalar returns Nothing and CStr keeps it Nothing.
    ''' </summary>
    Private Shared Function Literal(key As String) As String
        Using cn As New SqlConnection(Cs("HS61")), cmd As New SqlCommand("SELECT [LITERAL] FROM HS61.dbo.AMS2_TABLE WHERE ( [TABLE-KEY] = @TableKey )", cn)
            cmd.Parameters.AddWithValue("@TableKey", key)
            cn.Open()
            Return CStr(cmd.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub GetDataReaderReadsAProcedureCall()
        ' The two-argument GetDataReader runs the EXEC text. Columns are read by ordinal: 0 the
        ' id, 1 the user name, 5 a bit read as Boolean, and 9 the catalog name.
        Using r = SyleVio.SQL.GetDataReader("EXEC GetUserID 1", Cs("PUB"))
            Assert.True(r.Read())
            Assert.Equal(1, r.GetInt32(0))
            Assert.Equal("admin", r.GetString(1))
            Assert.True(r.GetBoolean(5))
            Assert.Equal("HS61", r.GetString(9))
        End Using
        ' With CommandType.StoredProcedure, the text is only the procedure name.
        Using r = SyleVio.SQL.GetDataReader("GetCompanies", Cs("PUB"), CommandType.StoredProcedure)
            Assert.True(r.Read())
            Assert.Equal("HS61", r.GetString(0))
        End Using
    End Sub

    <Fact>
    Public Sub DbgetFillsFromThreePartAndBracketedNames()
        Dim s As New SyleVio.SQL()
        ' The connection's catalog is PUB, but the three-part bracketed name takes the row from
        ' HS61. The OPT-FLAG column's DataType must be Short.
        Dim ds = s.dbget("SELECT [OPT-NO], [OPT-FLAG], [DESCRIPTION] FROM HS61.dbo.[AMS2_OPTIONS] WHERE ( [OPT-NO] = 1896 )", Cs("PUB"), CommandType.Text)
        Assert.Equal(1, ds.Tables(0).Rows.Count)
        Assert.Equal(GetType(Short), ds.Tables(0).Columns("OPT-FLAG").DataType)
        Assert.Equal("UPC LEAD-TIME AS DESCRIPTION", ds.Tables(0).Rows(0)("DESCRIPTION"))
    End Sub

    <Fact>
    Public Sub DBupdateRunsQuotedIdentifierOffInATransaction()
        Dim s As New SyleVio.SQL()
        s.ConnectionString = Cs("PUB")
        ' With QUOTED_IDENTIFIER OFF, double quotes delimit string literals, and a doubled quote
        ' inside one stands for a single quote character. So the stored value is NET 45 "DAYS".
        ' USE moves the connection from PUB to HS61 before the UPDATE runs.
        s.SQLStatement = "SET QUOTED_IDENTIFIER OFF USE HS61 UPDATE dbo.[AMS2_TABLE] SET [LITERAL]=""NET 45 """"DAYS"""""" WHERE [TABLE-KEY]=""0302"""
        s.DBupdate()
        ' After the property-driven DBupdate, _Error stays Nothing. After the two-argument
        ' overload below, it is an empty string.
        Assert.Null(s._Error)
        Assert.Equal("NET 45 ""DAYS""", Literal("0302"))
        ' This overload takes the statement and the connection string itself. The three-part name
        ' reaches HS61 directly, with no USE.
        s.DBupdate("SET QUOTED_IDENTIFIER OFF UPDATE HS61.dbo.[AMS2_TABLE] SET [LITERAL]=""NET 60 DAYS"" WHERE [TABLE-KEY]=""0302""", Cs("HS61"))
        Assert.Equal("", s._Error)
        Assert.Equal("NET 60 DAYS", Literal("0302"))
    End Sub

    <Fact>
    Public Sub ParameterisedCommandsReachTheProcedureAndTheTable()
        ' Literal does no trimming, so the expected value keeps its inner spaces and its
        ' zero-padded digits exactly as stored.
        Assert.Equal("NET 30    0000003000", Literal("0301"))
        Using cn As New SqlConnection(Cs("PUB")), cmd As New SqlCommand("GetUser", cn)
            cmd.CommandType = CommandType.StoredProcedure
            ' The parameter's type and size are given explicitly as VarChar(50), not inferred from
            ' the value.
            cmd.Parameters.Add("@UserName", SqlDbType.VarChar, 50).Value = "admin"
            cn.Open()
            Using r = cmd.ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal("admin", r.GetString(2))
                ' Exactly one row must match the user name.
                Assert.False(r.Read())
            End Using
            cmd.CommandType = CommandType.Text
            ' A command keeps its parameters when its CommandText changes, so @UserName has to be
            ' cleared before the new statement is sent.
            cmd.Parameters.Clear()
            ' The INSERT and SELECT run as one batch, so SCOPE_IDENTITY() returns the identity
            ' this INSERT created. The reader's first result set is the SELECT.
            cmd.CommandText = "INSERT INTO dbo.Statuses (StatusText) VALUES (@Text); SELECT StatusID, StatusText FROM dbo.Statuses WHERE StatusID = SCOPE_IDENTITY()"
            cmd.Parameters.AddWithValue("@Text", "test status")
            Dim id As Integer
            Using r = cmd.ExecuteReader()
                Assert.True(r.Read())
                id = r.GetInt32(0)
                Assert.Equal("test status", r.GetString(1))
            End Using
            ' Deletes the new row by its id, and ExecuteNonQuery must report exactly 1 row
            ' affected.
            cmd.CommandText = "DELETE FROM PUB.dbo.Statuses WHERE StatusID = @ID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", id)
            Assert.Equal(1, cmd.ExecuteNonQuery())
        End Using
    End Sub

    <Fact>
    Public Sub CharParametersPadToTheirDeclaredLength()
        ' PutA6150F01 joins @SC_FABRIC char(8) and @SC_CLR char(4) into the 12-character key
        Dim s As New SyleVio.SQL()
        ' Worked example: padding 'PADT' to char(8) and '9' to char(4), then joining them, gives
        ' 'PADT    9   '. That is the key the next EXEC reads back.
        s.DBupdate("EXEC PutA6150F01 '61','PADT','9','01','60','YD',1,'30',1,1,'A','PADDED','D','P','M00100','US','24','01','KN','01','01','01','NO','X',9001", Cs("HS61"))
        Using r = SyleVio.SQL.GetDataReader("EXEC GetA6150F01 '61', 'PADT    9   ', '01'", Cs("HS61"))
            Assert.True(r.Read())
            ' Material comes back with its char(8) padding intact, so it is compared untrimmed.
            Assert.Equal("PADT    ", r("Material"))
            Assert.Equal("PADDED", CStr(r("LongDescription")).TrimEnd())
        End Using
        ' The keys here omit trailing blanks, which is allowed because SQL Server ignores trailing
        ' spaces when comparing strings with =. The AMS2_TABLE key is the fabric key with 86 in
        ' front.
        s.DBupdate("DELETE FROM AMS2_FAB WHERE [FABRIC/CLR] = 'PADT    9' DELETE FROM AMS2_TABLE WHERE [TABLE-KEY] = '86PADT    9'", Cs("HS61"))
    End Sub

    <Fact>
    Public Sub InsertProjectReturnsTheNewRow()
        Dim s As New SyleVio.SQL()
        ' dbget runs the EXEC as text and fills a DataSet from the result set the procedure
        ' returns. Its first table holds the new project row.
        Dim ds = s.dbget("EXEC InsertProject 'SQLT-P1','SQLT-P1'", Cs("PUB"), CommandType.Text)
        Assert.Equal("SQLT-P1", ds.Tables(0).Rows(0)("ProjectName"))
        ' Deletes the project by name, so a later run can insert the same name again.
        s.DBupdate("DELETE FROM Projects WHERE ProjectName = 'SQLT-P1'", Cs("PUB"))
    End Sub

    ''' <summary>
    ''' SUBSTRING yields text while 202612 is an int. By SQL Server's type precedence the text is
    ''' converted to int for the comparison, so text dates in that month match.
    ''' </summary>
    <Fact>
    Public Sub TextComparedWithANumberConvertsToTheNumber()
        ' UCTodayWIP's header query: the yyyyMM of a text date against an unquoted number
        Dim ds = New SyleVio.SQL().dbget("SELECT [CUT-NO] FROM [AMS2_WIP] WHERE SUBSTRING(dbo.[AMS2_WIP].[COMPL-DATE], 1, 6) = 202612", Cs("HS61"), CommandType.Text)
        Assert.True(ds.Tables(0).Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub UnionColumnsHoldTheLongerValuesOfALaterSelect()
        ' UCTodayWIP's contractor grid: STATUS is varchar(1) in the first SELECT, '1ST' in the second
        Dim t = New SyleVio.SQL().dbget("SELECT [CUT-NO], STATUS FROM [TODAY CONTRACTOR OPEN] UNION SELECT [CUT-NO], [STATUS]= CASE WHEN SUBSTRING([STATUS],1,1) = ' ' THEN '1ST' ELSE [STATUS] END FROM [TODAY CONTRACTOR DELIVERED]", Cs("HS61"), CommandType.Text).Tables(0)
        ' The type of a UNION column is derived from all of its SELECTs, so STATUS widens to hold
        ' '1ST' instead of keeping the one-character width of the first SELECT.
        Assert.Contains("1ST", t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("STATUS"))))
    End Sub

    <Fact>
    Public Sub ConvertedDatesComeBackAsDateTime()
        Dim s As New SyleVio.SQL()
        Assert.Equal(GetType(DateTime), s.dbget("SELECT CANCEL FROM [TODAY CONTRACTOR OPEN]", Cs("HS61"), CommandType.Text).Tables(0).Columns(0).DataType)
        ' The CASE mixes the string '19010101' with a DATETIME. Datetime's higher precedence
        ' converts the string, so the column comes back as DateTime, and '00000000' itself is
        ' never cast.
        Dim t = s.dbget("SELECT [Cut Date] = CASE WHEN [CUT-DATE] = '00000000' THEN '19010101' ELSE CAST([CUT-DATE] AS DATETIME) END FROM AMS2_WIP", Cs("HS61"), CommandType.Text).Tables(0)
        Assert.Equal(GetType(DateTime), t.Columns(0).DataType)
    End Sub

    <Fact>
    Public Sub ErrorsComeBackAsSqlException()
        ' Under the PUB catalog, AMS2_OPTIONS has no two-part match, so the server raises an
        ' "Invalid object name" error.
        Using cn As New SqlConnection(Cs("PUB")), cmd As New SqlCommand("SELECT [OPT-FLAG] FROM PUB.dbo.AMS2_OPTIONS", cn)
            cn.Open()
            Dim ex = Assert.Throws(Of SqlException)(Sub() cmd.ExecuteReader())
            Assert.Contains("Invalid object name", ex.Message)
            ' Calling the procedure without its required parameter raises an error containing
            ' "expects parameter".
            cmd.CommandText = "EXEC GetUserOption 1"
            Assert.Contains("expects parameter", Assert.Throws(Of SqlException)(Sub() cmd.ExecuteNonQuery()).Message)
        End Using
        ' A catalog the server lacks makes Open itself throw.
        Using cn As New SqlConnection(Cs("NOSUCHCAT"))
            Assert.Throws(Of SqlException)(Sub() cn.Open())
        End Using
    End Sub
End Class
