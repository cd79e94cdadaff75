Option Strict Off
Option Explicit On

' The TableAdapters of AMSDataSet: each fills its table from the company-catalog stored procedure
' of the same name (@FromDate, @ToDate). The caller sets Connection (Profiler.SQLConnection) first.

Namespace AMSDataSetTableAdapters

    ''' <summary>
    ''' The base constructor receives the procedure name, and the inherited FillTable does all
    ''' parameter handling and filling.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class GetTodayCustomersTableAdapter
        Inherits ProcedureTableAdapter
        Public Sub New()
            MyBase.New("dbo.GetTodayCustomers")
        End Sub
        ''' <summary>
        ''' Returns the row count from SqlDataAdapter.Fill; a date without a value reaches the
        ''' procedure as NULL.
        ''' </summary>
        Public Overloads Function Fill(ByVal dataTable As AMSDataSet.GetTodayCustomersDataTable, ByVal FromDate As Global.System.Nullable(Of Date), ByVal ToDate As Global.System.Nullable(Of Date)) As Integer
            Return FillTable(dataTable, FromDate, ToDate)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class GetTodayTableAdapter
        Inherits ProcedureTableAdapter
        Public Sub New()
            MyBase.New("dbo.GetToday")
        End Sub
        ''' <summary>
        ''' Same path as GetTodayCustomersTableAdapter.Fill, only typed for the GetToday table.
        ''' </summary>
        Public Overloads Function Fill(ByVal dataTable As AMSDataSet.GetTodayDataTable, ByVal FromDate As Global.System.Nullable(Of Date), ByVal ToDate As Global.System.Nullable(Of Date)) As Integer
            Return FillTable(dataTable, FromDate, ToDate)
        End Function
    End Class

    ''' <summary>Connection, ClearBeforeFill and the Fill of a table from one stored procedure.</summary>
    Public MustInherit Class ProcedureTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' One command per adapter is reused by every Fill, and only its two parameter values
        ''' change between calls.
        ''' </summary>
        Private ReadOnly _command As New Global.System.Data.SqlClient.SqlCommand
        ''' <summary>
        ''' When True, each Fill empties the table first, so a reload replaces rows instead of
        ''' appending them.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True

        Protected Sub New(ByVal procedure As String)
            _command.CommandText = procedure
            _command.CommandType = Global.System.Data.CommandType.StoredProcedure
            ' Until the caller sets Connection, the command holds a connection with no connection
            ' string.
            _command.Connection = New Global.System.Data.SqlClient.SqlConnection
            ' FillTable sets these by index, so @FromDate must stay first and @ToDate second.
            _command.Parameters.Add("@FromDate", Global.System.Data.SqlDbType.DateTime)
            _command.Parameters.Add("@ToDate", Global.System.Data.SqlDbType.DateTime)
        End Sub

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                Return _command.Connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                _command.Connection = value
            End Set
        End Property

        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable, ByVal FromDate As Global.System.Nullable(Of Date), ByVal ToDate As Global.System.Nullable(Of Date)) As Integer
            ' CObj makes both branches Object, so a missing date becomes DBNull.Value.
            _command.Parameters(0).Value = If(FromDate.HasValue, CObj(FromDate.Value), Global.System.DBNull.Value)
            _command.Parameters(1).Value = If(ToDate.HasValue, CObj(ToDate.Value), Global.System.DBNull.Value)
            ' The table is cleared before the query runs, so if Fill throws, the table is left
            ' empty.
            If ClearBeforeFill Then dataTable.Clear()
            ' SqlDataAdapter opens a closed connection for the fill and closes it again
            ' afterwards.
            Using adapter As New Global.System.Data.SqlClient.SqlDataAdapter(_command)
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace
