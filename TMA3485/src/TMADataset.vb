Option Strict Off
Option Explicit On

''' <summary>The contract terms of agreement of each house (table DALREREL_Import_Agreement of the
''' company catalog).</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
Public Class TMADataset
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The only table, created with the dataset and never replaced, so the property below always
    ''' returns the instance held in Tables.
    ''' </summary>
    Private ReadOnly tableDALREREL_Import_Agreement As New DALREREL_Import_AgreementDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "TMADataset"
        ' Being in Tables lets the dataset's HasChanges, checked when the form closes, see edits
        ' to agreement rows.
        Me.Tables.Add(tableDALREREL_Import_Agreement)
    End Sub

    Public ReadOnly Property DALREREL_Import_Agreement() As DALREREL_Import_AgreementDataTable
        Get
            Return tableDALREREL_Import_Agreement
        End Get
    End Property

    ''' <summary>HOUSE char(2), the key, and the Agreement text.</summary>
    Public Class DALREREL_Import_AgreementDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DALREREL_Import_Agreement")
            Dim columnHOUSE As Global.System.Data.DataColumn = Me.Columns.Add("HOUSE", GetType(String))
            columnHOUSE.AllowDBNull = False
            ' Setting a HOUSE longer than two characters on a row throws, matching the varchar(2)
            ' parameters the adapter sends.
            columnHOUSE.MaxLength = 2
            Me.Columns.Add("Agreement", GetType(String)).AllowDBNull = False
            ' HOUSE as key makes a duplicate house throw a ConstraintException. It also lets a
            ' Fill without clearing refresh rows with the same HOUSE instead of adding them again.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnHOUSE}
        End Sub
    End Class
End Class

Namespace TMADatasetTableAdapters

    ''' <summary>Reads all agreements and writes back the added, changed and deleted rows.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class DALREREL_Import_AgreementTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _adapter As New Global.System.Data.SqlClient.SqlDataAdapter
        Public Property ClearBeforeFill() As Boolean = True

        Public Sub New()
            _adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand("SELECT HOUSE, Agreement FROM dbo.DALREREL_Import_Agreement")
            _adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO dbo.DALREREL_Import_Agreement (HOUSE, Agreement) VALUES (@HOUSE, @Agreement)")
            _adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE dbo.DALREREL_Import_Agreement SET HOUSE = @HOUSE, Agreement = @Agreement WHERE HOUSE = @Original_HOUSE")
            _adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM dbo.DALREREL_Import_Agreement WHERE HOUSE = @Original_HOUSE")
            ' Insert and Update read the current values; size -1 on @Agreement sends it as
            ' varchar(max).
            For Each cmd As Global.System.Data.SqlClient.SqlCommand In New Global.System.Data.SqlClient.SqlCommand() {_adapter.InsertCommand, _adapter.UpdateCommand}
                cmd.Parameters.Add("@HOUSE", Global.System.Data.SqlDbType.VarChar, 2, "HOUSE")
                cmd.Parameters.Add("@Agreement", Global.System.Data.SqlDbType.VarChar, -1, "Agreement")
            Next
            ' Update and Delete find the row by its original HOUSE, so changing a key from 01 to
            ' 02 runs UPDATE ... SET HOUSE = '02' WHERE HOUSE = '01'.
            For Each cmd As Global.System.Data.SqlClient.SqlCommand In New Global.System.Data.SqlClient.SqlCommand() {_adapter.UpdateCommand, _adapter.DeleteCommand}
                cmd.Parameters.Add("@Original_HOUSE", Global.System.Data.SqlDbType.VarChar, 2, "HOUSE").SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            ' The placeholder connection has no connection string; the form sets a real one before
            ' each Fill.
            Me.Connection = New Global.System.Data.SqlClient.SqlConnection
        End Sub

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                Return _adapter.SelectCommand.Connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                ' All four commands share one connection, while the getter reads only the Select
                ' command's.
                _adapter.SelectCommand.Connection = value
                _adapter.InsertCommand.Connection = value
                _adapter.UpdateCommand.Connection = value
                _adapter.DeleteCommand.Connection = value
            End Set
        End Property

        Public Overridable Function Fill(ByVal dataTable As TMADataset.DALREREL_Import_AgreementDataTable) As Integer
            ' With the default True, a refill replaces every row and drops unsaved edits.
            If ClearBeforeFill Then dataTable.Clear()
            Return _adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As TMADataset.DALREREL_Import_AgreementDataTable) As Integer
            ' Sends each added, changed or deleted row with the matching command, accepts the
            ' changes of rows that succeed and returns how many rows were written.
            Return _adapter.Update(dataTable)
        End Function
    End Class
End Namespace
