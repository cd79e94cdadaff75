Imports ZenvoMex.Profiler
Public Class LoginFormDALREREL

    ''' <summary>
    ''' Set by ChooseLogin before the dialog opens and read by VerifyPassword: False only records
    ''' the administrator flag in this form, while True loads the user's full profile and company
    ''' details into shared values.
    ''' </summary>
    Private ChangeToLoginUser As Boolean
    ''' <summary>
    ''' Value ChooseLogin returns. It is set only when a password matches while ChangeToLoginUser is
    ''' False; both cancel paths force it back to False. In the True path it keeps whatever value it
    ''' already holds.
    ''' </summary>
    Private IsAdministrator As Boolean
    ''' <summary>
    ''' Raised by VerifyPassword after it has shown the unknown-user message, so the OK and Enter
    ''' handlers do not also show the invalid-password message.
    ''' </summary>
    Private LoginMessageShown As Boolean

    ''' <summary>
    ''' Raised by the Cancel button and the Escape key before the form resets IsAdministrator and
    ''' closes, so handlers run while the dialog is still open.
    ''' </summary>
    Public Event LoginCancelled()

    ''' <summary>
    ''' ShowDialog blocks until one of the handlers below closes the form, so the return value
    ''' reflects the last login attempt or a cancel.
    ''' </summary>
    Public Function ChooseLogin(ByVal ChangeToUser As Boolean) As Boolean
        ChangeToLoginUser = ChangeToUser
        Me.ShowDialog()
        Return IsAdministrator
    End Function

    Private Function VerifyPassword(ByVal suppliedUserName As String, ByVal suppliedPassword As String) As Boolean

        Dim foundPassword As Boolean

        ' Repeats only after a SqlException. Each pass builds a new connection from
        ' SQLConnectionStringPUB as it then stands, so a change made in the setup dialog is picked
        ' up. Success, an unknown user and any other exception all leave the loop.
        Do
            ' Cleared on every pass so a flag from an earlier attempt cannot suppress the caller's
            ' invalid-password message.
            LoginMessageShown = False
            Dim myDBConnection As New System.Data.SqlClient.SqlConnection(SQLConnectionStringPUB)
            Dim mySelectCommand As New System.Data.SqlClient.SqlCommand("GetUser", myDBConnection)
            mySelectCommand.CommandType = CommandType.StoredProcedure
            Dim param As System.Data.SqlClient.SqlParameter
            param = mySelectCommand.Parameters.Add("@UserName", System.Data.SqlDbType.VarChar, 50)
            param.Value = suppliedUserName

            Try
                myDBConnection.Open()
                Dim myDataReader As System.Data.SqlClient.SqlDataReader

                myDataReader = mySelectCommand.ExecuteReader()
                ' Only the first returned row is used. If the user name matches more than one row,
                ' the others are ignored.
                myDataReader.Read()

                ' The Finally block still closes the connection when this Return leaves the Try.
                If Not myDataReader.HasRows Then
                    'Bad user Name
                    UsernameTextBox.SelectionStart = 0
                    UsernameTextBox.SelectionLength = UsernameTextBox.Text.Length
                    MsgBox("Invalid User Name or User does not exist.", MsgBoxStyle.Critical, "Invalid User")
                    LoginMessageShown = True
                    Return False
                End If

                ' String.Equals is an exact, case-sensitive comparison against column 2. A null in
                ' that column makes GetString throw, and the general Catch rethrows it as
                ' "Exception verifying password."
                foundPassword = suppliedPassword.Equals(myDataReader.GetString(2))

                If foundPassword = True Then  ' Assume LoginID is unique.
                    Select Case ChangeToLoginUser
                            ''Check to see if marked true.
                        Case False
                            IsAdministrator = myDataReader.GetBoolean(5)
                        Case True
                            ' Order matters: GetUserIDfromDB sets CurrentCompany, and
                            ' GetAccountfromDB then uses it to name the ODBC data source it
                            ' rebuilds. Column 0 is converted implicitly to the Integer parameter.
                            GetUserIDfromDB(myDataReader.GetValue(0))
                            GetAccountfromDB(myDataReader.GetString(8))
                    End Select
                End If

                myDataReader.Close()
                ' The reader is closed before leaving the loop. A False foundPassword also ends
                ' here, so a wrong password is reported by the caller rather than retried.
                Exit Do

            Catch SQLException As System.Data.SqlClient.SqlException
                MsgBox("There is a problem with the SQL server Settings." + Chr(10) + _
                "Please confirm your settings and try again or contact your administrator.", _
                 MsgBoxStyle.Critical, "SQL Server Setup Error")
                ' Opened modally over this form. After it closes, Finally closes the connection
                ' and the Do loop tries the same credentials again.
                Dim sqlForm As New frmSQLSetup
                Call sqlForm.ShowDialog(Me)
            Catch Exception As Exception
                Throw New Exception("Exception verifying password. " _
                 & Exception.Message)
            Finally
                myDBConnection.Close()
            End Try
        Loop

        Return foundPassword

    End Function

    Private Sub GetUserIDfromDB(ByVal UserID As Integer)
        Dim myDataReader As System.Data.SqlClient.SqlDataReader
        ' The numeric ID is concatenated into the command text, for example 42 gives "EXEC
        ' GetUserID 42".
        myDataReader = SyleVio.SQL.GetDataReader("EXEC GetUserID " & UserID, SQLConnectionStringPUB)

        Try
            ' The result of Read is not checked. If no row comes back, the first IsDBNull call
            ' throws and the Catch shows only the message text.
            myDataReader.Read()
            If Not myDataReader.IsDBNull(0) Then
                Profiler.UserID = myDataReader.GetValue(0)
            Else
                ' A null ID falls back to 1.
                Profiler.UserID = 1 '' Default Administrator
            End If
            If Not myDataReader.IsDBNull(1) Then
                UserName = myDataReader.GetString(1)
            Else
                UserName = ""
            End If
            If Not myDataReader.IsDBNull(2) Then
                UserPassword = myDataReader.GetString(2)
            Else
                UserPassword = ""
            End If
            If Not myDataReader.IsDBNull(3) Then
                FullName = myDataReader.GetString(3)
            Else
                FullName = ""
            End If
            If Not myDataReader.IsDBNull(4) Then
                UserEmail = myDataReader.GetString(4)
            Else
                UserEmail = ""
            End If
            If Not myDataReader.IsDBNull(5) Then
                ' Qualified with Profiler because the bare name IsAdministrator here refers to
                ' this form's own field, which this path leaves unchanged.
                Profiler.IsAdministrator = myDataReader.GetBoolean(5)
            Else
                Profiler.IsAdministrator = False
            End If
            If Not myDataReader.IsDBNull(6) Then
                IsAccountLocked = myDataReader.GetBoolean(6)
            Else
                IsAccountLocked = False
            End If
            ' Column 7 is not read.
            If Not myDataReader.IsDBNull(8) Then
                CurrentCompany = myDataReader.GetString(8)
            Else
                CurrentCompany = ""
            End If
            If Not myDataReader.IsDBNull(9) Then
                CurrentCatalog = myDataReader.GetString(9)
            Else
                CurrentCatalog = ""
            End If
            If Not myDataReader.IsDBNull(10) Then
                HPSession = myDataReader.GetString(10)
            Else
                HPSession = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            myDataReader.Close()
        End Try

    End Sub

    Private Sub GetAccountfromDB(ByVal Account As String)
        Dim myDataReader As System.Data.SqlClient.SqlDataReader
        Dim myDBConnection As New System.Data.SqlClient.SqlConnection(SQLConnectionStringPUB)
        Dim mySelectCommand As New System.Data.SqlClient.SqlCommand("EXEC GetCompany @Account", myDBConnection)
        mySelectCommand.Parameters.AddWithValue("@Account", Account)
        ' The connection is opened before the Try, so a failure to open propagates straight to
        ' VerifyPassword.
        myDBConnection.Open()
        Try
            ' CloseConnection ties the connection to the reader, so the reader's Close in the
            ' Finally below also closes the connection. The Catch covers the one window where no
            ' reader exists yet to do that.
            myDataReader = mySelectCommand.ExecuteReader(CommandBehavior.CloseConnection)
        Catch
            myDBConnection.Close()
            Throw
        End Try

        Try
            myDataReader.Read()
            If Not myDataReader.IsDBNull(0) Then
                CompanyAccount = myDataReader.GetValue(0)
            Else
                CompanyAccount = ""
            End If
            If Not myDataReader.IsDBNull(1) Then
                Profiler.CompanyName = myDataReader.GetValue(1)
            Else
                Profiler.CompanyName = ""
            End If
            If Not myDataReader.IsDBNull(2) Then
                CompanyAddress = myDataReader.GetValue(2)
            Else
                CompanyAddress = ""
            End If
            If Not myDataReader.IsDBNull(3) Then
                ' Columns 2 and 3 are joined with no separator, for example "12 Main St" and
                ' "Suite 4" give "12 Main StSuite 4". A null column 3 leaves column 2 alone.
                CompanyAddress += myDataReader.GetValue(3)
            End If
            If Not myDataReader.IsDBNull(4) Then
                CompanyCity = myDataReader.GetValue(4)
            Else
                CompanyCity = ""
            End If
            If Not myDataReader.IsDBNull(5) Then
                CompanyState = myDataReader.GetValue(5)
            Else
                CompanyState = ""
            End If
            If Not myDataReader.IsDBNull(6) Then
                CompanyZip = myDataReader.GetValue(6)
            Else
                CompanyZip = ""
            End If
            If Not myDataReader.IsDBNull(7) Then
                CompanyPhone = myDataReader.GetValue(7)
            Else
                CompanyPhone = ""
            End If
            If Not myDataReader.IsDBNull(8) Then
                CompanyFax = myDataReader.GetValue(8)
            Else
                CompanyFax = ""
            End If
            If Not myDataReader.IsDBNull(9) Then
                CompanyEmail = myDataReader.GetValue(9)
            Else
                CompanyEmail = ""
            End If
            If Not myDataReader.IsDBNull(10) Then
                CompanyWebsite = myDataReader.GetValue(10)
            Else
                CompanyWebsite = ""
            End If
            ' Column 11 is skipped.
            If Not myDataReader.IsDBNull(12) Then
                HPIPAddress = myDataReader.GetValue(12)
            Else
                HPIPAddress = ""
            End If
            If Not myDataReader.IsDBNull(13) Then
                HPUser = myDataReader.GetString(13)
            Else
                HPUser = ""
            End If
            If Not myDataReader.IsDBNull(14) Then
                HPUserPass = myDataReader.GetString(14)
            Else
                HPUserPass = ""
            End If
            If Not myDataReader.IsDBNull(15) Then
                HPAccount = myDataReader.GetString(15)
            Else
                HPAccount = ""
            End If
            If Not myDataReader.IsDBNull(16) Then
                HPAccountPass = myDataReader.GetString(16)
            Else
                HPAccountPass = ""
            End If
            If Not myDataReader.IsDBNull(17) Then
                HPGroup = myDataReader.GetString(17)
            Else
                HPGroup = ""
            End If
            If Not myDataReader.IsDBNull(18) Then
                HPGroupPass = myDataReader.GetString(18)
            Else
                HPGroupPass = ""
            End If
            If Not myDataReader.IsDBNull(19) Then
                HPFtpUser = myDataReader.GetString(19)
            Else
                HPFtpUser = ""
            End If
            If Not myDataReader.IsDBNull(20) Then
                HPFtpPass = myDataReader.GetString(20)
            Else
                HPFtpPass = ""
            End If
            If Not myDataReader.IsDBNull(21) Then
                HPODBCType = myDataReader.GetString(21)
            Else
                HPODBCType = ""
            End If
            ' The data source named after the company is removed and then created again from the
            ' values just read. The driver name is "HP" followed by the trimmed HPODBCType.
            ' HPLogon is not assigned in this class.
            REMOVE_odbc_DSN(CurrentCompany.Trim)
            CREATE_odbc_DSN(HPIPAddress, CurrentCompany, HPLogon, "HP" + HPODBCType.Trim)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "GetAccountFromDB Exception")
        Finally
            myDataReader.Close()
        End Try

    End Sub

    '' Handle OK click event
    ''
    Private Sub UiButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButtonOK.Click
        '' Call function to verify password
        ''
        If VerifyPassword(UsernameTextBox.Text, PasswordTextBox.Text) Then
            ' The form closes only on a match. Otherwise it stays open for another try.
            Me.Close()
        ElseIf Not LoginMessageShown Then
            '' Password was invalid, so let the user know and prompt them to try again.
            '' Select all the text they typed on the password box so it can be replaced with new typed data.
            '' 
            PasswordTextBox.SelectionStart = 0
            PasswordTextBox.SelectionLength = PasswordTextBox.Text.Length
            MsgBox("Password Invalid. Please try again", MsgBoxStyle.Critical, "Invalid Password")
        End If
    End Sub

    ''' <summary>
    ''' Resetting IsAdministrator makes ChooseLogin return False after a cancel, even if an earlier
    ''' attempt had set it.
    ''' </summary>
    Private Sub UiButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButtonCancel.Click
        RaiseEvent LoginCancelled()
        IsAdministrator = False
        Me.Close()
    End Sub

    Private Sub LoginFormDALREREL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' Keys.Enter (13) and Keys.Escape (27) equal the character codes of those keys, so Asc of
        ' the typed character can be compared with them directly.
        Select Case Asc(e.KeyChar)
            Case Keys.Enter ' this means the user hit Enter Key 
                '' Call function to verify password
                ''
                If VerifyPassword(UsernameTextBox.Text, PasswordTextBox.Text) Then
                    Me.Close()
                ElseIf Not LoginMessageShown Then
                    '' Password was invalid, so let the user know and prompt them to try again.
                    '' Select all the text they typed on the password box so it can be replaced with new typed data.
                    '' 
                    PasswordTextBox.SelectionStart = 0
                    PasswordTextBox.SelectionLength = PasswordTextBox.Text.Length
                    MsgBox("Password Invalid. Please try again", MsgBoxStyle.Critical, "Invalid Password")
                End If
            Case Keys.Escape '' esc key
                RaiseEvent LoginCancelled()
                IsAdministrator = False
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' KeyPreview lets the form see key presses before the focused text box does. Without it, Enter
    ''' and Escape typed in a text box would never reach LoginFormDALREREL_KeyPress.
    ''' </summary>
    Private Sub LoginFormDALREREL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '' Needed for the Keypress Event
        Me.KeyPreview = True
    End Sub

    Private Sub UsernameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsernameTextBox.Enter
        ' Selecting from 0 for MaxLength characters covers everything the box can hold, so typing
        ' on entry replaces the old text. The late-bound sender is used so one pattern serves both
        ' boxes.
        sender.SelectionStart = 0
        sender.SelectionLength = sender.MaxLength
    End Sub

    Private Sub PasswordTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordTextBox.Enter
        ' Same whole-text selection as the user name box.
        sender.SelectionStart = 0
        sender.SelectionLength = sender.MaxLength
    End Sub
End Class
