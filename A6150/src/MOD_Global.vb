#Region " AMS2 global classes "

Module MOD_Global

    Public ProgressValue As Integer

    ''' <summary>Doubles each ' so the text can stand inside a '...' literal.</summary>
    Public Function padQuotes(ByVal instring As String) As String
        Return Replace(instring, "'", "''")
    End Function

    ''' <summary>
    ''' Reads the record-location counter of the company catalog ([AMS2_RECORD-LOC], key '00'),
    ''' adds one, writes it back and returns it as a plus sign and 19 digits.
    ''' </summary>
    Public Function GetAMS2NextRecordLoc() As String
        Dim DirectLoc As Long
        Using cnn As New SqlClient.SqlConnection(ZenvoMex.Profiler.SQLConnection)
            cnn.Open()
            Using cmd As New SqlClient.SqlCommand("SELECT [RECORD-LOC] FROM [AMS2_RECORD-LOC] WHERE [REC-LOC-KEY]='00'", cnn)
                DirectLoc = CLng(cmd.ExecuteScalar()) + 1
                cmd.CommandText = "UPDATE [AMS2_RECORD-LOC] SET [RECORD-LOC]=@Loc WHERE [REC-LOC-KEY]='00'"
                cmd.Parameters.AddWithValue("@Loc", DirectLoc)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Return Format(DirectLoc, "+000000000000000000#")
    End Function

End Module
#End Region
