' Saves per-account user options and captures SQL and printer settings for the account setup form.
' The save handler walks the modified rows of the "Options" table in UserOptionsDTS and the
' account columns of each row. For each account cell it looks up the matching row in
' PUB.dbo.UserOptions and then either updates it or inserts a new one whose remaining properties
' are copied from the user 1 row. Other handlers copy text boxes and radio choices into shared
' settings, or open a photo form for a customer logo and refill the Company table once that form
' closes.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports SyleVio.SQL
Imports Janus.Windows
Imports Janus.Windows.Common
Imports Janus.Windows.GridEX

Partial Public Class frmAccountSetup
    Inherits System.Windows.Forms.Form

    Private Sub CommandSaveOptions1_Click(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandSaveOptions1.Click
        Dim ExistingOption As Boolean = True
        Dim I, X As Integer
        Me.Cursor = Cursors.WaitCursor
        ' Commits any pending grid edit into the dataset first, so the HasChanges test below sees
        ' it.
        GridEXOptions.UpdateData()
        'FIND OUT of the data has been modified
        If UserOptionsDTS.HasChanges = False Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        RBSSQLs.ConnectionString = SQLConnectionStringPUB
        RBSSQLs.flag = "SQL"
        Dim LANREROReader As SqlDataReader
        ' GetChanges returns Nothing when no row is Modified (for example when only added rows
        ' changed). The empty clone lets both loops run zero times, and the saved message still
        ' appears.
        Dim DTSCH As DataTable = UserOptionsDTS.Tables("Options").GetChanges(DataRowState.Modified)
        If DTSCH Is Nothing Then DTSCH = UserOptionsDTS.Tables("Options").Clone()
        For X = 0 To DTSCH.Rows.Count - 1
            For I = 5 To DTSCH.Columns.Count - 1    'START AFTER column # F("Column1")  in our file
                'If Not FOUND we will INSERT a new user Option in PUB
                RBSSQLs.SQLStatement = "SELECT [OPTION] FROM PUB.dbo.UserOptions " & "WHERE ([UserID] =" & DTSCH.Rows(X)("UserID") & ") " _
                                   & " AND" _
                                   & " ([Account] = '" & DTSCH.Columns(I).ColumnName.Trim.Replace("'", "''") & "')" & " AND" & " ([Option]='" & DTSCH.Rows(X)("Option").ToString.Trim.Replace("'", "''") & "')" _
                                   & " AND" _
                                   & " ([OptionGroup]='" & DTSCH.Rows(X)("OptionGroup").ToString.Trim.Replace("'", "''") & "')"
                Dim FOUND As Boolean = RBSSQLs.dbFind
                ' A missing row for this user, account, option and group leads to an insert; an
                ' existing row leads to an update.
                If FOUND = False Then
                    'GET THE PROPERTIES FROM THE COMMON OPTIONS TO INSERT
                    LANREROReader = SyleVio.SQL.GetDataReader("SELECT * FROM PUB.dbo.UserOptions " & _
                         "WHERE ([UserID] =1) " & _
                         "AND" & _
                         " ([Option]='" & DTSCH.Rows(X)("Option").ToString.Replace("'", "''") & "')" & _
                         " AND" & _
                         " ([OptionGroup]='" & DTSCH.Rows(X)("OptionGroup").ToString.Replace("'", "''") & "')", SQLConnectionStringPUB)
                    LANREROReader.Read()
                    'INSERT A NEW OPTION WITH THE NEW VALUES
                    If IsDBNull(DTSCH.Rows(X)(I)) = False Then
                        ' Fields 5 to 11 of the user 1 row fill the remaining procedure arguments.
                        ' Booleans are sent as 1 or 0, and the cell value itself is converted the
                        ' same way, so a True check becomes 1.
                        RBSSQLs.SQLStatement = " EXEC InsertUserOption '" & DTSCH.Columns(I).ColumnName.Trim.Replace("'", "''") & "', " & " " & _
                                         DTSCH.Rows(X)("UserID") & "," & _
                                         " '" & DTSCH.Rows(X)("OptionGroup").ToString.Trim.Replace("'", "''") & "'," & _
                                         " '" & DTSCH.Rows(X)("Option").ToString.Trim.Replace("'", "''") & "'," & _
                                         " '" & DTSCH.Rows(X)("Description").ToString.Trim.Replace("'", "''") & "'," & _
                                         " '" & LANREROReader.GetString(5).Replace("'", "''") & "'," & _
                                         " " & System.Convert.ToInt32(LANREROReader.GetBoolean(6)) & "," & _
                                         " " & System.Convert.ToInt32(LANREROReader.GetBoolean(7)) & "," & _
                                         " " & System.Convert.ToInt32(LANREROReader.GetBoolean(8)) & "," & _
                                         " " & System.Convert.ToInt32(LANREROReader.GetBoolean(9)) & "," & _
                                         " " & System.Convert.ToInt32(LANREROReader.GetBoolean(10)) & "," & _
                                         " " & System.Convert.ToInt32(LANREROReader.GetBoolean(11)) & "," & _
                                         " " & System.Convert.ToInt32(DTSCH.Rows(X)(I))
                        RBSSQLs.DBupdate()
                    End If
                    LANREROReader.Close()
                ElseIf FOUND = ExistingOption Then
                    'This will be used to update the User Option with an account ID
                    If IsDBNull(DTSCH.Rows(X)(I)) = False Then
                        ' Only the description and the cell value are sent here. The properties
                        ' copied from user 1 are not sent on update.
                        RBSSQLs.SQLStatement = " EXEC  UpdateUserOption '" & DTSCH.Columns(I).ColumnName.Trim.Replace("'", "''") & "', " & " " & _
                             DTSCH.Rows(X)("UserID") & "," & _
                             " '" & DTSCH.Rows(X)("OptionGroup").ToString.Trim.Replace("'", "''") & "'," & _
                             " '" & DTSCH.Rows(X)("Option").ToString.Trim.Replace("'", "''") & "'," & _
                             " '" & DTSCH.Rows(X)("Description").ToString.Trim.Replace("'", "''") & "'," & _
                             " " & System.Convert.ToInt32(DTSCH.Rows(X)(I))
                        RBSSQLs.DBupdate()
                    End If
                End If

            Next
        Next
        Me.Cursor = Cursors.Default
        MsgBox("Options have been saved.", vbInformation, "Save Options")

    End Sub

    Private Sub CommandCustom1_Click(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandCustom1.Click
        Dim customOptionsForm As New frmCustomOptions
        customOptionsForm.ShowDialog(Me)
    End Sub

    Private Sub frmAccountSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub UiButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButtonOK.Click
        ' Copies the text boxes into the shared SQL settings as typed, with no trimming or
        ' connection test.
        SQLServerName = TxtSQLServerName.Text
        SQLCatalogName = txtSQLCatalogName.Text
        SQLUserName = TxtSQLUserName.Text
        SQLPassword = TxtSQLUserPassword.Text
        MsgBox("SQL Settings have been updated.", MsgBoxStyle.Information, "SQL Settings Update")
    End Sub

    Private Sub btn_UpdatePrinters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_UpdatePrinters.Click
        ' If no radio button is checked, HPODBCType keeps its earlier value. The checks run in
        ' order, so a later checked option overrides an earlier one.
        If rbODBCse.Checked = True Then
            HPODBCType = "ODBCse"
        End If
        If rbMinisoft.Checked = True Then
            HPODBCType = "Minisoft"
        End If
        If rbSQLonly.Checked = True Then
            HPODBCType = "SQL"
        End If
        ' The printer names are trimmed before they are stored.
        HPPrinter = txtHPPrinter.Text.Trim
        HPPrinterL = txtHPPrinterL.Text.Trim
        HPPrinterP = txtHPPrinterP.Text.Trim
    End Sub

    Private Sub GridEXCustomers_ColumnButtonClick(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles GridEXCustomers.ColumnButtonClick
        Dim PhotoFrm As LANREROPhoto.FrmMain
        ' Only the LOGO column button does anything; other column keys are ignored.
        Select Case e.Column.Key
            Case "LOGO"
                PhotoFrm = New LANREROPhoto.FrmMain
                ' A new photo form and a new closing handler are created on each click. The
                ' current row's Account value identifies the logo.
                AddHandler PhotoFrm.FormClosed, AddressOf LogoSaved
                PhotoFrm.HPMainFieldValue = CStr(GridEXCustomers.GetValue("Account"))
                PhotoFrm.HPProgramName = "ZenvoMex"
                PhotoFrm.Show()
                PhotoFrm.ShowPicture()
        End Select

    End Sub

    Private Sub LogoSaved(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        ' Refills the Company table from the database after the photo form closes.
        Me.CompanyTableAdapter.Fill(Me.PUBDataSetCompanies.Company)
    End Sub

    Private Sub frmAccountSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AcountSetup()
    End Sub

    Public Delegate Sub ProfileChangedEventHandler()

End Class
