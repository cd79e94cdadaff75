Imports Janus.Windows.GridEX
Imports System.Data.SqlClient
Imports SyleVio
Imports ZenvoMex

Partial Public Class A6150F01
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Signature of the InfowinClick event: the toolbar and edit-box buttons pass the clicked
    ''' control, its Tag as what to view, and a title taken from settings or the button text.
    ''' </summary>
    Public Delegate Sub InfowinClickEventHandler(ByVal Obj As Object, ByVal WhatToView As String, ByVal Title As String)

    ''' <summary>
    ''' The command arrives with ProcessTable's ODBC connection and Serializable transaction already
    ''' set, so every statement run here stays uncommitted until ProcessTable calls Commit.
    ''' </summary>
    Private Sub ProcessChanges(ByVal command As System.Data.Odbc.OdbcCommand)
        Dim row As DataRow
        Dim rdr As SqlDataReader

        UiStatusBar1.Panels(1).Text = "Processing Changes..."
        Application.DoEvents()
        ' Select with DataViewRowState.ModifiedCurrent yields the current version of each changed
        ' row only; added and deleted rows are handled by the insert and delete passes.
        For Each row In A6150F01DataSet.GetA6150F01.Select("", "", DataViewRowState.ModifiedCurrent)
            With A6150F01DataSet.GetA6150F01
                ' The 17 quantity fields are read from the SQL Server AMS2_FAB row with the same
                ' record location, and GetValue(0) to GetValue(16) follow this SELECT's column
                ' order, so both lists must change together.
                rdr = SQL.GetDataReader("SELECT [FAB-SOLD],[FAB-CUT],[FAB-RECD],[FAB-PURCH],[FAB-TREND_1],[FAB-TREND_2],[FAB-TREND_3],[FAB-TREND_4], [FAB-PLAN],[FAB-OP-INVEN],[FAB-ACT-INVEN],[PO-PURCH-TOTAL], [RESTART-FLAG],[DAMAGED-GOODS],[FAB-ISSUED],[FAB-TRAN-IN],[FAB-TRAN-OUT] FROM AMS2_FAB " & _
                                        " WHERE [RECORD-LOC]=" & row(.RecordLocColumn), Profiler.SQLConnection)
                rdr.Read()
                ' Editable text fields come from the dataset row, and quantities come from the
                ' reader above. Money and the conversion factor are multiplied by 100, so 2.5 is
                ' written as 250. The record location is formatted as a sign and 19 digits, so 42
                ' becomes "+0000000000000000042", and that same value is used both to set and to
                ' match RECORD_LOC.
                command.CommandText = " UPDATE  AMS2.FAB " & _
                                                " SET HOUSE='" & MOD_Global.padQuotes(row(.HouseColumn)) & "'," & _
                                                " FABRIC_CLR='" & MOD_Global.padQuotes(row(.MaterialColumn) & row(.ColorColumn)) & "'," & _
                                                " FAB_DESCR='" & MOD_Global.padQuotes(row(.DescriptionColumn)) & "'," & _
                                                " MILL_NO='" & MOD_Global.padQuotes(row(.VendorColumn)) & "', " & _
                                                " PATTERN='" & MOD_Global.padQuotes(row(.PatternColumn)) & "'," & _
                                                " FAB_UN_MEAS='" & MOD_Global.padQuotes(row(.UnitOfMeasureColumn)) & "', " & _
                                                " FAB_COST=" & row(.ActualCostColumn) * 100 & ", " & _
                                                " FAB_SOLD=" & rdr.GetValue(0) & ", " & _
                                                " FAB_CUT=" & rdr.GetValue(1) & ", " & _
                                                " FAB_RECD=" & rdr.GetValue(2) & ", " & _
                                                " FAB_PURCH=" & rdr.GetValue(3) & ", " & _
                                                " FAB_TREND_1=" & rdr.GetValue(4) & ", " & _
                                                " FAB_TREND_2=" & rdr.GetValue(5) & "," & _
                                                " FAB_TREND_3=" & rdr.GetValue(6) & ", " & _
                                                " FAB_TREND_4=" & rdr.GetValue(7) & "," & _
                                                " FAB_PLAN=" & rdr.GetValue(8) & ", " & _
                                                " [GROUP]='" & MOD_Global.padQuotes(row(.GroupColumn)) & "', " & _
                                                " LOCATION='" & MOD_Global.padQuotes(row(.LocationColumn)) & "', " & _
                                                " FABRIC='" & MOD_Global.padQuotes(row(.MaterialColumn)) & "', " & _
                                                " SEASON='" & MOD_Global.padQuotes(row(.SeasonColumn)) & "', " & _
                                                " LEAD_TIME='" & MOD_Global.padQuotes(row(.LeadTimeColumn)) & "'," & _
                                                " FAB_OP_INVEN=" & rdr.GetValue(9) & ", " & _
                                                " FAB_ACT_INVEN=" & rdr.GetValue(10) & "," & _
                                                " CONV_FACTOR=" & row(.ConversionFactorColumn) * 100 & ", " & _
                                                " PO_PURCH_TOTAL=" & rdr.GetValue(11) & ", " & _
                                                " RESTART_FLAG='" & rdr.GetValue(12) & "'," & _
                                                " STD_COST=" & row(.StandardCostColumn) * 100 & ", " & _
                                                " DIVISION='" & MOD_Global.padQuotes(row(.DivisionColumn)) & "', " & _
                                                " FAB_TYPE='" & MOD_Global.padQuotes(row(.TypeColumn)) & "', " & _
                                                " STATUS='" & MOD_Global.padQuotes(row(.StatusColumn)) & "', " & _
                                                " DAMAGED_GOODS=" & rdr.GetValue(13) & ", " & _
                                                " WIDTH='" & MOD_Global.padQuotes(row(.WidthColumn)) & "', " & _
                                                " CONTENT='" & MOD_Global.padQuotes(row(.ContentColumn)) & "', " & _
                                                " ORIGIN='" & MOD_Global.padQuotes(row(.OriginColumn)) & "', " & _
                                                " FAB_ISSUED=" & rdr.GetValue(14) & ", " & _
                                                " VENDOR_ITEM='" & MOD_Global.padQuotes(row(.VendorItemColumn)) & "', " & _
                                                " FAB_TRAN_IN=" & rdr.GetValue(15) & ", " & _
                                                " FAB_TRAN_OUT=" & rdr.GetValue(16) & ", " & _
                                                " FILLER20=' ', " & _
                                                " RECORD_LOC='" & Format(row(.RecordLocColumn), "+000000000000000000#") & "'" & _
                                                " WHERE" & _
                                                " RECORD_LOC='" & Format(row(.RecordLocColumn), "+000000000000000000#") & "'"
            End With
            ' The reader is closed on every pass because a new one is opened for the next row.
            rdr.Close()
            ' DoEvents lets the status bar repaint between host statements during the long loop.
            Application.DoEvents()
            command.ExecuteNonQuery()
            Application.DoEvents()
            UpdateProgress()

            ' After the FAB record, the table 86 entry keyed on this row's material and color gets
            ' the long description.
            UPDATE_AMS2_TABLE(command, row, "86")

            UpdateProgress()
        Next row
    End Sub

    ''' <summary>
    ''' SQL Server AMS2_TABLE rows whose key is TABLE_NO, material and color joined give the host
    ''' record locations to update. Column 3 is compared with the long description and column 4 is
    ''' the record location.
    ''' </summary>
    Private Sub UPDATE_AMS2_TABLE(ByVal command As System.Data.Odbc.OdbcCommand, ByRef row As DataRow, ByVal TABLE_NO As String)
        UiStatusBar1.Panels(1).Text = "Processing Changes HP..."
        Dim rdr As SqlDataReader
        Application.DoEvents()
        With A6150F01DataSet.GetA6150F01
            rdr = SQL.GetDataReader("SELECT * FROM AMS2_TABLE WHERE [TABLE-KEY]='" & MOD_Global.padQuotes(TABLE_NO.Trim & row(.MaterialColumn) & row(.ColorColumn)) & "'", Profiler.SQLConnection)
            While rdr.Read
                ' Reading stops at the first entry whose literal already equals the trimmed long
                ' description. Entries read before it have already been rewritten, and entries
                ' after it are left alone.
                If rdr.GetString(3).Trim = row(.LongDescriptionColumn).ToString.Trim Then Exit While
                ' HOUSE is the two characters at index 2 of HPAccount, which must therefore be at
                ' least 4 characters long.
                command.CommandText = " UPDATE AMS2.TABLE" & _
                                    " SET HOUSE='" & Profiler.HPAccount.Substring(2, 2) & "'," & _
                                    " TABLE_NO='" & TABLE_NO.Trim & "'," & _
                                    " TABLE_KEY='" & MOD_Global.padQuotes(TABLE_NO.Trim & row(.MaterialColumn) & row(.ColorColumn)) & "'," & _
                                    " LITERAL='" & MOD_Global.padQuotes(row(.LongDescriptionColumn)) & "'," & _
                                    " RECORD_LOC='" & Format(rdr.GetValue(4), "+000000000000000000#") & "'" & _
                                    " WHERE" & _
                                    " RECORD_LOC='" & Format(rdr.GetValue(4), "+000000000000000000#") & "'"
                Application.DoEvents()
                command.ExecuteNonQuery()
                Application.DoEvents()
            End While
            rdr.Close()
        End With
    End Sub

    Private Sub ProcessALNETODeletes(ByVal command As System.Data.Odbc.OdbcCommand)
        Dim table As DataTable
        Dim row As DataRow

        UiStatusBar1.Panels(1).Text = "Processing Deletes..."
        Application.DoEvents()
        ' GetChanges returns a copy that holds only the deleted rows. ProcessTable calls this
        ' method only when such rows exist, so the copy is not Nothing here.
        table = A6150F01DataSet.GetA6150F01.GetChanges(DataRowState.Deleted)
        ' Fields of a deleted row cannot be read. Rejecting the changes in the copy restores its
        ' values, while the dataset's own rows stay deleted for the adapter's later Update.
        table.RejectChanges()
        For Each row In table.Rows
            ' The column is read by name because this row belongs to the copied table, not the
            ' typed one.
            command.CommandText = " DELETE FROM AMS2.FAB WHERE RECORD_LOC='" & Format(row("RecordLoc"), "+000000000000000000#") & "'"
            Application.DoEvents()
            command.ExecuteNonQuery()
            Application.DoEvents()

            UpdateProgress()

            Application.DoEvents()
            ' Every table 86 entry with a matching key is removed, not only the first one.
            DELETE_AMS2_TABLE(command, row, "86")

            UpdateProgress()
        Next row
        UiStatusBar1.Panels(1).Text = "Done Processing Deletes..."
        Application.DoEvents()
    End Sub

    Private Sub DELETE_AMS2_TABLE(ByVal command As System.Data.Odbc.OdbcCommand, ByRef row As DataRow, ByVal TABLE_NO As String)
        Dim rdr As SqlDataReader
        UiStatusBar1.Panels(1).Text = "Processing Deletes on HP Table " & TABLE_NO.Trim & " ..."

        Application.DoEvents()
        With A6150F01DataSet.GetA6150F01
            ' The key is built from the restored row's Material and Color in the same way
            ' UPDATE_AMS2_TABLE builds it.
            rdr = SQL.GetDataReader("SELECT * FROM AMS2_TABLE WHERE [TABLE-KEY]='" & MOD_Global.padQuotes(TABLE_NO.Trim & row("Material") & row("Color")) & "'", Profiler.SQLConnection)
            While rdr.Read
                ' Column 4 of the mirror row is the host record location, formatted as a sign and
                ' 19 digits to match RECORD_LOC.
                command.CommandText = " DELETE FROM AMS2.TABLE WHERE RECORD_LOC='" & Format(rdr.GetValue(4), "+000000000000000000#") & "'"
                Application.DoEvents()
                command.ExecuteNonQuery()
                Application.DoEvents()
            End While
            rdr.Close()
        End With
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The body is empty, so every UpdateProgress call in this class leaves the status bar
    ''' unchanged.
    ''' </summary>
    Private Sub UpdateProgress()
    End Sub


    Private Sub A6150F01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMaterial.KeyDown, txtColor.KeyDown
        ' Enter in the material or color box loads the record. Material "ABC", color "12" and
        ' location "1" give the key "ABC     12  " and the location "1 ".
        If e.KeyCode = Keys.Enter Then
            GetData(LSet(txtMaterial.Text, 8) & LSet(txtColor.Text, 4), LSet(txtLocation.Text, 2))
        End If
    End Sub

    Private Sub PICTUREPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim pf As New LANREROPhoto.FrmMain
        pf.StartPosition = FormStartPosition.CenterScreen
        ' The photo key uses the same 8-plus-4 padded material and color as the load key. No
        ' PictureType is set before ShowPicture.
        pf.HPMainFieldValue = LSet(txtMaterial.Text, 8) & LSet(txtColor.Text, 4)
        pf.HPProgramName = "A6150"
        pf.Show()
        pf.ShowPicture()

    End Sub

End Class
