Option Strict Off
Option Explicit On

Namespace A6150F01DataSetTableAdapters

    ''' <summary>Fills AMS2_FAB_NET (the picture of one material/color) from the company catalog.
    ''' The caller sets Connection (Profiler.SQLConnection) first.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class AMS2_FAB_NETTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _command As New Global.System.Data.SqlClient.SqlCommand( _
            "SELECT FABRIC_CLR, PICTURE FROM dbo.AMS2_FAB_NET WHERE FABRIC_CLR = @FabricClr")
        Public Property ClearBeforeFill() As Boolean = True

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                Return _command.Connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                _command.Connection = value
            End Set
        End Property

        Public Function Fill(ByVal dataTable As A6150F01DataSet.AMS2_FAB_NETDataTable, ByVal FabricClr As String) As Integer
            ' With ClearBeforeFill set to False, rows from an earlier Fill stay in the table and
            ' the new rows are added to them.
            If ClearBeforeFill Then dataTable.Clear()
            _command.Parameters.Clear()
            ' A Nothing FabricClr is sent as an empty string, so the parameter always has a value
            ' and the query runs instead of failing with an unsupplied parameter.
            _command.Parameters.AddWithValue("@FabricClr", If(FabricClr, ""))
            Using adapter As New Global.System.Data.SqlClient.SqlDataAdapter(_command)
                ' Returns the count of rows added. The adapter opens a closed connection and
                ' closes it again afterwards, but Connection must already be set.
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace
