''' <summary>
''' Shares the ODBC object the form closes on exit and the progress step UpdateProgress adds.
''' </summary>
Module MOD_Global

    Public RBSODBC As New SyleVio.ODBC
    Public progressvalue As Integer

End Module
