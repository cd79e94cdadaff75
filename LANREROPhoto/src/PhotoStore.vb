''' <summary>
''' Where the pictures are kept. The schema scripts of database/ name three stores:
''' <list type="bullet">
''' <item>company logo (PicType "L", or program ZenvoMex): PUB.dbo.Company.LOGO by Account;</item>
''' <item>materials (programs A6xxx, e.g. A6150): [company catalog].dbo.AMS2_FAB_NET.PICTURE by
''' FABRIC_CLR, the 12-character material (8) and color (4); materials have no sketch;</item>
''' <item>styles (every other program: A1100, A1120, A1400, A5220, A5230, I3080 under A1100):
''' [company catalog].dbo.AMS2_STYLES_NET.PICTURE ("P") or SKETCH ("S") by [STYLE/CLR], the
''' 12-character style (8) and color (4).</item>
''' </list>
''' The company catalog is ZenvoMex.Profiler.SQLConnection, PUB is Profiler.SQLConnectionStringPUB.
''' Values always go in as parameters; table and column names come from the fixed list above.
''' </summary>
Public Module PhotoStore

    Friend Class Place
        Public ConnectionString As String
        Public Table As String
        Public KeyColumn As String
        Public Column As String
        Public Key As String
        Public CanInsert As Boolean
    End Class

    ''' <summary>
    ''' The program code of a program name: "P=A1100.PUB.AMS2000" (VelveTec) gives "A1100",
    ''' "A1100" stays "A1100", "ZenvoMex" gives "ZENVOMEX".
    ''' </summary>
    Public Function ProgramCode(ByVal ProgramName As String) As String
        Dim p As String = If(ProgramName, "").Trim.ToUpper
        If p.StartsWith("P=") Then p = p.Substring(2)
        If p.IndexOf("."c) >= 0 Then p = p.Substring(0, p.IndexOf("."c))
        Return p
    End Function

    ''' <summary>"L" for the company logo, "S" for a sketch, else "P" for a photo.</summary>
    Public Function KindOf(ByVal PicType As String, ByVal ProgramName As String) As String
        Dim t As String = If(PicType, "").Trim.ToUpper
        If t = "L" OrElse (t = "" AndAlso ProgramCode(ProgramName) = "ZENVOMEX") Then Return "L"
        If t = "S" Then Return "S"
        Return "P"
    End Function

    ''' <summary>The store of a picture, or Nothing when there is none (a material's sketch).</summary>
    Friend Function Find(ByVal PicType As String, ByVal Key As String, ByVal ProgramName As String) As Place
        Dim kind As String = KindOf(PicType, ProgramName)
        Dim p As New Place
        If kind = "L" Then
            p.ConnectionString = ZenvoMex.Profiler.SQLConnectionStringPUB
            p.Table = "dbo.Company"
            p.KeyColumn = "Account"
            p.Column = "LOGO"
            p.Key = If(Key, "").Trim
            p.CanInsert = False
        ElseIf ProgramCode(ProgramName).StartsWith("A6") Then
            If kind = "S" Then Return Nothing
            p.ConnectionString = ZenvoMex.Profiler.SQLConnection
            p.Table = "dbo.AMS2_FAB_NET"
            p.KeyColumn = "FABRIC_CLR"
            p.Column = "PICTURE"
            p.Key = LSet(If(Key, ""), 12)
            p.CanInsert = True
        Else
            p.ConnectionString = ZenvoMex.Profiler.SQLConnection
            p.Table = "dbo.AMS2_STYLES_NET"
            p.KeyColumn = "[STYLE/CLR]"
            p.Column = If(kind = "S", "SKETCH", "PICTURE")
            p.Key = LSet(If(Key, ""), 12)
            p.CanInsert = True
        End If
        Return p
    End Function

    ''' <summary>True when the picture has a store that a new picture can be saved to.</summary>
    Public Function CanSave(ByVal PicType As String, ByVal ProgramName As String) As Boolean
        Return Find(PicType, "", ProgramName) IsNot Nothing
    End Function

    ''' <summary>The bytes of the picture, or Nothing when the row or the picture is missing.</summary>
    Public Function GetPicture(ByVal PicType As String, ByVal Key As String, ByVal ProgramName As String) As Byte()
        Dim p As Place = Find(PicType, Key, ProgramName)
        If p Is Nothing Then Return Nothing
        Using cn As New SqlConnection(p.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand("SELECT " & p.Column & " FROM " & p.Table & " WHERE " & p.KeyColumn & " = @Key", cn)
                cmd.Parameters.Add("@Key", SqlDbType.VarChar, 12).Value = p.Key
                Dim v As Object = cmd.ExecuteScalar()
                If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
                Return CType(v, Byte())
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Stores the picture: updates the row of the key, or adds one for a style or material that
    ''' has none yet. A logo is only stored for an account that PUB.dbo.Company already holds.
    ''' Returns False when nothing was stored.
    ''' </summary>
    Public Function SavePicture(ByVal PicType As String, ByVal Key As String, ByVal ProgramName As String, ByVal Data As Byte()) As Boolean
        Dim p As Place = Find(PicType, Key, ProgramName)
        If p Is Nothing Then Return False
        Using cn As New SqlConnection(p.ConnectionString)
            cn.Open()
            Dim n As Integer
            Using cmd As New SqlCommand("UPDATE " & p.Table & " SET " & p.Column & " = @Picture WHERE " & p.KeyColumn & " = @Key", cn)
                cmd.Parameters.Add("@Picture", SqlDbType.VarBinary, -1).Value = Data
                cmd.Parameters.Add("@Key", SqlDbType.VarChar, 12).Value = p.Key
                n = cmd.ExecuteNonQuery()
            End Using
            If n = 0 AndAlso p.CanInsert Then
                Using cmd As New SqlCommand("INSERT INTO " & p.Table & " (" & p.KeyColumn & ", " & p.Column & ") VALUES (@Key, @Picture)", cn)
                    cmd.Parameters.Add("@Key", SqlDbType.VarChar, 12).Value = p.Key
                    cmd.Parameters.Add("@Picture", SqlDbType.VarBinary, -1).Value = Data
                    n = cmd.ExecuteNonQuery()
                End Using
            End If
            Return n > 0
        End Using
    End Function

End Module
