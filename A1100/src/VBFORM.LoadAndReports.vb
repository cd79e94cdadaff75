' Shows one product's information from SQL Server, keyed by StyleClr, and opens photo, report and
' task views for that product. Load sets the captions, starts BackgroundWorkerODBC and fills the
' ShowStyleInfo table; the worker's completion handler then loads the task grid and enables the
' record navigator. Closing asks before unsaved dataset changes are lost, and FormClosed calls
' RBSODBC.CloseHP. The HP connection helpers set RBSODBC's connection string from Profiler
' settings, and each report link opens frmReports with the product as its parameter.
Imports System.data.SqlClient
Imports System.data
Imports System.Threading
Imports SyleVio
Imports ZenvoMex
Imports System.ComponentModel
Imports AltaTec

Partial Public Class VBFORM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wraps the ProductID field, so reading or setting StyleClr reads or sets ProductID; the
    ''' caption, query, reports and task project all use it.
    ''' </summary>
    Public Property StyleClr() As String
        Set(ByVal value As String)
            ProductID = value
        End Set
        Get
            Return (ProductID)
        End Get

    End Property

#Region "Main"

    Private Sub vbform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Profiler.CurrentCatalog.Trim & "-" & StyleClr & "-" & "Product Information"
        UiStatusBar1.Panels(2).Text = "Welcome " & Profiler.FullName
        UiStatusBar1.Panels(1).Text = "Product Information " & Profiler.CurrentCompany.Trim & "-" & Profiler.CompanyName.Trim

        ' The DoWork handler below is empty, so the worker completes almost at once and its
        ' completion handler runs GetTasks on the UI thread.
        BackgroundWorkerODBC.RunWorkerAsync()
        Me.KeyPreview = True

        uiPanelInfo.Closed = True

        ' The loop only repeats through Continue Do after SQL error number 53 and the settings
        ' dialog, so the fill is retried with whatever connection string Profiler then holds;
        ' every other outcome reaches Exit Do after one attempt.
        Do

            Try

                ' A new SqlConnection is made on each pass so a retry picks up settings changed in
                ' frmSQLSetup.
                ShowStyleInfoTableAdapter.Connection = New SqlConnection(Profiler.SQLConnection)
                ShowStyleInfoTableAdapter.Fill(Me.StyleInfoDataSet.ShowStyleInfo, StyleClr)


            Catch mysqlerror As SqlException
                MsgBox(mysqlerror.Message)

                Select Case mysqlerror.Number
                    Case 53
                        MsgBox("The SQL Server Settings are incorrect." & vbLf & _
                               "Please correct the following settings." & vbLf & _
                               "If you need further assistance, please contact your network administrator.", _
                               MsgBoxStyle.Critical, "SQL Settings Error")

                        Dim frmSQL As New frmSQLSetup
                        frmSQL.ShowDialog()
                        Continue Do

                End Select


            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            Exit Do

        Loop

    End Sub

    ' Mono's ContainerControl.Validate does nothing: ValidateActiveControl (ZenvoMex) does what it does on .NET.
    Public Shadows Function Validate() As Boolean
        Return ZenvoMex.ValidateActiveControl(Me)
    End Function

    Private Sub VBFORM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Validate runs first so a pending edit in the active control is pushed into the
            ' dataset before HasChanges checks it.
            Me.Validate()

            If Me.StyleInfoDataSet.HasChanges() Then
                If MsgBox("You haven't saved your changes. Are you sure you want to exit?", MsgBoxStyle.YesNo, "TELRENOR-Business Contacts") = MsgBoxResult.No Then
                    e.Cancel = True
                End If
            End If

        Catch ex As System.Exception
        End Try


    End Sub

    Private Sub VBFORM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RBSODBC.CloseHP()

    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PICTUREPictureBox_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles PICTUREPictureBox.Click, SKETCHPictureBox.Click
        Dim frmphoto As New LANREROPhoto.FrmMain
        Dim whatphoto As String
        frmphoto.StartPosition = FormStartPosition.CenterScreen
        ' LSet pads or cuts each part to a fixed width, style to 8 and colour to 4; style "AB12"
        ' and colour "RD" give "AB12    RD  ", 12 characters.
        frmphoto.HPMainFieldValue() = LSet(Me.txt_Style.Text, 8) & LSet(Me.txt_Color.Text, 4)
        frmphoto.HPProgramName = "A1100"
        whatphoto = sender.Tag.ToString
        ' Only the Tags "Picture" and "Sketch" set PictureType; any other Tag leaves it unset.
        Select Case whatphoto
            Case "Picture"
                frmphoto.PictureType = "P"

            Case "Sketch"
                frmphoto.PictureType = "S"
        End Select
        ' The photo form is shown before ShowPicture is called on it.
        frmphoto.Show()
        frmphoto.ShowPicture()
    End Sub

    Private Sub UserControlInfoGrid2_GridDoubleClick(ByVal Gridvalues As System.String) Handles UserControlInfoGrid2.GridDoubleClick

        Dim listName As String
        listName = UserControlInfoGrid2.WhatToList


        Select Case listName

            Case "TABLE PL|0|0|0"

            Case "TABLE 03|0|0|0"

            Case "GetVendorList|0|0|6"

        End Select

    End Sub

    Private Sub uiPanelInfo_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiPanelInfo.VisibleChanged

        Dim CheckState As Boolean = True


        ' Opening the info panel widens the form by the grid's width and closing it narrows the
        ' form by the same amount, so the rest of the layout keeps its size.
        If uiPanelInfo.Closed = False Then
            Me.Width = Me.Width + UserControlInfoGrid2.Width
        ElseIf uiPanelInfo.Closed = CheckState Then


            Me.Width = Me.Width - UserControlInfoGrid2.Width

        End If
    End Sub


    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click

        Dim myreports As New frmReports

        ' The report form is shown before its MCP1 parameters and report name are set;
        ' ReportParameters is assigned before Report.
        myreports.Text = Me.StyleClr
        myreports.Show()
        myreports.MCP1.ReportParameters = Me.StyleClr
        myreports.MCP1.Report = "StyleInfo"

    End Sub


#End Region

#Region "ODBC Thread"

#Region "ODBC Connection"


    Private Sub ConnectOdbc()
        ' Only "ODBCse" and "Minisoft" connect; any other HPODBCType value leaves RBSODBC
        ' untouched.
        Select Case Profiler.HPODBCType

            Case "ODBCse"
                ' The DSN name ends with the trimmed company code; company "01 " gives
                ' "DSN=AMS200001;".
                RBSODBC.ConnectionString = "DSN=AMS2000" & Profiler.CurrentCompany.Trim & ";"
                RBSODBC.ConnectHP()

            Case "Minisoft"
                ' User, group and account names and passwords all come from Profiler, so this
                ' string changes with the profile loaded.
                RBSODBC.ConnectionString = "DRIVER=HP3000 Data Access Driver;2DriverTable=;Database0=AMS2,TWO,N,4;Database1=AMSAUX,TWO,N,4;Database2=NABASE.PUB,TWO,N,4;Database3=EDI,TWO,N,4;Database4=EDP,TWO,N,4;Database5=DALREREL,TWO,N,4;2HostTable=;Server=" _
                                           & Profiler.HPIPAddress _
                                           & ";Server Port=30006;Jobname=MSJOB;User=" _
                                           & Profiler.HPUser & ";User Password=" _
                                           & Profiler.HPUserPass & " ;Group=" _
                                           & Profiler.HPGroup & ";Group Password=" _
                                           & Profiler.HPGroupPass & ";Account=" _
                                           & Profiler.HPAccount & ";Account Password=" _
                                           & Profiler.HPAccountPass
                RBSODBC.ConnectHP()

        End Select

    End Sub

    Private Sub ConnectedToOdbc()
        Application.DoEvents()
    End Sub

    Private Sub CantConnectToODBC()
        MsgBox("Could not connect to HP3000." & vbLf & _
               "Make sure the ODBC listener is running." & vbLf & _
               "If not sure then contact Contoso Support. ", MsgBoxStyle.Critical, "ODBC Connection Problem")
        ' Cancels the worker before closing; closing runs FormClosing and then FormClosed, which
        ' calls RBSODBC.CloseHP.
        BackgroundWorkerODBC.CancelAsync()
        Me.Close()

    End Sub

#End Region

#Region "Background Worker ODBC"

    Private Sub BackgroundWorkerODBC_DoWork(ByVal sender As Object, _
                                            ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerODBC.DoWork

    End Sub


    Private Sub BackgroundWorkerODBC_RunWorkerCompleted(ByVal sender As Object, _
                                                        ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerODBC.RunWorkerCompleted
        'Task Bar Grid

        GetTasks()

        ' The navigator is enabled only here, after the worker finishes.
        ShowStyleInfoBindingNavigator.Enabled = True

    End Sub

    Private Sub UpdateProgress()

        Me.Validate()

        ' The bar grows by progressvalue and goes back to 0 once it would reach 100: at 90 with a
        ' step of 10 the sum 100 is not below 100, so it resets.
        If UiStatusBar1.Panels(0).ProgressBarValue + progressvalue < 100 Then
            UiStatusBar1.Panels(0).ProgressBarValue = UiStatusBar1.Panels(0).ProgressBarValue + progressvalue
        Else
            UiStatusBar1.Panels(0).ProgressBarValue = 0
        End If

        Application.DoEvents()
    End Sub

#End Region
#End Region

    Protected Sub EnableTaskTab()
        uiPanelTask.Enabled = True
    End Sub

    Private Sub GetTasks()
        ' The task project is "A1100" followed by the trimmed style, so "AB12 " gives "A1100AB12".
        Me.TaskGrid1.ProjectName = "A1100" & Me.StyleClr.Trim
        ' EnableTaskTab runs on TasksRetrieved, so the task panel is enabled only after the grid
        ' has fetched its tasks.
        AddHandler Me.TaskGrid1.TasksRetrieved, AddressOf EnableTaskTab

        Me.TaskGrid1.GetTasks()

    End Sub

    Private Sub SetupAvailableToSell()
    End Sub

    ''' <summary>
    ''' DBNull gives 0; other values go through CInt, which rounds halves to even (2.5 gives 2) and
    ''' throws on text that is not a number.
    ''' </summary>
    Private Function ItsNull(ByVal value As Object) As Integer
        If IsDBNull(value) Then
            Return 0
        Else
            Return CInt(value)
        End If

    End Function

    ''' <summary>
    ''' Each single quote is doubled, so "O'Neil" becomes "O''Neil"; an empty input returns an empty
    ''' string.
    ''' </summary>
    Private Function padQuotes(ByVal instring As String) As String
        Dim outstring As String = ""
        Dim i As Integer
        For i = 1 To Len(instring)
            outstring = outstring & Mid(instring, i, 1)
            If Mid(instring, i, 1) = "'" Then
                outstring = outstring & Mid(instring, i, 1)
            End If
        Next
        Return (outstring)

    End Function

    Private Sub lbl_total_Orders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_total_Orders.Click
        ' The wait cursor covers creating and showing the report form and is reset once the report
        ' name is set.
        Me.Cursor = Cursors.WaitCursor


        Dim myreports As New frmReports

        myreports.Text = Me.StyleClr
        myreports.Show()
        myreports.MCP1.ReportParameters = Me.StyleClr
        myreports.MCP1.Report = "StyleInfoOrders"
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same steps as the orders link, with the "StyleInfoWIP" report.
    ''' </summary>
    Private Sub lbl_Total_WIP_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl_Total_WIP.LinkClicked
        Me.Cursor = Cursors.WaitCursor


        Dim myreports As New frmReports

        myreports.Text = Me.StyleClr
        myreports.Show()
        myreports.MCP1.ReportParameters = Me.StyleClr
        myreports.MCP1.Report = "StyleInfoWIP"

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same steps as the orders link, with the "StyleInfoInventory" report.
    ''' </summary>
    Private Sub lbl_Inv_Total_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl_Inv_Total.LinkClicked
        Me.Cursor = Cursors.WaitCursor


        Dim myreports As New frmReports

        myreports.Text = Me.StyleClr
        myreports.Show()
        myreports.MCP1.ReportParameters = Me.StyleClr
        myreports.MCP1.Report = "StyleInfoInventory"

        Me.Cursor = Cursors.Default

    End Sub
End Class
