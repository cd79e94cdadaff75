Option Strict Off
Option Explicit On
Imports System.Data.SqlClient

' The TableAdapters of PUBDataSet and A6910F01DataSet: each fills its table from one statement of
' its catalog (the callers set Connection first); ALNETO_VENDOR and DALREREL_Import_BusinessContacts
' write their added, changed and deleted rows back by key.

Namespace PUBDataSetTableAdapters

    ''' <summary>
    ''' Filters by account number. Its two keys, ACCOUNT-NO and VENDOR-TYPE, together form the WHERE
    ''' clause of every UPDATE and DELETE that UpdateTable builds.
    ''' </summary>
    Public Class ALNETO_VENDORTableAdapter
        Inherits SqlTableAdapter
        Public Sub New()
            ' Fill's AccountNo is bound to @p0. The table name and the two keys are used only by
            ' Update.
            MyBase.New("SELECT * FROM dbo.ALNETO_VENDOR WHERE [ACCOUNT-NO] = @p0", "dbo.ALNETO_VENDOR", "ACCOUNT-NO", "VENDOR-TYPE")
        End Sub
        Public Overloads Function Fill(ByVal dataTable As PUBDataSet.ALNETO_VENDORDataTable, ByVal AccountNo As String) As Integer
            ' Fill replaces the table's rows with this account's rows, unless ClearBeforeFill has
            ' been set to False.
            Return FillTable(dataTable, AccountNo)
        End Function
        Public Overloads Function Update(ByVal dataTable As PUBDataSet.ALNETO_VENDORDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' The only key is ACCOUNT-NO. UpdateTable writes every column the DataTable holds, so rows
    ''' filled by this SELECT write back just ACCOUNT-NO and Rating ID.
    ''' </summary>
    Public Class DALREREL_Import_BusinessContactsTableAdapter
        Inherits SqlTableAdapter
        Public Sub New()
            MyBase.New("SELECT [ACCOUNT-NO], [Rating ID] FROM dbo.DALREREL_Import_BusinessContacts", "dbo.DALREREL_Import_BusinessContacts", "ACCOUNT-NO")
        End Sub
        Public Overloads Function Fill(ByVal dataTable As PUBDataSet.DALREREL_Import_BusinessContactsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
        Public Overloads Function Update(ByVal dataTable As PUBDataSet.DALREREL_Import_BusinessContactsDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' No table or keys are passed, and no Update is exposed, so this adapter only fills.
    ''' </summary>
    Public Class CountriesFlagTableAdapter
        Inherits SqlTableAdapter
        Public Sub New()
            MyBase.New("SELECT Country, Flag FROM dbo.CountriesFlag ORDER BY Country")
        End Sub
        Public Overloads Function Fill(ByVal dataTable As PUBDataSet.CountriesFlagDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class CompanyTableAdapter
        Inherits SqlTableAdapter
        Public Sub New()
            MyBase.New("SELECT Account, [Company Name] FROM dbo.Company ORDER BY Account")
        End Sub
        Public Overloads Function Fill(ByVal dataTable As PUBDataSet.CompanyDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    ''' <summary>Connection, ClearBeforeFill, the Fill of a table (parameters @p0, @p1, ...) and its Update by key.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class SqlTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' _keys holds the non-Nothing key names in order, so it has zero, one or two entries.
        ''' </summary>
        Private ReadOnly _select As String, _table As String, _keys As String()
        ''' <summary>
        ''' When True, Fill empties the table before loading. When False, the new rows are added to
        ''' what the table already holds.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True
        ''' <summary>
        ''' Starts as an unopened connection with no connection string; callers assign a real
        ''' connection before Fill or Update. SqlDataAdapter opens and closes a closed connection
        ''' itself.
        ''' </summary>
        Friend Property Connection() As SqlConnection = New SqlConnection

        Protected Sub New(ByVal selectSql As String, Optional ByVal table As String = Nothing, Optional ByVal key1 As String = Nothing, Optional ByVal key2 As String = Nothing)
            _select = selectSql : _table = table
            ' For example, ("...", "dbo.X", "ACCOUNT-NO") gives _keys = {"ACCOUNT-NO"}.
            _keys = New String() {key1, key2}.Where(Function(k) k IsNot Nothing).ToArray()
        End Sub

        Protected Function FillTable(ByVal dataTable As DataTable, ByVal ParamArray values() As Object) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Using cm As New SqlCommand(_select, Connection), da As New SqlDataAdapter(cm)
                For i = 0 To values.Length - 1
                    cm.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return da.Fill(dataTable)
            End Using
        End Function

        Protected Function UpdateTable(ByVal dataTable As DataTable) As Integer
            ' Every column of dataTable, in column order. The i-th column becomes parameter @c{i}.
            Dim cols = dataTable.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
            ' With two keys this gives " WHERE [ACCOUNT-NO] = @k0 AND [VENDOR-TYPE] = @k1".
            Dim where = " WHERE " & String.Join(" AND ", _keys.Select(Function(k, i) "[" & k & "] = @k" & i))
            Using da As New SqlDataAdapter
                da.InsertCommand = Command("INSERT INTO " & _table & " ([" & String.Join("], [", cols) & "]) VALUES (" & String.Join(", ", cols.Select(Function(c, i) "@c" & i)) & ")", cols, False)
                ' UPDATE sets every column, key columns included. The WHERE matches the original
                ' key values, so a row whose key was edited is still found by its old key.
                da.UpdateCommand = Command("UPDATE " & _table & " SET " & String.Join(", ", cols.Select(Function(c, i) "[" & c & "] = @c" & i)) & where, cols, True)
                ' DELETE needs only the key parameters, so it gets an empty column list.
                da.DeleteCommand = Command("DELETE FROM " & _table & where, New String() {}, True)
                ' SqlDataAdapter runs one command per Added, Modified or Deleted row and returns
                ' the number of rows processed. An UPDATE or DELETE that affects no row raises
                ' DBConcurrencyException.
                Return da.Update(dataTable)
            End Using
        End Function

        Private Function Command(ByVal sql As String, ByVal cols As String(), ByVal keyed As Boolean) As SqlCommand
            Dim cm As New SqlCommand(sql, Connection)
            For i = 0 To cols.Length - 1
                cm.Parameters.Add(New SqlParameter With {.ParameterName = "@c" & i, .SourceColumn = cols(i)})
            Next
            ' When keyed is False the upper bound is -1, so no key parameters are added.
            For i = 0 To If(keyed, _keys.Length, 0) - 1
                ' The Original version makes the WHERE find the row as it was read. A deleted row
                ' has only original values.
                cm.Parameters.Add(New SqlParameter With {.ParameterName = "@k" & i, .SourceColumn = _keys(i), .SourceVersion = DataRowVersion.Original})
            Next
            Return cm
        End Function
    End Class
End Namespace

Namespace A6910F01DataSetTableAdapters

    ''' <summary>The business contact of one account (dbo.GetA6910F01 of the company catalog); Insert adds one to PUB, Delete removes one.</summary>
    Public Class GetA6910F01TableAdapter
        Inherits PUBDataSetTableAdapters.SqlTableAdapter
        Public Sub New()
            ' The stored procedure takes one parameter, the account number from Fill.
            MyBase.New("EXEC dbo.GetA6910F01 @p0")
        End Sub
        Public Overloads Function Fill(ByVal dataTable As A6910F01DataSet.GetA6910F01DataTable, ByVal AccountNo As String) As Integer
            Return FillTable(dataTable, AccountNo)
        End Function

        ''' <summary>House, then the 29 fields from AccountNo to Filler20; dates go as yyyyMMdd.</summary>
        Public Function Insert(ByVal House As String, ByVal ParamArray fields() As Object) As Integer
            ' There is no column list, so @p0 to @p29 must follow the column order of
            ' PUB.dbo.ALNETO_VENDOR exactly.
            Dim sql = "INSERT INTO PUB.dbo.ALNETO_VENDOR VALUES (" & String.Join(", ", Enumerable.Range(0, 30).Select(Function(i) "@p" & i)) & ")"
            Using cm As New SqlCommand(sql, Connection)
                ' Uses fields(0) to fields(28). Fewer than 29 values throws
                ' IndexOutOfRangeException, and any extra values are ignored.
                For i = 0 To 28
                    Dim v = fields(i)
                    ' A Date becomes its eight-character yyyyMMdd text. DBNull becomes "00000000"
                    ' at positions 15, 17, 21, 22 and 25, and "" elsewhere. Any other value is
                    ' passed unchanged.
                    cm.Parameters.AddWithValue("@p" & i, If(TypeOf v Is Date, Format(v, "yyyyMMdd"), If(IsDBNull(v), If(i = 15 OrElse i = 17 OrElse i = 21 OrElse i = 22 OrElse i = 25, "00000000", ""), v)))
                Next
                ' The PUB counter is advanced and committed in its own transaction first, so a
                ' failed insert still uses up that number. Val turns "+0000000000000000042" into
                ' 42.
                cm.Parameters.AddWithValue("@p29", CLng(Val(GetALNETONextRecordLoc())))
                Return Execute(cm)
            End Using
        End Function

        Public Function Delete(ByVal RecordLoc As Long) As Integer
            Using cm As New SqlCommand("DELETE FROM PUB.dbo.ALNETO_VENDOR WHERE [RECORD-LOC] = @p0", Connection)
                cm.Parameters.AddWithValue("@p0", RecordLoc)
                Return Execute(cm)
            End Using
        End Function

        ''' <summary>
        ''' Opens the connection only if it is not already open, and closes it in Finally even when
        ''' the command throws.
        ''' </summary>
        Private Function Execute(ByVal cm As SqlCommand) As Integer
            If Connection.State <> ConnectionState.Open Then Connection.Open()
            Try
                Return cm.ExecuteNonQuery()
            Finally
                Connection.Close()
            End Try
        End Function
    End Class
End Namespace
