' Code-behind display logic for a user control that shows query results in a Janus GridEX grid.
' ShowView(False) puts the control into a waiting state: the grid is hidden, the progress bar and
' wait label are shown, and the grid's structure is cleared. When the background worker completes,
' the shared CmpSQL dataset and table are bound to the grid, and a layout chosen by the Gwhat code
' shapes the columns. ShowView(True) then swaps the indicators back for the grid. NoData and the
' HasData path each raise their own event, so a parent can react to either result.
Imports System.ComponentModel
Imports System.IO
Partial Public Class UCGridMain

    Inherits System.Windows.Forms.UserControl


    ' UCGridMain Control

    Private Sub BackgroundWorkerShowData_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerShowData.RunWorkerCompleted
        ' Binding has to happen before RetrieveStructure, which builds the grid's columns from the
        ' bound table; the layout routines below then adjust those columns, so reordering these
        ' steps would leave them nothing to work on.
        GridEXMain.SetDataBinding(CmpSQL.SQLdts, CmpSQL.SQLTable)
        GridEXMain.RetrieveStructure()
        ' A code with no matching Case keeps the column structure that RetrieveStructure
        ' generated.
        Select Case Gwhat
            Case "GL"
                GL_GridexView(GridEXMain)
            Case "TELRENOR"
                TELRENOR_GridexView(GridEXMain)
            Case "A6150"
                A6150_GridexView(GridEXMain)
            Case "A6130"
                MOD_A6130.A6130_GridexView(GridEXMain)
            Case "A6130C"
                MOD_A6130C.A6130_GridexView(GridEXMain)
            Case "A6170"
                A6170_GridexView(GridEXMain)
            Case "A6500"
                A6500_GridexView(GridEXMain)
            Case "A1100"
                A1100_GridexView(GridEXMain)
            Case "A1120"
                A1120_GridexView(GridEXMain)
            Case "A1400"
                A1400_GridexView(GridEXMain)
            Case "A2000"
                A2000_GridexView(GridEXMain)
            Case "A5001"
                A5001_GridexView(GridEXMain)
            Case "A3070"
                A3070_GridexView(GridEXMain)
            Case "I3080"
                I3080_GridexView(GridEXMain)
            Case "I3580"
                I3200_GridexView(GridEXMain)
            Case "A3510"
                A3510_GridexView(GridEXMain)
            Case "A3700"
                A3700_GridexView(GridEXMain)
            Case "A4150"
                A4150_GridexView(GridEXMain)
            Case "A7100"
                A7100_GridexView(GridEXMain)
            Case "A5220"
                A5220_GridexView(GridEXMain)
            Case "AINQ6"
                AINQ6_GridexView(GridEXMain)
            Case "AINQ7"
                AINQ7_GridexView(GridEXMain)
            Case "A6240"
                A6240_GridexView(GridEXMain)
            Case "A8900"
                A8900_GridexView(GridEXMain)
            Case "B0000"
                B0000_GridexView(GridEXMain)
            Case "MPC242"
                MPC242_GridexView(GridEXMain)
            Case "A1720"
                A1720_GridexView(GridEXMain)
            Case "A1730"
                A1730_GridexView(GridEXMain)
            Case "A1750"
                A1750_GridexView(GridEXMain)
            Case "A1760"
                A1760_GridexView(GridEXMain)
            Case "UTL1200"
                UTL1200_GridexView(GridEXMain)
        End Select
        ' The event is raised after the grid is visible and the cursor is restored, so handlers
        ' see a grid that is already populated.
        Call ShowView(True)
        Me.Cursor = Cursors.Default
        RaiseEvent GridMainHasData()
    End Sub

    Private Sub NoData(ByVal dbtable As String)
        ' The event fires before the modal message box, so listeners react without waiting for the
        ' user to dismiss it.
        RaiseEvent GridMainNoData()
        Me.Cursor = Cursors.Default
        Me.UiProgressBar1.Visible = False
        Me.LabelWait.Visible = False
        Timer1.Enabled = False
        ' Pumps pending messages so the hidden progress bar and label repaint before MsgBox blocks
        ' the thread.
        Application.DoEvents()
        MsgBox(ProgramDescription & " view has no data to display.", MsgBoxStyle.Information, ProgramDescription)
    End Sub

    ''' <summary>
    ''' False enters the waiting state and resets the grid; True leaves it. GridPrint is always
    ''' True, so the second branch runs for every True argument.
    ''' </summary>
    Private Sub ShowView(ByVal IsVisible As Boolean)
        Dim GridPrint As Boolean = True

        Application.DoEvents()

        If IsVisible = False Then
            Me.GridEXMain.Visible = False
            Me.UiProgressBar1.Value = 0
            Me.UiProgressBar1.Visible = True
            Me.Timer1.Enabled = True
            Me.LabelWait.Visible = True
            Application.DoEvents()

            Try
                ' Reset and ClearStructure empty the grid so the next binding rebuilds its columns
                ' from scratch. A Win32Exception shows its codes and ends the method early; any
                ' other exception propagates to the caller.
                Me.GridEXMain.Reset()
                Me.GridEXMain.ClearStructure()
            Catch ex As Win32Exception
                MsgBox(ex.ErrorCode)
                MsgBox(ex.NativeErrorCode)
                MsgBox(ex.StackTrace)
                Exit Sub
            End Try
        ElseIf IsVisible = GridPrint Then

            Me.UiProgressBar1.Value = 0
            Me.UiProgressBar1.Visible = False
            Me.Timer1.Enabled = False
            Me.LabelWait.Visible = False
            Application.DoEvents()
            ' The grid is made visible only after the indicators are hidden and repainted.
            Me.GridEXMain.Visible = True
        End If
        Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Runs for each printed page; Page holds that page's number, so the footer reads "Page 1",
    ''' "Page 2", and so on.
    ''' </summary>
    Private Sub GridEXPrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles GridEXPrintDocument1.PrintPage
        Me.GridEXPrintDocument1.HeaderDistance = 15
        Me.GridEXPrintDocument1.FooterDistance = 20
        ' The catalog and description are joined with a hyphen, so catalog "X" with description
        ' "Y" gives the header "X-Y".
        Me.GridEXPrintDocument1.PageHeaderCenter = ZenvoMex.Profiler.CurrentCatalog & "-" & Me.ProgramDescription
        Me.GridEXPrintDocument1.PageHeaderRight = Today()
        Me.GridEXPrintDocument1.PageFooterCenter = "Example Software Co."
        Me.GridEXPrintDocument1.PageFooterRight = "Page " & Me.GridEXPrintDocument1.Page
    End Sub

    Private Sub LoadGridLayout(ByVal layoutfile As String, ByVal GrTmp As Janus.Windows.GridEX.GridEX)
        ' FileMode.Open throws if the file does not exist; that happens before the Try, when no
        ' stream exists yet that would need closing.
        Dim fs As New FileStream(layoutfile, FileMode.Open)
        Try
            GrTmp.LoadLayoutFile(fs)
        Finally
            ' Finally closes the stream even if LoadLayoutFile fails partway.
            fs.Close()
        End Try
    End Sub


    Private Sub SaveGridLayout(ByVal layoutfile As String, ByVal GrTmp As Janus.Windows.GridEX.GridEX)
        ' FileMode.Create overwrites an existing layout file or creates a new one.
        Dim fs As New FileStream(layoutfile, FileMode.Create)
        Try
            GrTmp.SaveLayoutFile(fs)
        Finally
            fs.Close()
        End Try
    End Sub


    Private Sub GridEXMain_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles GridEXMain.FormattingRow
        Select Case e.Row.RowType
            Case Janus.Windows.GridEX.RowType.GroupFooter
                ' Only A6240 group footers label the named columns "Line", "Yield" and "Completion
                ' Date", so that layout must contain them. The Completion Date label is
                ' right-aligned and drawn in white.
                If Me.GetWhat.Trim = "A6240" Then
                    e.Row.Cells("Line").Text = "Order Total:"
                    e.Row.Cells("Yield").Text = "Usage Total:"
                    e.Row.Cells("Completion Date").Text = "Size Totals:"
                    e.Row.Cells("Completion Date").FormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                    e.Row.Cells("Completion Date").FormatStyle.ForeColor = Color.White
                Else
                    ' Every other code puts the label in the first cell, whatever column that is.
                    e.Row.Cells(0).Text = "Sub Totals:"
                End If
            Case Janus.Windows.GridEX.RowType.TotalRow
                e.Row.Cells(0).Text = "Totals:"

        End Select
    End Sub

    Private Sub CommandExportExcel_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles CommandExportExcel.Click

    End Sub

    Public Delegate Sub GridMainConextMenuClickEventHandler(ByVal Cmd As String, ByVal Category As String)

    Public Delegate Sub GridMainDblClickEventHandler()

    ''' <summary>
    ''' Parameterless signatures for the HasData and NoData events raised above.
    ''' </summary>
    Public Delegate Sub GridMainHasDataEventHandler()

    Public Delegate Sub GridMainNoDataEventHandler()

End Class
