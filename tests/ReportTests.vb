Imports System.Data
Imports Xunit

' Reports: UCMCP.MCP, the control of frmReports. The report tests read the stand-in SQL Server (stubs/SqlServer) on SQLSERVER_PORT.
Public Class ReportTests

    Private Shared ReadOnly Property Server As String
        Get
            Dim port = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
            Return "127.0.0.1," & If(String.IsNullOrEmpty(port), "1433", port)
        End Get
    End Property

    ''' <summary>
    ''' Sets the shared ZenvoMex.Profiler settings, so every report run that follows reads catalog
    ''' HS61 on that server as sa.
    ''' </summary>
    Private Shared Sub UseCompany()
        ZenvoMex.Profiler.SQLServerName = Server
        ZenvoMex.Profiler.SQLUserName = "sa"
        ZenvoMex.Profiler.SQLPassword = "sa"
        ZenvoMex.Profiler.CurrentCatalog = "HS61"
    End Sub

    ''' <summary>
    ''' Searches the control tree depth first and returns the first DataGridView it meets, looking
    ''' inside a child before moving to that child's later siblings. It returns Nothing when there
    ''' is no grid anywhere.
    ''' </summary>
    Private Shared Function ShownGrid(ByVal c As Control) As DataGridView
        For Each ch As Control In c.Controls
            If TypeOf ch Is DataGridView Then Return DirectCast(ch, DataGridView)
            Dim g = ShownGrid(ch)
            If g IsNot Nothing Then Return g
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The form is shown before ReportParameters and Report are set, and DoEvents lets the queued
    ''' messages run before the grid is read. DirectCast throws unless the grid's DataSource is a
    ''' DataView, and the call fails outright if no grid was found.
    ''' </summary>
    Private Shared Function RunReport(ByVal report As String, ByVal parameters As String) As DataView
        UseCompany()
        Using f As New Form
            Dim m As New UCMCP.MCP With {.Dock = DockStyle.Fill}
            f.Controls.Add(m)
            f.Show()
            m.ReportParameters = parameters
            m.Report = report
            Application.DoEvents()
            Return DirectCast(ShownGrid(m).DataSource, DataView)
        End Using
    End Function

    ' A report column (A1400 "Product ID" → CostSheet with the 8+4 style/color key).
    <Fact>
    Public Sub ReportColumnShowsTheCostSheetOfTheStyle()
        ' LSet pads the style to 8 characters and the colour to 4, which gives the 12-character
        ' key "102T    ASH ".
        Dim rows = RunReport("CostSheet", LSet("102T", 8) & LSet("ASH", 4))
        Assert.Equal(1, rows.Count)
        Assert.Equal("102T", CStr(rows(0)("Style")).Trim)
        Assert.Equal("JERSEY01", CStr(rows(0)("Material")).Trim)
    End Sub

    ' A Reports-bar M item (SetupMCP sets only Report).
    <Fact>
    Public Sub ReportsBarItemShowsTheOrdersOnHold()
        Dim rows = RunReport("MPC242", "")
        Assert.Equal(1, rows.Count)
        Assert.Equal("000000100002", CStr(rows(0)("Order ID")))
    End Sub

End Class
