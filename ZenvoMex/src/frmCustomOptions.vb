' Loads the UserOptions table into a typed dataset when the form opens, and writes edits back to
' the database when the navigator's save button is clicked.
Imports System.Data.SqlClient
Imports System.Windows.Forms


Public Class frmCustomOptions

    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function

    Private Sub UserOptionsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserOptionsBindingNavigatorSaveItem.Click
        ' Validate runs first so the focused control's pending value is committed before EndEdit.
        Me.Validate()
        Me.UserOptionsBindingSource.EndEdit()
        Me.UserOptionsTableAdapter.Update(Me.PUBDataSetUserOptions.UserOptions)

    End Sub

    Private Sub frmCustomOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigned before Fill, so Fill and the later Update both use Profiler's connection
        ' string.
        Me.UserOptionsTableAdapter.Connection = New SqlConnection(Profiler.SQLConnectionStringPUB)
        Me.UserOptionsTableAdapter.Fill(Me.PUBDataSetUserOptions.UserOptions)

    End Sub
End Class
