Imports System.Data.SqlClient
Imports Xunit

' SyleVio.SQL against the stand-in SQL Server (stubs/SqlServer, started by tests/run).
Public Class SqlServerTests

    Private Shared Function Cs(db As String) As String
        Dim port = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        If String.IsNullOrEmpty(port) Then port = "1433"
        Return "server=127.0.0.1," & port & ";database=" & db & ";user id=sa;password=sa;Pooling=False"
    End Function

    Private Shared Function Literal(key As String) As String
        Using cn As New SqlConnection(Cs("HS61")), cmd As New SqlCommand("SELECT [LITERAL] FROM HS61.dbo.AMS2_TABLE WHERE ( [TABLE-KEY] = @TableKey )", cn)
            cmd.Parameters.AddWithValue("@TableKey", key)
            cn.Open()
            Return CStr(cmd.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub GetDataReaderReadsAProcedureCall()
        Using r = SyleVio.SQL.GetDataReader("EXEC GetUserID 1", Cs("PUB"))
            Assert.True(r.Read())
            Assert.Equal(1, r.GetInt32(0))
            Assert.Equal("admin", r.GetString(1))
            Assert.True(r.GetBoolean(5))
            Assert.Equal("HS61", r.GetString(9))
        End Using
        Using r = SyleVio.SQL.GetDataReader("GetCompanies", Cs("PUB"), CommandType.StoredProcedure)
            Assert.True(r.Read())
            Assert.Equal("HS61", r.GetString(0))
        End Using
    End Sub

    <Fact>
    Public Sub DbgetFillsFromThreePartAndBracketedNames()
        Dim s As New SyleVio.SQL()
        Dim ds = s.dbget("SELECT [OPT-NO], [OPT-FLAG], [DESCRIPTION] FROM HS61.dbo.[AMS2_OPTIONS] WHERE ( [OPT-NO] = 1896 )", Cs("PUB"), CommandType.Text)
        Assert.Equal(1, ds.Tables(0).Rows.Count)
        Assert.Equal(GetType(Short), ds.Tables(0).Columns("OPT-FLAG").DataType)
        Assert.Equal("UPC LEAD-TIME AS DESCRIPTION", ds.Tables(0).Rows(0)("DESCRIPTION"))
    End Sub

    <Fact>
    Public Sub DBupdateRunsQuotedIdentifierOffInATransaction()
        Dim s As New SyleVio.SQL()
        s.ConnectionString = Cs("PUB")
        s.SQLStatement = "SET QUOTED_IDENTIFIER OFF USE HS61 UPDATE dbo.[AMS2_TABLE] SET [LITERAL]=""NET 45 """"DAYS"""""" WHERE [TABLE-KEY]=""0302"""
        s.DBupdate()
        Assert.Null(s._Error)
        Assert.Equal("NET 45 ""DAYS""", Literal("0302"))
        s.DBupdate("SET QUOTED_IDENTIFIER OFF UPDATE HS61.dbo.[AMS2_TABLE] SET [LITERAL]=""NET 60 DAYS"" WHERE [TABLE-KEY]=""0302""", Cs("HS61"))
        Assert.Equal("", s._Error)
        Assert.Equal("NET 60 DAYS", Literal("0302"))
    End Sub

    <Fact>
    Public Sub ParameterisedCommandsReachTheProcedureAndTheTable()
        Assert.Equal("NET 30    0000003000", Literal("0301"))
        Using cn As New SqlConnection(Cs("PUB")), cmd As New SqlCommand("GetUser", cn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("@UserName", SqlDbType.VarChar, 50).Value = "admin"
            cn.Open()
            Using r = cmd.ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal("admin", r.GetString(2))
                Assert.False(r.Read())
            End Using
            cmd.CommandType = CommandType.Text
            cmd.Parameters.Clear()
            cmd.CommandText = "INSERT INTO dbo.Statuses (StatusText) VALUES (@Text); SELECT StatusID, StatusText FROM dbo.Statuses WHERE StatusID = SCOPE_IDENTITY()"
            cmd.Parameters.AddWithValue("@Text", "test status")
            Dim id As Integer
            Using r = cmd.ExecuteReader()
                Assert.True(r.Read())
                id = r.GetInt32(0)
                Assert.Equal("test status", r.GetString(1))
            End Using
            cmd.CommandText = "DELETE FROM PUB.dbo.Statuses WHERE StatusID = @ID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", id)
            Assert.Equal(1, cmd.ExecuteNonQuery())
        End Using
    End Sub

    <Fact>
    Public Sub ErrorsComeBackAsSqlException()
        Using cn As New SqlConnection(Cs("PUB")), cmd As New SqlCommand("SELECT [OPT-FLAG] FROM PUB.dbo.AMS2_OPTIONS", cn)
            cn.Open()
            Dim ex = Assert.Throws(Of SqlException)(Sub() cmd.ExecuteReader())
            Assert.Contains("Invalid object name", ex.Message)
            cmd.CommandText = "EXEC GetUserOption 1"
            Assert.Contains("expects parameter", Assert.Throws(Of SqlException)(Sub() cmd.ExecuteNonQuery()).Message)
        End Using
        Using cn As New SqlConnection(Cs("NOSUCHCAT"))
            Assert.Throws(Of SqlException)(Sub() cn.Open())
        End Using
    End Sub
End Class
