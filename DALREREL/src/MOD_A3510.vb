' Supplies the contractor grid's data commands and its default view. GridInfoSelectCmd builds a
' summary query over AMS2_WIP in the current SQL user's schema. A3510_GridexView either applies
' the green theme plus a hover button on the first column and saves it as the default layout, or
' loads the saved view named by A3510LastView.
Imports Janus.Windows.GridEX
Module MOD_A3510

    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            GridMainSelectCmd = "EXEC GETContractor"
        End Get
    End Property
    Public ReadOnly Property GridMainTable() As String
        Get
            Return "WIPCONTRACTOR"
        End Get
    End Property

    Public ReadOnly Property GridInfoSelectCmd() As String
        Get
            Dim UserProfile As New ZenvoMex.Profiler
            Dim DBOUser, cmdstring As String
            DBOUser = ZenvoMex.Profiler.SQLUserName
            ' "sa" maps to the dbo schema. Doubling "]" keeps a name such as a]b valid inside
            ' brackets, as [a]]b].
            If DBOUser = "sa" Then DBOUser = "dbo"
            DBOUser = DBOUser.Replace("]", "]]")
            ' Sums TOTAL-CUT for each cut and contractor pair, skips rows with STATUS 'D', and
            ' sorts by cut number.
            cmdstring = "SELECT [" & DBOUser.Trim & "].AMS2_WIP.[CUT-NO] AS [Cut Number],[" & DBOUser.Trim & "].AMS2_WIP.[CONTR-NO] [Contractor],Sum([" & DBOUser.Trim & "].AMS2_WIP.[TOTAL-CUT]) AS [Total Units Cut] FROM [" & DBOUser.Trim & "].AMS2_WIP WHERE STATUS<>'D' GROUP BY [" & DBOUser.Trim & "].AMS2_WIP.[CUT-NO],[" & DBOUser.Trim & "].AMS2_WIP.[CONTR-NO] ORDER BY [" & DBOUser.Trim & "].AMS2_WIP.[CUT-NO]"
            GridInfoSelectCmd = cmdstring
        End Get
    End Property


    Public Sub A3510_GridexView(ByVal GridMain As GridEX)
        GridMain.RootTable.AllowEdit = InheritableBoolean.False
        Dim currentview As String


        While True
getview:    currentview = My.Settings.A3510LastView.Trim
            If currentview = "" Or currentview = "Default" Then
                LANRERO.Designer.JanusGrid.GreenGrid(GridMain)
                ' Column 0 is chosen by position, so the button goes on whichever column the
                ' procedure returns first.
                GridMain.RootTable.Columns(0).ButtonStyle = Janus.Windows.GridEX.ButtonStyle.TextBox
                GridMain.RootTable.Columns(0).ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.OnHover
                ' ToString is called on Tag, so Tag must not be Nothing here.
                SaveGridLayout(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\DALREREL\" & GridMain.Tag.ToString.Trim & ".gxl", GridMain)
            ElseIf LoadGridLayout("A3510", currentview, GridMain) = False Then
                GoTo getview
            End If
            Exit While
        End While
        currentview = Nothing

    End Sub


End Module
