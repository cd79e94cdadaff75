Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms

''' <summary>
''' The report control of frmReports. Setting Report runs the named report: its rows come from the
''' stored procedure Report&lt;name&gt; of the company catalog (ZenvoMex.Profiler.SQLConnection), called
''' with the values cut from ReportParameters, and are shown in a Crystal report viewer.
''' Report names: CostSheet, OrderConfirmation, MaterialPO, CutTicket, ReturnAuthorization,
''' ImportPO, MaterialInfo, StyleInfo, StyleInfoOrders, StyleInfoWIP, StyleInfoInventory, and the
''' report codes of the navigator's Reports bars (e.g. MPC242), which take no parameters.
''' </summary>
Public Class MCP
    Inherits UserControl

    Friend WithEvents CrystalReportViewer1 As CrystalReportViewer
    Private reportName As String

    Public Sub New()
        CrystalReportViewer1 = New CrystalReportViewer With {.Dock = DockStyle.Fill, .Name = "CrystalReportViewer1"}
        Controls.Add(CrystalReportViewer1)
    End Sub

    ''' <summary>The key of the report: a code of 8+4 characters, or one value, as the report takes it.</summary>
    Public Property ReportParameters As String = ""

    ''' <summary>Kept for the callers; every report is shown the same way.</summary>
    Public Property TypeOfReport As String

    ''' <summary>The report's name; setting it to a name runs that report.</summary>
    Public Property Report As String
        Get
            Return reportName
        End Get
        Set(ByVal value As String)
            reportName = value
            If Not String.IsNullOrEmpty(value) Then ShowReport()
        End Set
    End Property

    Private Sub ShowReport()
        Dim doc As New ReportClass With {.ResourceName = reportName & ".rpt"}
        Dim args As List(Of KeyValuePair(Of String, String)) = Parameters(reportName, If(ReportParameters, ""))
        Dim title As String = ReportTitle(reportName)
        For Each a In args
            title &= " " & a.Value
        Next
        doc.SummaryInfo.ReportTitle = title.Trim
        Dim rows As New DataTable(reportName)
        Try
            Using cn As New SqlConnection(ZenvoMex.Profiler.SQLConnection)
                Using cmd As New SqlCommand("dbo.Report" & reportName, cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    For Each a In args
                        cmd.Parameters.AddWithValue(a.Key, a.Value)
                    Next
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(rows)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            rows = New DataTable(reportName)
            rows.Columns.Add("Report could not be read")
            rows.Rows.Add(ex.Message)
        End Try
        doc.SetDataSource(rows)
        CrystalReportViewer1.ReportSource = doc
    End Sub

    ''' <summary>The procedure's parameters, cut from the report key as each caller builds it.</summary>
    Private Shared Function Parameters(ByVal name As String, ByVal key As String) As List(Of KeyValuePair(Of String, String))
        Dim list As New List(Of KeyValuePair(Of String, String))
        Dim part = Function(start As Integer, length As Integer) If(key.Length >= start, Mid(key, start, length).Trim, "")
        Select Case name
            Case "CostSheet", "StyleInfo", "StyleInfoOrders", "StyleInfoWIP", "StyleInfoInventory"
                list.Add(New KeyValuePair(Of String, String)("@Style", part(1, 8)))
                list.Add(New KeyValuePair(Of String, String)("@Color", part(9, 4)))
            Case "MaterialInfo"
                list.Add(New KeyValuePair(Of String, String)("@Material", part(1, 8)))
                list.Add(New KeyValuePair(Of String, String)("@Color", part(9, 4)))
            Case "ImportPO"
                list.Add(New KeyValuePair(Of String, String)("@Cut", part(1, 6)))
                list.Add(New KeyValuePair(Of String, String)("@Split", part(7, 6)))
            Case "OrderConfirmation"
                list.Add(New KeyValuePair(Of String, String)("@Order", key.Trim))
            Case "MaterialPO"
                list.Add(New KeyValuePair(Of String, String)("@PO", key.Trim))
            Case "CutTicket"
                list.Add(New KeyValuePair(Of String, String)("@Cut", key.Trim))
            Case "ReturnAuthorization"
                list.Add(New KeyValuePair(Of String, String)("@RA", key.Trim))
        End Select
        Return list
    End Function

    Private Shared Function ReportTitle(ByVal name As String) As String
        Select Case name
            Case "CostSheet" : Return "Cost Sheet"
            Case "OrderConfirmation" : Return "Order Confirmation"
            Case "MaterialPO" : Return "Material Purchase Order"
            Case "CutTicket" : Return "Cut Ticket"
            Case "ReturnAuthorization" : Return "Return Authorization"
            Case "ImportPO" : Return "Import Purchase Order"
            Case "MaterialInfo" : Return "Material Information"
            Case "StyleInfo" : Return "Style Information"
            Case "StyleInfoOrders" : Return "Style Orders"
            Case "StyleInfoWIP" : Return "Style Work In Process"
            Case "StyleInfoInventory" : Return "Style Inventory"
            Case "MPC242" : Return "MPC242 Orders On Hold"
            Case Else : Return name
        End Select
    End Function

End Class
