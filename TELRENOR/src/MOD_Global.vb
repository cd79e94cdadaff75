Option Strict Off
Option Explicit On

''' <summary>
''' The SQL and HP3000 helpers that VBFORM, A6910F01 and PUBDataSet share, and the record-location
''' counters of the HP mirror sets: AMS2 in the company catalog, ALNETO VENDOR in PUB.
''' </summary>
Module MOD_Global

    Public RBSODBC As New SyleVio.ODBC
    Public RBSSQL As New SyleVio.SQL(SyleVio.SQL.DatabaseType.SQL)
    Public progressvalue As Integer

    ''' <summary>Advances [AMS2_RECORD-LOC] of the company catalog and returns it as "+" and 19 digits.</summary>
    Public Function GetAMS2NextRecordLoc() As String
        Return NextRecordLoc("[AMS2_RECORD-LOC]", ZenvoMex.Profiler.SQLConnection)
    End Function

    ''' <summary>Advances [ALNETO_RECORD-LOC] of PUB and returns it as "+" and 19 digits.</summary>
    Public Function GetALNETONextRecordLoc() As String
        Return NextRecordLoc("[ALNETO_RECORD-LOC]", ZenvoMex.Profiler.SQLConnectionStringPUB)
    End Function

    Private Function NextRecordLoc(ByVal counterTable As String, ByVal connectionString As String) As String
        Using cn As New SqlClient.SqlConnection(connectionString)
            cn.Open()
            Using tr = cn.BeginTransaction(), cm As New SqlClient.SqlCommand("UPDATE " & counterTable & " SET [RECORD-LOC] = [RECORD-LOC] + 1 WHERE [REC-LOC-KEY] = '00'", cn, tr)
                cm.ExecuteNonQuery()
                cm.CommandText = "SELECT [RECORD-LOC] FROM " & counterTable & " WHERE [REC-LOC-KEY] = '00'"
                Dim loc As Long = CLng(cm.ExecuteScalar())
                tr.Commit()
                Return Format(loc, "+000000000000000000#")
            End Using
        End Using
    End Function

End Module
