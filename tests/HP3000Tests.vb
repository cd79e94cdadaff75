Imports Xunit

' SyleVio.HP3000 (the TurboIMAGE calls over the SQL mirror tables, on the SqlServer stand-in) and
' SyleVio.ODBC (the HP3000 over ODBC, on the stand-in driver of stubs/HP3000: ODBCSYSINI must name
' stubs/HP3000/bin, made by stubs/HP3000/setup.sh).
Public Class HP3000Tests

    ' The stand-ins of StandIn, with the host group and session that the ODBC connection names.
    Private Shared Sub UseCompanyHS61()
        StandIn.UseCompanyHS61()
        SaveSetting("DALREREL", "CompanySettings1", "HPGroup", "PUB")
        SaveSetting("DALREREL", "CompanySettings1", "HPSession", "MGR")
    End Sub

    <Fact>
    Public Sub DBfindDBgetNextAndDBupdateChangeTheMirrorRecord()
        UseCompanyHS61()
        ' Fail here rather than in a message box of HP3000 when the stand-in is not answering.
        ' HP3000 pads each text item to the column's MaxLength, so the stand-in must report varchar(8).
        Dim schema As New DataTable
        Call New System.Data.SqlClient.SqlDataAdapter("SELECT * FROM AMS2_FAB", ZenvoMex.Profiler.SQLConnection).FillSchema(schema, SchemaType.Source)
        Assert.Equal(8, schema.Columns("FAB-DESCR").MaxLength)
        Const Base = "  AMS2;", DSet = "01FAB"
        Dim hp As New SyleVio.HP3000
        Dim status As String = "", buffer As String = "", again As String = ""
        hp.DBOPEN(Base, "", 1, status)

        Assert.StartsWith("00000", hp.DBfind(Base, DSet, 1, status, "FABRIC", "TWILL200"))
        Assert.StartsWith("00000", hp.DBget(Base, DSet, 5, status, "*", buffer, "FABRIC"))
        ' HOUSE (2), FABRIC/CLR (12), then FAB-DESCR (8) in the record buffer.
        Assert.Equal("61TWILL200NAVY", buffer.Substring(0, 14))
        Assert.StartsWith("00000", hp.DBupdate(Base, DSet, 1, status, "*", buffer.Substring(0, 14) & LSet("TWILLX", 8) & buffer.Substring(22)))

        hp.DBfind(Base, DSet, 1, status, "FABRIC", "TWILL200")
        hp.DBget(Base, DSet, 5, status, "*", again, "FABRIC")
        Assert.Equal("TWILLX  ", again.Substring(14, 8))
        Assert.Equal(15, CInt(hp.DBget(Base, DSet, 5, status, "*", again, "FABRIC").Substring(0, 5)))
        hp.DBupdate(Base, DSet, 1, status, "*", buffer)
        hp.DBCLOSE(Base, DSet, 1, status)
    End Sub

    <Fact>
    Public Sub DBCLOSERewindStartsTheSerialReadAgain()
        UseCompanyHS61()
        Const Base = "  AMS2;", DSet = "01FAB"
        Dim hp As New SyleVio.HP3000
        Dim status As String = "", buffer As String = ""
        hp.DBOPEN(Base, "", 1, status)
        hp.DBget(Base, DSet, 2, status, "*", buffer, "")
        hp.DBget(Base, DSet, 2, status, "*", buffer, "")
        hp.DBCLOSE(Base, DSet, 3, status)
        Assert.StartsWith("00000", hp.DBget(Base, DSet, 2, status, "*", buffer, ""))
        Assert.Equal("61JERSEY01BLK", buffer.Substring(0, 13))
    End Sub

    <Fact>
    Public Sub DBgetBeforeAnyFindReturnsItsConditionWord()
        UseCompanyHS61()
        Const Base = "  AMS2;", DSet = "01FAB"
        Dim status As String = "", buffer As String = ""
        Assert.StartsWith("00015", New SyleVio.HP3000().DBget(Base, DSet, 5, status, "*", buffer, "FABRIC"))
        Assert.StartsWith("00014", New SyleVio.HP3000().DBget(Base, DSet, 6, status, "*", buffer, "FABRIC"))
        Assert.StartsWith("00017", New SyleVio.HP3000().DBget(Base, DSet, 1, status, "*", buffer, "FABRIC"))
    End Sub

    ' A mirror record whose text item is NULL is read, with the item blank.
    <Fact>
    Public Sub DBgetReadsARecordWithANullItem()
        UseCompanyHS61()
        Using cn As New System.Data.SqlClient.SqlConnection(ZenvoMex.Profiler.SQLConnection), cmd As New System.Data.SqlClient.SqlCommand(
            "CREATE TABLE dbo.AMS2_NULLITEM (HOUSE varchar(2) NOT NULL, NOTE varchar(4) NULL, [RECORD-LOC] bigint NOT NULL); " &
            "INSERT INTO dbo.AMS2_NULLITEM VALUES ('61', NULL, 7)", cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        Const Base = "  AMS2;", DSet = "01NULLITEM"
        Dim hp As New SyleVio.HP3000
        Dim status As String = "", buffer As String = ""
        hp.DBOPEN(Base, "", 1, status)
        hp.DBfind(Base, DSet, 1, status, "HOUSE", "61")
        Assert.StartsWith("00000", hp.DBget(Base, DSet, 5, status, "*", buffer, "HOUSE"))
        Assert.Equal("61    +", buffer.Substring(0, 7))
    End Sub

    <Fact>
    Public Sub DBfindThatFailsReturnsNoEntry()
        UseCompanyHS61()
        Const Base = "  AMS2;", DSet = "01NOSUCH"
        Dim hp As New SyleVio.HP3000
        Dim status As String = "", buffer As String = ""
        hp.DBOPEN(Base, "", 1, status)
        ' The set has no mirror table: the failed query is shown in a message box, close it.
        Using tm As New Timer With {.Interval = 150}
            AddHandler tm.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.Visible AndAlso f.GetType().FullName.Contains("MessageBox") Then f.Close()
                                    Next
                                End Sub
            tm.Start()
            Assert.StartsWith("00017", hp.DBfind(Base, DSet, 1, status, "FABRIC", "TWILL200"))
            Assert.StartsWith("00017", status)
            Assert.StartsWith("00015", hp.DBget(Base, DSet, 5, status, "*", buffer, "FABRIC"))
        End Using
    End Sub

    <Fact>
    Public Sub ConnectHPAndRunAnAMS2TableStatement()
        UseCompanyHS61()
        Using cn As New System.Data.Odbc.OdbcConnection(ZenvoMex.Profiler.ODBCConnection)
            cn.Open()
        End Using
        Dim hp As New SyleVio.ODBC
        hp.ConnectHP()
        Assert.True(hp.Connected)
        hp.DBupdate(" UPDATE AMS2.TABLE SET LITERAL='NET 60 DAYS NET' WHERE RECORD_LOC='+0000000000000000102'")
        Assert.Equal("", hp._Error)
        Dim reader = hp.GetDataReader("SELECT LITERAL FROM AMS2.TABLE WHERE TABLE_KEY='0302'")
        Assert.True(reader.Read())
        Assert.Equal("NET 60 DAYS NET", reader.GetString(0))
        reader.Close()
        hp.DBupdate(" UPDATE AMS2.TABLE SET LITERAL='NET 60 DAYS' WHERE RECORD_LOC='+0000000000000000102'")
        hp.CloseHP()
    End Sub

End Class
