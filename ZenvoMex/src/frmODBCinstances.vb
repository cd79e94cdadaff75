''' <summary>
''' Lets the user pick an entry from the ADO.NET data provider factories registered on the machine,
''' and exposes the pick through SQLServer. Load shows a placeholder item and starts a background
''' worker. DoWork fills the shared table field off the UI thread, and RunWorkerCompleted hands that
''' table to DisplayData on the UI thread.
''' </summary>
Public Class frmODBCInstances
    ''' <summary>
    ''' Written by DoWork on the worker thread and read only once RunWorkerCompleted fires, so it is
    ''' filled before DisplayData sees it.
    ''' </summary>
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
        ' With no selection, SQLServer keeps its previous value, yet the dialog still reports OK.
        If ListBoxSqlServers.SelectedIndex > -1 Then
            SQLServer = ListBoxSqlServers.SelectedItem.ToString
            MsgBox(SQLServer)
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
            ' Columns 0 and 1 of the factory table are the provider name and description. An empty
            ' description lists the bare name; otherwise name "X" with description "Y" is listed
            ' as "X/Y".
            If row(1).ToString = "" Then
                ListBoxSqlServers.Items.Add(row(0))
            Else
                ListBoxSqlServers.Items.Add((row(0) + "/" + row(1)))
            End If
        Next row
    End Sub
    Private Sub BackgroundWorkerListServers_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerListServers.DoWork
        table = System.Data.Common.DbProviderFactories.GetFactoryClasses()
    End Sub

    Private Sub BackgroundWorkerListServers_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerListServers.RunWorkerCompleted
        DisplayData(table)
    End Sub
#End Region

End Class
