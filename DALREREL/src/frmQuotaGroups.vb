''' <summary>
''' Fills the quota-group table on load and writes edits back to the database when the navigator's
''' save button is clicked.
''' </summary>
Public Class frmQuotaGroups

    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function

    Private Sub DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DALREREL_Import_QuotaGroupsBindingNavigatorSaveItem.Click
        ' Validating and ending the edit first commits the pending value to its row, so Update
        ' sends it.
        Me.Validate()
        Me.DALREREL_Import_QuotaGroupsBindingSource.EndEdit()
        Me.DALREREL_Import_QuotaGroupsTableAdapter.Update(Me.DALRERELData.DALREREL_Import_QuotaGroups)

    End Sub

    Private Sub frmQuotaGroups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is set before Fill, so loading and later saves both use this connection
        ' string.
        Me.DALREREL_Import_QuotaGroupsTableAdapter.Connection = New System.Data.SqlClient.SqlConnection(ZenvoMex.Profiler.SQLConnectionStringPUB)
        Me.DALREREL_Import_QuotaGroupsTableAdapter.Fill(Me.DALRERELData.DALREREL_Import_QuotaGroups)

    End Sub
End Class
