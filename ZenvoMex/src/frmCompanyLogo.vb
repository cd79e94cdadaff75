''' <summary>
''' Shows the logo for one account: the caller passes the account, which sets the window title and
''' loads the picture through Photos1.
''' </summary>
Public Class frmCompanyLogo

    ''' <summary>
    ''' Account must not be Nothing, because Trim is called on it before anything else runs.
    ''' </summary>
    Sub GetCompanyLogo(ByVal Account As String)
        Me.Text = Account.Trim & " - Company Logo"
        Photos1.Visible = True
        Photos1.LANREROGetPhoto("L", Account.Trim, "U", "ZenvoMex")
    End Sub

    Private Sub frmCompanyLogo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
End Class
