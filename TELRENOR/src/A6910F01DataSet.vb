' Fills each new row of the GetA6910F01 table with default values when the table raises
' TableNewRow, so a row starts with a null account number, vendor type "C", a single space in its
' text columns and today's date in its date columns. Row-changing and column-changing handlers are
' also attached, and the column handler singles out edits to AccountNo.
Partial Class A6910F01DataSet

    Partial Public Class GetA6910F01DataTable

        Private Sub GetA6910F01DataTable_GetA6910F01RowChanging(ByVal sender As System.Object, ByVal e As GetA6910F01RowChangeEvent) Handles Me.GetA6910F01RowChanging

        End Sub
        Private Sub GetA6910F01DataTable_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow

            'Account needs to default to null.
            e.Row("AccountNo") = System.DBNull.Value
            e.Row("VendorType") = "C"
            ' Text columns get one space rather than DBNull, so AccountNo is the only column that
            ' begins null.
            e.Row("FactorNo") = " "
            e.Row("Name") = " "
            e.Row("Address1") = " "
            e.Row("Address2") = " "
            e.Row("City") = " "
            e.Row("State") = " "
            e.Row("ZipCode") = " "
            e.Row("Country") = " "
            e.Row("ContactName") = " "
            e.Row("Telephone") = " "
            e.Row("Mobil") = " "
            e.Row("Fax") = " "
            e.Row("GarmentReg") = " "
            ' Today holds the current date at midnight, so a row added at 3:45 PM stores today's
            ' date with time 00:00.
            e.Row("GrExpDate") = Today
            e.Row("ProcessCode") = " "
            e.Row("Status") = " "
            e.Row("Notes") = " "
            e.Row("RegularTerms") = " "
            e.Row("WorkersCompNumber") = " "
            e.Row("PolicyNo") = " "
            e.Row("PolicyExpDate") = Today
            e.Row("Email") = " "
            e.Row("Website") = " "
            e.Row("DateLastOrder") = Today
            ' Creation and last-change dates start equal, so a fresh row shows the same date for
            ' both.
            e.Row("DateCreated") = Today
            e.Row("DateLastChanged") = Today
            e.Row("Filler20") = " "
        End Sub

        Private Sub GetA6910F01DataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' Columns are matched by name, so only edits to AccountNo reach this branch.
            If e.Column.ColumnName = Me.AccountNoColumn.ColumnName Then
            End If

        End Sub

    End Class
End Class
