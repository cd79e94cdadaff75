' Blocks deleting a vendor row while other tables still reference its account number. Before
' removal, the Deleting handler queries the database and stores the result in the shared
' CantDelete flag. After removal, the Deleted handler reads that flag and restores the row. The
' handlers rely on this firing order.
Partial Class PUBDataSet
    Partial Public Class ALNETO_VENDORDataTable

        Private Sub ALNETO_VENDORDataTable_ALNETO_VENDORRowDeleted(ByVal sender As System.Object, ByVal e As TELRENOR.PUBDataSet.ALNETO_VENDORRowChangeEvent) Handles Me.ALNETO_VENDORRowDeleted
            Try

                If CantDelete = True Then
                    ' RejectChanges on a deleted row restores it to its prior state.
                    e.Row.RejectChanges()
                    Application.OpenForms.OfType(Of VBFORM)().First(Function(f) f.PUBDataSet Is Me.DataSet).ALNETO_VENDORBindingSource.Position -= 1
                    MsgBox("Account " & e.Row("ACCOUNT-NO") & vbLf & "Can not be deleted. Records exist that use this account.", MsgBoxStyle.Critical, "TELRENOR Deleting Record")
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "ALNETO_VENDOR Row Deleted")
            End Try
        End Sub


        Dim CantDelete As Boolean = False
        Private Sub ALNETO_VENDORDataTable_ALNETO_VENDORRowDeleting(ByVal sender As System.Object, ByVal e As TELRENOR.PUBDataSet.ALNETO_VENDORRowChangeEvent) Handles Me.ALNETO_VENDORRowDeleting
            Try
                RBSSQL.ConnectionString = ZenvoMex.Profiler.SQLConnection
                ' Reset on each deletion so an earlier refusal doesn't block this one.
                CantDelete = False


                ' Only types "C" and "M" are checked, so any other type leaves CantDelete False
                ' and deletion proceeds.
                Select Case e.Row("VENDOR-TYPE").ToString.Trim
                    Case "C"
                        ' Single quotes are doubled so an account number containing an apostrophe
                        ' still forms a valid SQL literal.
                        RBSSQL.SQLStatement = " SELECT [CUT-NO] FROM AMS2_WIP WHERE [CONTR-NO]='" & e.Row("ACCOUNT-NO").ToString.Trim.Replace("'", "''") & "'"
                        CantDelete = RBSSQL.dbFind

                    Case "M"
                        RBSSQL.SQLStatement = " SELECT [PO-NO] FROM AMS2_PO WHERE [MILL-NO]='" & e.Row("ACCOUNT-NO").ToString.Trim.Replace("'", "''") & "'"
                        CantDelete = RBSSQL.dbFind
                        RBSSQL.SQLStatement = " SELECT [FABRIC/CLR] FROM AMS2_FAB WHERE [MILL-NO]='" & e.Row("ACCOUNT-NO").ToString.Trim.Replace("'", "''") & "'"
                        ' Or keeps a purchase-order match even when the fabric lookup finds
                        ' nothing.
                        CantDelete = CantDelete Or RBSSQL.dbFind
                End Select

            Catch ex As Exception
                ' A failed lookup blocks the deletion rather than allowing it.
                CantDelete = True
                MsgBox(ex.Message, MsgBoxStyle.Critical, "ALNETO_VENDOR Row Deleting")
            End Try

        End Sub
    End Class
End Class
