''' <summary>
''' Report window opened by SetupMCP; its Load handler is empty.
''' </summary>
Public Class frmReports

    Private Sub frmReports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
