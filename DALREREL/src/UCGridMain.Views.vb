' Hosts a Janus GridEX grid that can show one of many predefined data views and opens related
' forms or reports from that grid. FillView stores the view key and SelectView maps it to a table
' name, a select command, a description and a context menu. GetData then starts
' BackgroundWorkerViews, and its completion handler runs the query through a fresh ClassSQL whose
' DBGetComplete event starts BackgroundWorkerShowData. The view key is also written to the grid's
' Tag, which the column-button handler reads to decide which form or report to open for the
' clicked row.
Imports Janus.Windows.GridEX.EditControls
Imports System.ComponentModel
Imports A1100
Imports ZenvoMex.Profiler
Imports DALREREL.FileControl
Imports SyleVio
Imports LANREROPhoto
Imports System.Net.Mail
Imports System.Net.Mime
Imports A6150
Imports System.Drawing.Printing
Imports System.IO
Imports A8900
Partial Public Class UCGridMain
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents, but a new instance is assigned on every data load, and its two result
    ''' events are wired with AddHandler at that point.
    ''' </summary>
    Private WithEvents CmpSQL As SyleVio.ClassSQL
    ''' <summary>
    ''' Of these four events, only GridMainDblClick and GridMainConextMenuClick are raised in this
    ''' file, from the grid's double-click and from the command manager.
    ''' </summary>
    Public Event GridMainDblClick As GridMainDblClickEventHandler
    Public Event GridMainHasData As GridMainHasDataEventHandler
    Public Event GridMainNoData As GridMainNoDataEventHandler
    Public Event GridMainConextMenuClick As GridMainConextMenuClickEventHandler

    ''' <summary>
    ''' Both the getter and the setter trim the value, and the setter also copies it into
    ''' GridEXMain.Tag so the column-button dispatch follows it. Setting this property does not
    ''' select a view or load data; FillView does that.
    ''' </summary>
    Public Property GetWhat() As String
        Get
            Return Gwhat.Trim
        End Get
        Set(ByVal value As String)
            Gwhat = value.Trim
            GridEXMain.Tag = value.Trim
        End Set
    End Property

    ''' <summary>
    ''' Private wrappers over the SelectCommand and Table fields. SelectView and the completion
    ''' handler use the fields directly rather than these properties.
    ''' </summary>
    Private Property SQLSelectCommand() As String
        Get
            SQLSelectCommand = SelectCommand
        End Get
        Set(ByVal value As String)

            SelectCommand = value
        End Set
    End Property

    Private Property SQLTable() As String
        Get
            Return Table
        End Get
        Set(ByVal value As String)

            Table = value
        End Set
    End Property

    Public Property ProgramDescription() As String
        Get
            Return ProgramDescr
        End Get
        Set(ByVal value As String)
            ProgramDescr = value
        End Set
    End Property

    ''' <summary>
    ''' Opens a detail form or a report for the current row when a column button is pressed. The
    ''' choice depends on the view key held in the grid's Tag and on the key of the clicked column.
    ''' Any pair not listed does nothing except flash the wait cursor.
    ''' </summary>
    Private Sub GridEXMain_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles GridEXMain.ColumnButtonClick
        Dim productForm As Global.A1100.VBFORM
        Dim materialForm As A6150.VBFORM
        Cursor = Cursors.WaitCursor
        ' The sender is the grid, and its Tag holds the trimmed view key set by FillView or
        ' GetWhat. Tag is read late-bound, so a Tag of Nothing would fail at ToString.
        Select Case sender.tag.ToString
            Case "A1100"
                Select Case (e.Column.Key)
                    Case "Product ID"
                        productForm = New Global.A1100.VBFORM
                        With productForm
                            ' LSet pads or cuts each part to a fixed width. For example, Product
                            ' ID "12345" and Color "RED" give "12345   RED ", 8 plus 4 characters,
                            ' which forms the 12-character style-and-color key.
                            .StyleClr = LSet(GridEXMain.GetValue("Product ID"), 8) + LSet(GridEXMain.GetValue("Color"), 4)
                            .Show()
                        End With
                End Select
            Case "A6240"
                Select Case (e.Column.Key)
                    Case "Style"
                        ' The WIP view has no Product ID column, so its Style column supplies the
                        ' first 8 characters of the same product form key.
                        productForm = New Global.A1100.VBFORM
                        With productForm
                            .StyleClr = LSet(GridEXMain.GetValue("Style"), 8) + LSet(GridEXMain.GetValue("Color"), 4)
                            .Show()
                        End With
                End Select
            Case "A1400"
                Select Case (e.Column.Key)
                    Case "Product ID"
                        ' The viewer is shown first, and then it receives the parameter string and
                        ' the report name. The cost sheet reuses the same 8 + 4 padded
                        ' product-and-color key as the product form.
                        Dim docViewer As frmReports = New frmReports
                        docViewer.Text = LSet(GridEXMain.GetValue("Product ID"), 8) + LSet(GridEXMain.GetValue("Color"), 4) + "-Cost Sheet"
                        docViewer.Show()
                        docViewer.MCP1.ReportParameters = LSet(GridEXMain.GetValue("Product ID"), 8) + LSet(GridEXMain.GetValue("Color"), 4)
                        docViewer.MCP1.Report = "CostSheet"
                End Select
            Case "A2000"
                Select Case (e.Column.Key)
                    Case "Order ID"
                        Dim docViewer As frmReports = New frmReports
                        docViewer.Text = "Customer Order - " + GridEXMain.GetValue("Order ID")
                        docViewer.Show()
                        docViewer.MCP1.ReportParameters = GridEXMain.GetValue("Order ID")
                        docViewer.MCP1.Report = "OrderConfirmation"
                End Select
            ' Invoice rows open the same order confirmation report as customer orders, keyed by
            ' the raw Order ID value without padding.
            Case "AINQ6"
                Select Case (e.Column.Key)
                    Case "Order ID"
                        Dim docViewer As frmReports = New frmReports
                        docViewer.Text = "Customer Order - " + GridEXMain.GetValue("Order ID")
                        docViewer.Show()
                        docViewer.MCP1.ReportParameters = GridEXMain.GetValue("Order ID")
                        docViewer.MCP1.Report = "OrderConfirmation"
                End Select
            Case "A6150"
                Select Case (e.Column.Key)
                    Case "Material ID"
                        materialForm = New A6150.VBFORM
                        With materialForm
                            .MaterialID = LSet(GridEXMain.GetValue("Material ID"), 8) + LSet(GridEXMain.GetValue("Color"), 4)
                            .Show()
                        End With
                End Select
            Case "A6500"
                Select Case (e.Column.Key)
                    Case "Purchase Order"
                        Dim docViewer As frmReports = New frmReports
                        docViewer.Text = "Material Purchase Order - " + GridEXMain.GetValue("Purchase Order")
                        docViewer.Show()
                        docViewer.MCP1.ReportParameters = GridEXMain.GetValue("Purchase Order")
                        docViewer.MCP1.Report = "MaterialPO"
                End Select
            Case "A3070"
                Select Case (e.Column.Key)
                    Case "Cut Number"
                        Dim docViewer As frmReports = New frmReports
                        docViewer.Text = "Cut Number - " + GridEXMain.GetValue("Cut Number")
                        docViewer.Show()
                        docViewer.MCP1.ReportParameters = GridEXMain.GetValue("Cut Number")
                        docViewer.MCP1.Report = "CutTicket"
                End Select

            Case "A8900"
                Select Case (e.Column.Key)
                    Case "RTN-AUTHORIZE-NO"
                        Dim docViewer As frmReports = New frmReports
                        docViewer.Text = "Return Authorization - " + GridEXMain.GetValue("RTN-AUTHORIZE-NO")
                        docViewer.Show()
                        docViewer.MCP1.ReportParameters = GridEXMain.GetValue("RTN-AUTHORIZE-NO")
                        docViewer.MCP1.Report = "ReturnAuthorization"
                End Select
            Case "I3080"
                Select Case (e.Column.Key)
                    Case "Cut Number"
                        Dim docViewer As frmReports = New frmReports
                        docViewer.Text = "Purchase Order - " + GridEXMain.GetValue("Cut Number")
                        docViewer.Show()
                        ' This report takes a 12-character key made of two 6-wide parts, for
                        ' example cut "4711" and split "1" give "4711  1     ". The window title
                        ' shows only the cut number.
                        docViewer.MCP1.ReportParameters = LSet(GridEXMain.GetValue("Cut Number"), 6) + LSet(GridEXMain.GetValue("Split No"), 6)
                        docViewer.MCP1.Report = "ImportPO"
                End Select
        End Select
        ' Restores the cursor after either branch. An exception while opening a form or report
        ' would leave the wait cursor set.
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The event is raised only when the double-click lands on a data record. Clicks on headers,
    ''' the group-by area or empty space are ignored.
    ''' </summary>
    Private Sub GridEXMain_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEXMain.DoubleClick
        Select Case GridEXMain.HitTest
            Case Janus.Windows.GridEX.GridArea.Record
                RaiseEvent GridMainDblClick()
        End Select

    End Sub

    Private Sub UiCommandManager1_CommandClick(ByVal sender As System.Object, _
                                           ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) _
                                           Handles UiCommandManager1.CommandClick

        ' Export is handled here. Every other command is passed on to the host through
        ' GridMainConextMenuClick.
        Select Case e.Command.Key
            Case "CommandExportExcel"
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' FileMode.Create replaces an existing file of the same name, and the Finally
                    ' block closes the stream even if Export throws.
                    Dim stream As New System.IO.FileStream( _
                            SaveFileDialog1.FileName, System.IO.FileMode.Create)
                    Try
                        GridEXExporter1.Export(stream)
                    Finally
                        stream.Close()
                    End Try
                End If
            ' Matches any key that sorts after the empty string, meaning any non-empty key other
            ' than the export command. The key and its category name are trimmed before being
            ' raised.
            Case Is > ""
                RaiseEvent GridMainConextMenuClick(e.Command.Key.Trim, e.Command.Category.CategoryName.Trim)
        End Select
    End Sub

    ''' <summary>
    ''' Drives the progress bar in a loop, one step per tick. It counts up to 100 and then wraps, so
    ''' 99 becomes 100 on one tick and 0 on the next.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If UiProgressBar1.Value < 100 Then
            UiProgressBar1.Value += 1
        Else
            UiProgressBar1.Value = 0

        End If


    End Sub

    ''' <summary>
    ''' Public entry point for switching views. An unknown key only shows a message and leaves the
    ''' previous data, table and command fields untouched.
    ''' </summary>
    Public Sub FillView(ByVal WhichView As String)
        ' Gwhat is stored untrimmed while Tag gets the trimmed key. A key with surrounding spaces
        ' therefore misses every case in SelectView and is reported as under development.
        Gwhat = WhichView
        GridEXMain.Tag = WhichView.Trim

        ' Data is fetched only after SelectView has set Table and SelectCommand, because the
        ' completion handler of the background worker reads both fields.
        If SelectView() Then
            GetData()

        Else
            MsgBox("The View Selected is under development. Please contact Fabrikam Support for further information.", MsgBoxStyle.Information, "Views")

        End If
    End Sub

    ''' <summary>
    ''' Returns True and sets the query fields, the description and the context menu for a known
    ''' view key. It returns False for any other key, and in that case no fields are changed.
    ''' </summary>
    Private Function SelectView() As Boolean
        ' DoEvents pumps pending window messages so the ShowView(False) change is painted before
        ' the new view is configured.
        ShowView(False)
        Application.DoEvents()

        ' The comparison is exact and case-sensitive on the stored key, so "a6150" and "A6150" are
        ' different keys.
        Select Case Gwhat

            Case "GL"
                Table = MOD_GL.GridMainTable
                SelectCommand = MOD_GL.GridMainSelectCmd
                ProgramDescription = "General Ledger"

                ' Each branch sets the grid's context menu, passing Nothing for views that have
                ' none, so a menu from the previous view does not stay attached.
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)
            Case "A6150"
                Table = MOD_A6150.GridMainTable
                SelectCommand = MOD_A6150.GridMainSelectCmd
                ProgramDescription = "Materials"

                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA6150)
            Case "A6170"
                SelectCommand = MOD_A6170.GridMainSelectCmd
                Table = MOD_A6170.GridMainTable
                ProgramDescription = "Material Inventory"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA6150)

            Case "A6130"
                SelectCommand = MOD_A6130.GridMainSelectCmd
                Table = MOD_A6130.GridMainTable
                ProgramDescription = "Material Lots"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA6150)


            Case "A6130C"
                SelectCommand = MOD_A6130C.GridMainSelectCmd
                Table = MOD_A6130C.GridMainTable
                ProgramDescription = "Production Lots"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA6150)
            Case "A7100"
                SelectCommand = MOD_A7100.GridMainSelectCmd
                Table = MOD_A7100.GridMainTable
                ProgramDescription = "Contacts "
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA7100)

            Case "A4150"
                SelectCommand = MOD_A4150.GridMainSelectCmd
                Table = MOD_A4150.GridMainTable
                ProgramDescription = "Salespeople"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)
            Case "A6500"
                SelectCommand = MOD_A6500.GridMainSelectCmd
                Table = MOD_A6500.GridMainTable
                ProgramDescription = "Material Purchasing"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA6170)
            Case "A1100"
                SelectCommand = MOD_A1100.GridMainSelectCmd
                Table = MOD_A1100.GridMainTable
                ProgramDescription = "Products"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA1400)
            Case "A1120"
                SelectCommand = MOD_A1120.GridMainSelectCmd
                Table = MOD_A1120.GridMainTable
                ProgramDescription = "Bill of Materials"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA1400)

            Case "A1400"
                SelectCommand = MOD_A1400.GridMainSelectCmd
                Table = MOD_A1400.GridMainTable
                ProgramDescription = "Cost Sheets"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA1400)

            Case "A2000"
                SelectCommand = MOD_A2000.GridMainSelectCmd
                Table = MOD_A2000.GridMainTable
                ProgramDescription = "Customer Orders"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA2000)


            Case "A5001"
                SelectCommand = MOD_A5001.GridMainSelectCmd
                Table = MOD_A5001.GridMainTable
                ProgramDescription = "Bulk Orders"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)

            Case "A3070"
                SelectCommand = MOD_A3070.GridMainSelectCmd
                Table = MOD_A3070.GridMainTable
                ProgramDescription = "Domestic Manufacturing"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA3070)

            Case "A3510"
                SelectCommand = MOD_A3510.GridMainSelectCmd
                Table = MOD_A3510.GridMainTable
                ProgramDescription = "Contractors"
                ' Contractors share the TELRENOR menu, even though the TELRENOR view itself gets no
                ' menu.
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuTELRENOR)

            Case "I3080"
                SelectCommand = MOD_I3080.GridMainSelectCmd
                Table = MOD_I3080.GridMainTable
                ProgramDescription = "Import Manufacturing"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuI3080)

            ' The I3580 key reads its query and table from MOD_I3200 and uses UiContextMenuI3200.
            ' Those names do not follow the key.
            Case "I3580"
                SelectCommand = MOD_I3200.GridMainSelectCmd
                Table = MOD_I3200.GridMainTable
                ProgramDescription = "Import Recievers"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuI3200)

            Case "A6240"
                SelectCommand = MOD_A6240.GridMainSelectCmd
                Table = MOD_A6240.GridMainTable
                ProgramDescription = "WIP Required"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA6240)

            Case "A3700"
                SelectCommand = MOD_A3700.GridMainSelectCmd
                Table = MOD_A3700.GridMainTable
                ProgramDescription = "WIP Allocated to Orders"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA3700)
            Case "A5220"
                SelectCommand = MOD_A5220.GridMainSelectCmd
                Table = MOD_A5220.GridMainTable
                ProgramDescription = "Allocation"
                ' This view shares UiContextMenuA8400 rather than having a menu named after its
                ' own key.
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA8400)
            Case "AINQ6"
                SelectCommand = MOD_AINQ6.GridMainSelectCmd
                Table = MOD_AINQ6.GridMainTable
                ProgramDescription = "Invoices"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)
            Case "AINQ7"
                SelectCommand = MOD_AINQ7.GridMainSelectCmd
                Table = MOD_AINQ7.GridMainTable
                ProgramDescription = "Credit Memos"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)
            Case "A8900"
                SelectCommand = MOD_A8900.GridMainSelectCmd
                Table = MOD_A8900.GridMainTable
                ProgramDescription = "Return Authorizations"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA8900)
            Case "B0000"
                SelectCommand = MOD_B0000.GridMainSelectCmd
                Table = MOD_B0000.GridMainTable
                ProgramDescription = "Orders Not Allocated"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuB0000)
            Case "A1720"
                SelectCommand = MOD_A1720.GridMainSelectCmd
                Table = MOD_A1720.GridMainTable
                ProgramDescription = "NRMA Color Codes"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)
            Case "A1730"
                SelectCommand = MOD_A1730.GridMainSelectCmd
                Table = MOD_A1730.GridMainTable
                ProgramDescription = "NRF Size Codes"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)
            Case "A1750"
                SelectCommand = MOD_A1750.GridMainSelectCmd
                Table = MOD_A1750.GridMainTable
                ProgramDescription = "UPC Codes"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuA1750)
            Case "A1760"
                SelectCommand = MOD_A1760.GridMainSelectCmd
                Table = MOD_A1760.GridMainTable
                ProgramDescription = "Retailers"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)
            Case "MPC242"
                SelectCommand = MOD_MPC242.GridMainSelectCmd
                Table = MOD_MPC242.GridMainTable
                ProgramDescription = "Orders Holding For Release"
                UiCommandManager1.SetContextMenu(GridEXMain, UiContextMenuMCP242)
            Case "UTL1200" 'Buyer Items
                SelectCommand = MOD_UTL1200.GridMainSelectCmd
                Table = MOD_UTL1200.GridMainTable
                ProgramDescription = "Buyer Items"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)
            Case "TELRENOR"
                SelectCommand = MOD_TELRENOR.GridMainSelectCmd
                Table = MOD_TELRENOR.GridMainTable
                ProgramDescription = "Vendor List"
                UiCommandManager1.SetContextMenu(GridEXMain, Nothing)

            ' Unknown keys return before the final True, which makes FillView skip the data load.
            Case Else
                Return False
        End Select
        Return True
    End Function

    ''' <summary>
    ''' RunWorkerAsync throws InvalidOperationException if the worker is still busy. Calling
    ''' FillView again before the previous load has finished therefore fails at this point.
    ''' </summary>
    Private Sub GetData()
        BackgroundWorkerViews.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread once the background worker finishes, and only then starts the actual
    ''' query. The wait cursor set here is not reset anywhere in this file.
    ''' </summary>
    Private Sub BackgroundWorkerViews_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerViews.RunWorkerCompleted
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
        ' A new ClassSQL is created for each load, so the two handlers added below are attached
        ' only to this instance and are not added twice to the same object.
        CmpSQL = New ClassSQL
        AddHandler CmpSQL.DBGetComplete, AddressOf ShowData
        AddHandler CmpSQL.NoDataRetrieved, AddressOf NoData
        ' Queries with the SelectCommand and Table chosen by SelectView over SQLConnection. The
        ' outcome arrives through DBGetComplete, which calls ShowData, or through NoDataRetrieved,
        ' which calls NoData.
        CmpSQL.dbget(SelectCommand, SQLConnection, Table)
    End Sub

    Protected Sub SyncData(ByVal DTSGrid As DataSet, ByVal DTtable As String)

    End Sub

    ''' <summary>
    ''' Ignores the dataset and table name it receives and only starts the second background worker,
    ''' so the grid is filled by that worker's handlers.
    ''' </summary>
    Private Sub ShowData(ByVal DTSGrid As DataSet, ByVal DTable As String)
        BackgroundWorkerShowData.RunWorkerAsync()
    End Sub

End Class
