''' <summary>
''' Loads the four SQL connection values from application settings into the text boxes, and on OK or
''' Enter writes them into Profiler's fields and into saved settings before closing; Cancel or
''' Escape closes without writing. The server box's button opens an instance-picker dialog and takes
''' its choice.
''' </summary>
Public Class frmSQLSetup

    ''' <summary>
    ''' Profiler gets the values for the running session, while My.Settings.Save persists them so
    ''' the next load shows them.
    ''' </summary>
    Private Sub SaveSqlSetup()
        Profiler.SQLServerName = TxtSQLServerName.Text
        Profiler.SQLCatalogName = txtSQLCatalogName.Text
        Profiler.SQLUserName = TxtSQLUserName.Text
        Profiler.SQLPassword = TxtSQLUserPassword.Text

        My.Settings.SQLServerName = TxtSQLServerName.Text
        My.Settings.SQLCatalogName = txtSQLCatalogName.Text
        My.Settings.SQLUserName = TxtSQLUserName.Text
        My.Settings.SQLPassword = TxtSQLUserPassword.Text
        My.Settings.Save()

    End Sub

    Private Sub TxtSQLServerName_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSQLServerName.ButtonClick
        Using SQLInstanceFrom As New frmSQLInstances
            SQLInstanceFrom.ShowDialog(Me)

            ' If the picker returns nothing, the current server name is kept.
            If Not String.IsNullOrEmpty(SQLInstanceFrom.SQLServer) Then
                TxtSQLServerName.Text = SQLInstanceFrom.SQLServer
            End If
        End Using

    End Sub


    Private Sub UiButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButtonOK.Click
        SaveSqlSetup()
        Me.Close()
    End Sub

    Private Sub UiButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub frmSQLSetup_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                SaveSqlSetup()
                Me.Close()
            Case ChrW(Keys.Escape)
                Me.Close()
        End Select
    End Sub

    Private Sub frmSQLSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without KeyPreview the form would not receive Enter and Escape presses aimed at a
        ' focused text box.
        Me.KeyPreview = True
        TxtSQLServerName.Text = My.Settings.SQLServerName
        txtSQLCatalogName.Text = My.Settings.SQLCatalogName
        TxtSQLUserName.Text = My.Settings.SQLUserName
        TxtSQLUserPassword.Text = My.Settings.SQLPassword
    End Sub

End Class
