Imports System.Data.SqlClient
Imports System.Threading

''' <summary>
''' Asynchronous SQL loader: dbget(sql, connection, table) fills a new DataSet on a pool thread and
''' raises DBGetComplete(DataSet, table), or NoDataRetrieved(table) when the table has no rows, on
''' the thread that created the instance (the UI thread of the control that made it).
''' </summary>
Public Class ClassSQL

    Private DBConnectionString, DBselectCMD, DBtable, DBError As String
    Private MyDataset As DataSet
    Private ReadOnly MyContext As SynchronizationContext

    Public Event DBGetComplete(ByVal DTS As DataSet, ByVal dTable As String)
    Public Event NoDataRetrieved(ByVal dTable As String)

    Public Sub New()
        MyContext = SynchronizationContext.Current
        If MyContext Is Nothing Then MyContext = New SynchronizationContext
    End Sub

    Public Property SQLConnectionString() As String
        Get
            Return DBConnectionString
        End Get
        Set(ByVal NewConnectionString As String)
            DBConnectionString = NewConnectionString
        End Set
    End Property
    Public Property SQLTable() As String
        Get
            Return DBtable
        End Get
        Set(ByVal NewSQLTable As String)
            DBtable = NewSQLTable
        End Set
    End Property
    Public ReadOnly Property SQLdts() As DataSet
        Get
            Return MyDataset
        End Get
    End Property

    Public Sub dbget(ByVal SQLStatement As String, ByVal ConnectionString As String, ByVal TableName As String)
        DBselectCMD = SQLStatement
        DBConnectionString = ConnectionString
        DBtable = TableName
        ThreadPool.QueueUserWorkItem(AddressOf GetData)
    End Sub

    Private Sub GetData(ByVal State As Object)
        Dim NewDataset As New DataSet
        DBError = ""
        Try
            Using MyConnection As New SqlConnection(DBConnectionString)
                Using MyCommand As New SqlCommand(DBselectCMD, MyConnection)
                    Using myDataAdapter As New SqlDataAdapter(MyCommand)
                        myDataAdapter.Fill(NewDataset, DBtable)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            DBError = ex.Message
        End Try
        MyDataset = NewDataset
        MyContext.Post(AddressOf GetDataComplete, Nothing)
    End Sub

    Private Sub GetDataComplete(ByVal State As Object)
        If DBError <> "" Then
            MsgBox("There was a problem with SQL DBGet following statement: " & DBselectCMD & vbCrLf & "The following error is :" & DBError)
        End If
        ' if no data is returned the dataset table will have 0 rows
        If MyDataset.Tables(DBtable) Is Nothing OrElse MyDataset.Tables(DBtable).Rows.Count = 0 Then
            RaiseEvent NoDataRetrieved(DBtable)
        Else
            RaiseEvent DBGetComplete(MyDataset, DBtable)
        End If
    End Sub

End Class
