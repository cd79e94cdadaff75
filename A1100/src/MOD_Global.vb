' Hands out the next record location number. It reads the stored counter through the shared ODBC
' object, adds one, and writes it back as fixed-width signed text to the SQL Server table, using
' the profiler's connection string. Callers get the new value, or Nothing when the read fails or
' the ODBC object reports an error.
#Region " AMS2 global classes "

Module MOD_Global

    Public RBSODBC As New SyleVio.ODBC
    Public RBSSQL As New SyleVio.SQL(SyleVio.SQL.DatabaseType.SQL)
    Public progressvalue As Integer

    Public Function GetNextRecordLoc() As String

        Dim nextcode As Integer
        Dim RBSodbcreader As System.Data.Odbc.OdbcDataReader
        Dim rbseReader As SqlClient.SqlDataReader
        Dim tyy As String
        Try
            RBSodbcreader = RBSODBC.GetDataReader("SELECT RECORD_LOC FROM AMS2.RECORD_LOC")
            RBSodbcreader.Read()
            ' The stored value is text with a leading plus sign and zero padding; CInt accepts
            ' that form, so "+…041" gives 41 before the increment.
            nextcode = CInt(RBSodbcreader.GetString(0))
            nextcode = nextcode + 1
        Catch ex As System.Data.Odbc.OdbcException
            MsgBox(ex.Message)
            Return tyy
        Catch ex As Exception
            MsgBox(ex.Message)
            Return tyy
        Finally
            If RBSodbcreader IsNot Nothing Then RBSodbcreader.Close()
            RBSodbcreader = Nothing
        End Try

        ' Both statements target the single counter row keyed '00', and the format writes a plus
        ' sign followed by 19 zero-padded digits.
        RBSSQL.SQLStatement = " UPDATE [AMS2_RECORD-LOC] " & _
                            "SET [RECORD-LOC]='" & Format(nextcode, "+000000000000000000#") & "' " & _
                            "WHERE [REC-LOC-KEY]='00'"
        RBSODBC.SQLStatement = " UPDATE AMS2.RECORD_LOC " & _
                             "SET RECORD_LOC='" & Format(nextcode, "+000000000000000000#") & "' " & _
                             "WHERE REC_LOC_KEY='00'"
        If RBSODBC._Error > "" Then
            MsgBox(RBSODBC._Error & vbLf & RBSODBC.SQLStatement)
        Else
            RBSSQL.ConnectionString = ZenvoMex.Profiler.SQLConnection
            RBSSQL.flag = "SQL"
            RBSSQL.DBupdate()

            Return Format(nextcode, "+000000000000000000#")
        End If
        Return tyy
    End Function

End Module
#End Region
