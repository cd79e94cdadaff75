''' <summary>
''' Saves and restores Janus GridEX layouts as files and records, for each view, which layout file
''' was last used. SaveGridLayout writes the file, then passes the grid's Tag and the path to
''' SaveLayoutName. LoadGridLayout reads a file and, on any failure, records "Default" for the view
''' instead. SaveLayoutName maps a view name to one stored setting (the registry for GL) and then
''' saves the settings.
''' </summary>
Module [Global]


    ''' <summary>
    '''  Hàm này dùng để lưu layout của tưng MODULE
    ''' </summary>
    ''' <param name="layoutfile">Đường dẫn của file layout mới, ví dụ: c:\\a1110.x5layout</param>
    ''' <param name="grid">tên grid cần lưu</param>
    ''' <remarks></remarks>
    Public Sub SaveGridLayout(ByVal layoutfile As String, ByVal grid As Janus.Windows.GridEX.GridEX)
        Try
            ' FileMode.Create creates the file or truncates an existing one, so an older layout at
            ' the same path is replaced. The Using block closes the stream before the name is
            ' recorded.
            Using fstr As New System.IO.FileStream(layoutfile, System.IO.FileMode.Create)
                grid.SaveLayoutFile(fstr)
            End Using
            ' The grid's Tag is the view name that SaveLayoutName matches. If Tag is Nothing,
            ' ToString throws and the catch shows the message; the layout file is then already
            ' written but its name is not recorded.
            SaveLayoutName(grid.Tag.ToString, layoutfile)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Hàm up laods layout file 
    ''' </summary>
    ''' <param name="layoutfile">Đường dẫn của file layout, ví dụ: c:\\Layout\\a1100.x5layout </param>
    ''' <param name="grid">Grid objsect</param>
    ''' <returns>True nếu up load ok, ngược lại thi up load default layout</returns>
    ''' <remarks></remarks>
    Public Function LoadGridLayout(ByVal ViewName As String, ByVal layoutfile As String, ByVal grid As Janus.Windows.GridEX.GridEX) As Boolean

        Try
            ' FileMode.Open throws when the file does not exist, which is the usual way into the
            ' catch below.
            Using fstr As New System.IO.FileStream(layoutfile, System.IO.FileMode.Open)
                grid.LoadLayoutFile(fstr)
            End Using
        Catch ex As Exception
            MsgBox("The Last Layout File for the view ' " & layoutfile & "' Could not be located." & vbCrLf & "Will now load the Default view.", MsgBoxStyle.Information, "Problem opening Layout for View")
            ' Any exception, not only a missing file, sets the view's recorded layout to the
            ' literal "Default". No layout is applied to the grid here, so the False return is the
            ' only signal to the caller.
            SaveLayoutName(ViewName, "Default")
            Return False
        End Try
        Return True
    End Function

    Public Sub SaveLayoutName(ByVal ViewName As String, ByVal FileName As String)
        ' Trim lets a padded name match. A name that matches no case changes no setting, but Save
        ' below still runs. A Nothing name throws here.
        Select Case ViewName.Trim
            Case "A1100"
                My.Settings.A1100LastView = FileName
            Case "A1120"
                My.Settings.A1120LastView = FileName
            Case "A1400"
                My.Settings.A1400LastView = FileName
            Case "A1720"
                My.Settings.A1720LastView = FileName
            Case "A1730"
                My.Settings.A1730LastView = FileName
            Case "A1750"
                My.Settings.A1750LastView = FileName
            Case "A1760"
                My.Settings.A1760LastView = FileName
            Case "A2000"
                My.Settings.A2000LastView = FileName
            Case "A3070"
                My.Settings.A3070LastView = FileName
            Case "A3510"
                My.Settings.A3510LastView = FileName
            Case "A3700"
                My.Settings.A3700LastView = FileName
            Case "A4150"
                My.Settings.A4150LastView = FileName
            Case "A5001"
                My.Settings.A5001LastView = FileName
            Case "A5220"
                My.Settings.A5220LastView = FileName
            Case "A6130"
                My.Settings.A6130LastView = FileName
            Case "A6130C"
                My.Settings.A6130CLastView = FileName
            Case "A6150"
                My.Settings.A6150LastView = FileName
            Case "A6170"
                My.Settings.A6170LastView = FileName
            Case "A6240"
                My.Settings.A6240LastView = FileName
            Case "A6500"
                My.Settings.A6500LastView = FileName
            ' TELRENOR is stored in the A6910 setting, not in one named after itself.
            Case "TELRENOR"
                My.Settings.A6910LastView = FileName
            Case "A7100"
                My.Settings.A7100LastView = FileName
            Case "A8900"
                My.Settings.A8900LastView = FileName
            Case "AINQ6"
                My.Settings.AINQ6LastView = FileName
            Case "AINQ7"
                My.Settings.AINQ7LastView = FileName
            Case "B0000"
                My.Settings.B0000LastView = FileName
            Case "I3080"
                My.Settings.I3080LastView = FileName
            ' I3200 and I3580 share one setting, so saving either one overwrites the other's last
            ' layout.
            Case "I3200", "I3580"
                My.Settings.I3200LastView = FileName
            Case "GL"
                ' GL is kept in the registry through the classic VB SaveSetting store (application
                ' DALREREL, section GL, key LastView), not in My.Settings.
                SaveSetting("DALREREL", "GL", "LastView", FileName)
            Case "MPC242"
                My.Settings.MPC242LastView = FileName
            Case "UTL1200"
                My.Settings.UTL1200LastView = FileName
        End Select

        My.Settings.Save()
    End Sub


End Module
