' Shows a dialog listing SQL Server instances found on the network and returns the one the user
' picks. ChooseSQLServer opens the form modally, and Load starts a background worker that queries
' SqlDataSourceEnumerator into the shared table field. RunWorkerCompleted, on the UI thread,
' empties the list on error or passes the table to DisplayData. ChooseSQLServer returns the text
' that OK stored in SQLServer.
Imports System.Data.Sql

Public Class frmSQLInstances
    Private table As DataTable
    Public thisSQLServer As String
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Property SQLServer() As String
        Get
            Return thisSQLServer
        End Get
        Set(ByVal value As String)

            thisSQLServer = value

        End Set
    End Property

#Region "Button Click"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' While the worker is busy, the only item is the placeholder text, so it is not taken as a
        ' server name; SQLServer then keeps its earlier value.
        If ListBoxSqlServers.SelectedIndex > -1 AndAlso Not BackgroundWorkerListServers.IsBusy Then
            SQLServer = ListBoxSqlServers.SelectedItem.ToString
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region " Form load (Starts list SQL servers) "

    Private Sub frmSQLInstances_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ListBoxSqlServers.Items.Clear()
        ListBoxSqlServers.Items.Add("Finding SQL Servers .....")

        ' This is run asynchronous so it won't lock up if not operational.
        BackgroundWorkerListServers.RunWorkerAsync()

    End Sub

#End Region

#Region "BackGroundWorker"
    Private Sub DisplayData(ByVal table As DataTable)

        ' Display the data.
        ListBoxSqlServers.Items.Clear()
        Dim row As DataRow
        For Each row In table.Rows
            ' Column 0 is the server name and column 1 the instance name. A default instance has
            ' an empty instance name and shows as "HOST"; a named one shows as "HOST\SQLEXPRESS".
            If row(1).ToString = "" Then
                ListBoxSqlServers.Items.Add(row(0))
            Else
                ListBoxSqlServers.Items.Add((row(0) + "\" + row(1)))
            End If
        Next row
    End Sub
    Private Sub BackgroundWorkerListServers_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerListServers.DoWork
        Dim instance As SqlDataSourceEnumerator = SqlDataSourceEnumerator.Instance
        table = instance.GetDataSources()
    End Sub

    Private Sub BackgroundWorkerListServers_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerListServers.RunWorkerCompleted
        ' If DoWork threw, table may never have been assigned, so the placeholder is removed
        ' instead of displaying data.
        If e.Error IsNot Nothing Then
            ListBoxSqlServers.Items.Clear()
            Return
        End If
        DisplayData(table)
    End Sub
#End Region

    Public Function ChooseSQLServer() As String
        Me.ShowDialog()
        Return SQLServer
    End Function
End Class
