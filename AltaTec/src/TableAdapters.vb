Option Strict Off
Option Explicit On

' The TableAdapters of PUBDataSet and PUBUsersDataSet: each fills its table from the PUB stored
' procedure of the same name. The callers set Connection (Profiler.SQLConnectionStringPUB) first.

Namespace PUBDataSetTableAdapters

    ''' <summary>
    ''' Calls dbo.GetPriorities with no parameters and loads the whole result set into the
    ''' priorities table.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class GetPrioritiesTableAdapter
        Inherits ProcedureTableAdapter
        Public Sub New()
            MyBase.New("dbo.GetPriorities")
        End Sub
        Public Overloads Function Fill(ByVal dataTable As PUBDataSet.GetPrioritiesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' This adapter follows the same pattern for dbo.GetStatuses; only the procedure name and the
    ''' typed table differ.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class GetStatusesTableAdapter
        Inherits ProcedureTableAdapter
        Public Sub New()
            MyBase.New("dbo.GetStatuses")
        End Sub
        ''' <summary>
        ''' The typed parameter stops callers from filling the wrong table from this procedure,
        ''' because FillTable itself accepts any DataTable.
        ''' </summary>
        Public Overloads Function Fill(ByVal dataTable As PUBDataSet.GetStatusesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    ''' <summary>Connection, ClearBeforeFill and the Fill of a table from one stored procedure.</summary>
    Public MustInherit Class ProcedureTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Each adapter owns one command. The constructor fixes its procedure name, and every later
        ''' fill reuses it.
        ''' </summary>
        Private ReadOnly _command As New Global.System.Data.SqlClient.SqlCommand
        Public Property ClearBeforeFill() As Boolean = True

        Protected Sub New(ByVal procedure As String)
            _command.CommandText = procedure
            _command.CommandType = Global.System.Data.CommandType.StoredProcedure
            ' A new connection with no connection string is attached so Connection is never
            ' Nothing. It cannot open until the caller replaces it or gives it a connection
            ' string.
            _command.Connection = New Global.System.Data.SqlClient.SqlConnection
        End Sub

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                Return _command.Connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                _command.Connection = value
            End Set
        End Property

        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' With ClearBeforeFill set to False, repeated fills add up rows, except that rows
            ' matching an existing primary key are updated in place.
            If ClearBeforeFill Then dataTable.Clear()
            Using adapter As New Global.System.Data.SqlClient.SqlDataAdapter(_command)
                ' Returns the number of rows added or refreshed, and the adapter opens and closes
                ' a closed connection around the call.
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace

Namespace PUBUsersDataSetTableAdapters

    ''' <summary>
    ''' This class sits in the users namespace but reuses the shared base class from
    ''' PUBDataSetTableAdapters, so it connects and fills the same way as the other adapters.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class GetUsersTableAdapter
        Inherits PUBDataSetTableAdapters.ProcedureTableAdapter
        Public Sub New()
            MyBase.New("dbo.GetUsers")
        End Sub
        Public Overloads Function Fill(ByVal dataTable As PUBUsersDataSet.GetUsersDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace
