Option Strict Off
Option Explicit On

' The TableAdapter of StyleNotesDataSet: the notes of one style/colour (12-character key
' [STYLE/CLR], style LSet 8 and colour LSet 4) in AMS2_STYLES_NET of the company catalog.
' The caller sets Connection (Profiler.SQLConnection) first.

Namespace StyleNotesDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class AMS2_STYLES_NETTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Starts as a new connection with no connection string, so the caller must set Connection
        ''' before any call.
        ''' </summary>
        Private _connection As New Global.System.Data.SqlClient.SqlConnection
        ''' <summary>
        ''' When True, Fill empties the table first, so rows from an earlier key do not stay beside
        ''' the new one.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                _connection = value
            End Set
        End Property

        Public Overloads Function Fill(ByVal dataTable As StyleNotesDataSet.AMS2_STYLES_NETDataTable, ByVal STYLE_CLR As String) As Integer
            ' Nothing for notes makes NewCommand add only @STYLE_CLR. The adapter opens and closes
            ' a closed connection itself, and Fill returns the number of rows added.
            Dim command = NewCommand("SELECT NOTES FROM dbo.AMS2_STYLES_NET WHERE [STYLE/CLR] = @STYLE_CLR", Nothing, STYLE_CLR)
            If ClearBeforeFill Then dataTable.Clear()
            Using adapter As New Global.System.Data.SqlClient.SqlDataAdapter(command)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Overloads Function Insert(ByVal NOTES As String, ByVal STYLE_CLR As String) As Integer
            Return Execute(NewCommand("INSERT INTO dbo.AMS2_STYLES_NET (NOTES, [STYLE/CLR]) VALUES (@NOTES, @STYLE_CLR)", NOTES, STYLE_CLR))
        End Function

        ''' <summary>
        ''' The key is only matched, never changed. It returns 0 when no row has that key.
        ''' </summary>
        Public Overloads Function Update(ByVal NOTES As String, ByVal Original_STYLE_CLR As String) As Integer
            Return Execute(NewCommand("UPDATE dbo.AMS2_STYLES_NET SET NOTES = @NOTES WHERE [STYLE/CLR] = @STYLE_CLR", NOTES, Original_STYLE_CLR))
        End Function

        Private Function NewCommand(ByVal sql As String, ByVal notes As String, ByVal key As String) As Global.System.Data.SqlClient.SqlCommand
            Dim command As New Global.System.Data.SqlClient.SqlCommand(sql, _connection)
            ' Insert and Update need a NOTES that is not Nothing, because their SQL names @NOTES
            ' and it is added only here.
            If notes IsNot Nothing Then command.Parameters.AddWithValue("@NOTES", notes)
            command.Parameters.AddWithValue("@STYLE_CLR", key)
            Return command
        End Function

        Private Function Execute(ByVal command As Global.System.Data.SqlClient.SqlCommand) As Integer
            ' A connection the caller already opened stays open afterwards. Finally closes only a
            ' connection opened here, even when the command throws.
            Dim wasClosed = (_connection.State = Global.System.Data.ConnectionState.Closed)
            If wasClosed Then _connection.Open()
            Try
                Return command.ExecuteNonQuery()
            Finally
                If wasClosed Then _connection.Close()
            End Try
        End Function
    End Class
End Namespace
