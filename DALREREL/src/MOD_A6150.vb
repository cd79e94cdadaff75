' Prepares the fabric-list grid, taking its default look from a design-time layout instead of
' building one in code. When A6150LastView is blank or "Default", layout 0 of a temporary
' UCGridFabric's GridEX1 is loaded, and Using disposes the control afterwards. Nothing is saved on
' this path. Other names load under "A6150".
Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Module MOD_A6150

#Region "Variables"
    Public Event FormFilled()
#End Region

#Region "Variables"
    Public ReadOnly Property GridMainSelectCmd() As String
        Get
            Return "EXEC GetFabricList"
        End Get
    End Property

    Public ReadOnly Property GridMainTable() As String
        Get
            Return "FAB"
        End Get
    End Property

#End Region

    Public Sub A6150_GridexView(ByVal GridMain As Janus.Windows.GridEX.GridEX)
        Dim LayoutName As String

        GridMain.RootTable.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True

A6150_GridexView_Loop:
        LayoutName = My.Settings.A6150LastView.Trim

        If LayoutName = "" Or LayoutName = "Default" Then
            Using gridfabC As New UCGridFabric
                GridMain.LoadLayout(gridfabC.GridEX1.Layouts(0))
            End Using
        Else
            If [Global].LoadGridLayout("A6150", LayoutName, GridMain) = False Then GoTo A6150_GridexView_Loop
        End If

        LayoutName = Nothing
    End Sub

End Module
