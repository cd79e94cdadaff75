''' <summary>
''' Copies one user's option settings from a source account to a target user and account. On load,
''' the Users and Company tables are filled through adapters bound to the PUB connection string. The
''' Copy button reads the source options through GetUserOptions and writes each row to the target,
''' inserting or updating as needed, then closes the form. Cancel closes it without writing
''' anything.
''' </summary>
Public Class frmCopyUser
    Private Sub SetupUser()
        '  This line of code loads data into the 'PUBDataSet.Users' table. You can move, or remove it, as needed.
        Me.UsersTableAdapter.Connection = New SqlClient.SqlConnection(Profiler.SQLConnectionStringPUB)
        ' Each adapter gets its own new connection from the PUB string before Fill runs.
        Me.UsersTableAdapter.Fill(Me.PUBDataSet.Users)
        Me.CompanyTableAdapter.Connection = New SqlClient.SqlConnection(Profiler.SQLConnectionStringPUB)
        Me.CompanyTableAdapter.Fill(Me.PUBDataSetCompanies.Company)

    End Sub

    Private Sub frmCopyUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetupUser()

    End Sub

    Private Sub UiButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButtonCopy.Click
        CopyOptions()
        Me.Close()

    End Sub

    Private Sub UiButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can sit inside a SQL string literal; for example, O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Shared Function SqlQuote(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function

    Private Sub CopyOptions()
        Dim existingOption As Boolean = True
        Me.Cursor = Cursors.WaitCursor
        '** Get options ....
        Dim dr As SqlClient.SqlDataReader

        Dim sqlToUpdate As New SyleVio.SQL(SyleVio.SQL.DatabaseType.SQL)
        '  GetUserOptions 
        dr = SyleVio.SQL.GetDataReader("GetUserOptions " & txtFromUser.Value & ",'" & SqlQuote(txtfromAccount.Text.Trim) & "'", Profiler.SQLConnectionStringPUB)
        Try
        While dr.Read
            ' UserOptions 
            'Check if exists... 
            Dim result As Boolean = sqlToUpdate.dbFind("SELECT [OPTION] FROM PUB.dbo.UserOptions WHERE ([UserID] =" & txtToUser.Value & ") " & " AND" & " ([Account] = '" & SqlQuote(txtTOAccount.Text.Trim) & "')" & " AND" & " ([Option]='" & SqlQuote(dr.GetString(2).Trim) & "')" & " AND" & " ([OptionGroup]='" & SqlQuote(dr.GetString(1).Trim) & "')", Profiler.SQLConnectionStringPUB)
            If result = False Then
                ' No match: inserts a full row, copying columns 5 and 12 as text and the flags in
                ' columns 6 to 11 and 3 as 0 or 1.
                sqlToUpdate.DBupdate(" EXEC InsertUserOption '" & SqlQuote(txtTOAccount.Text.Trim) & "', " & " " & txtToUser.Value & "," & " '" & SqlQuote(dr.GetString(1).Trim) & "'," & " '" & SqlQuote(dr.GetString(2).Trim) & "'," & " '" & SqlQuote(dr.GetString(5).Trim) & "'," & " '" & SqlQuote(dr.GetString(12).Trim) & "'," & " " & Convert.ToInt32(dr.GetBoolean(6)) & "," & " " & Convert.ToInt32(dr.GetBoolean(7)) & "," & " " & Convert.ToInt32(dr.GetBoolean(8)) & "," & " " & Convert.ToInt32(dr.GetBoolean(9)) & "," & " " & Convert.ToInt32(dr.GetBoolean(10)) & "," & " " & Convert.ToInt32(dr.GetBoolean(11)) & "," & " " & Convert.ToInt32(dr.GetBoolean(3)), Profiler.SQLConnectionStringPUB)
            ElseIf result = existingOption Then
                ' existingOption is always True, so this branch runs on a match and copies only
                ' the column 3 flag.
                sqlToUpdate.DBupdate(" EXEC  UpdateUserOption '" & SqlQuote(txtTOAccount.Text.Trim) & "', " & " " & txtToUser.Value & "," & " '" & SqlQuote(dr.GetString(1).Trim) & "'," & " '" & SqlQuote(dr.GetString(2).Trim) & "'," & " " & Convert.ToInt32(dr.GetBoolean(3)), Profiler.SQLConnectionStringPUB)
            End If
        End While
        Finally
            ' Runs even when a query throws, so the reader is closed and the cursor is restored.
            dr.Close()
            Me.Cursor = Cursors.Default
        End Try
        ' Reached only when the loop finishes without an exception.
        MsgBox("Options copied" & vbLf & " From user " & txtFromUser.Text & vbLf & " To User " & txtToUser.Text, MsgBoxStyle.Information, "Copy Options")

    End Sub


End Class
