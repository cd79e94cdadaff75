Imports Xunit

Public Class SyleVioTests

    ''' <summary>
    ''' Describes a fixed-width buffer: FAB-NO is text with MaxLength 6, QTY is Short and COST is
    ''' Integer. In the buffers below, the Short takes 5 characters and the Integer takes 10.
    ''' </summary>
    Private Shared Function MirrorTable() As DataTable
        Dim t As New DataTable("AMS2_FAB")
        t.Columns.Add("FAB-NO", GetType(String)).MaxLength = 6
        t.Columns.Add("QTY", GetType(Short))
        t.Columns.Add("COST", GetType(Integer))
        Return t
    End Function

    <Fact>
    Public Sub AddSQLAndUpdateSQLCutTheHPBufferByColumn()
        Dim s As New SyleVio.SQL()
        ' The 6 characters AB"C 1 fill FAB-NO, followed by 00012 and 0000000345. The expected
        ' INSERT keeps the text in single quotes with its double quote, and the numbers lose their
        ' leading zeros, becoming 12 and 345.
        Dim buffer As String = "AB""C 1" & "00012" & "0000000345"
        Assert.Equal(" SET QUOTED_IDENTIFIER OFF USE HS61 INSERT INTO dbo.[AMS2_FAB] ([FAB-NO],[QTY],[COST]) VALUES ('AB""C 1' ,12,345)",
                     s.AddSQL(MirrorTable(), "AMS2_FAB", "HS61", buffer))
        ' UpdateSQL returns only the SET list, and here the text sits in double quotes.
        Assert.Equal("[FAB-NO]=""FAB001"" ,[QTY]=12,[COST]=345",
                     s.UpdateSQL(MirrorTable(), "AMS2_FAB", "HS61", "FAB001" & "00012" & "0000000345"))
    End Sub

    <Fact>
    Public Sub Int64FieldsKeepAllDigits()
        Dim t As New DataTable("AMS2_RECORD-LOC")
        t.Columns.Add("RECORD-LOC", GetType(Long))
        Dim o As New SyleVio.ODBC, s As New SyleVio.SQL()
        ' Both the ODBC and the SQL builders must keep all 19 digits of the Long value.
        Assert.EndsWith("VALUES (1234567890123456789)", o.AddSQL(t, "AMS2_RECORD-LOC", "HS61", "1234567890123456789"))
        Assert.Equal("[RECORD-LOC]=1234567890123456789", o.UpdateSQL(t, "AMS2_RECORD-LOC", "HS61", "1234567890123456789"))
        Assert.EndsWith("VALUES (1234567890123456789)", s.AddSQL(t, "AMS2_RECORD-LOC", "HS61", "1234567890123456789"))
        Assert.Equal("[RECORD-LOC]=1234567890123456789", s.UpdateSQL(t, "AMS2_RECORD-LOC", "HS61", "1234567890123456789"))
    End Sub

End Class
