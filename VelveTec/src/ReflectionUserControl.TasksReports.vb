' Links the host terminal screen that is showing to the control's task, picture and report panels.
' SetupTasks takes a five-character program code from HPProgramName, reads key fields from fixed
' screen positions into the shared HPMainFieldValue, and builds TaskValue as the task project
' name. It then asks TaskGrid1 for tasks and sets up the picture, notes or document tabs that suit
' that program. The picture panel and its button split or rebuild the same key as an 8-character
' part and a 4-character part to fetch a photo. Reports are built off the UI thread:
' ViewTheReports starts BackgroundWorkerRPT, whose DoWork runs GetReport, and whose completion
' hands the finished report to ReportDone for the viewer.
Option Strict Off
Imports System.Data.SqlClient
Imports R1AXCTRLLib
Imports LANREROPhoto
Imports ZenvoMex
Imports UCMCP
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.IO
Imports System.ComponentModel
Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Works out the key of the record on screen and fills the task, picture, notes and document
    ''' panels for it; an empty TaskValue at the end hides the task tab.
    ''' </summary>
    Private Sub SetupTasks()
        ' Waits for a host trigger, for at most five seconds, before reading, so the reads below
        ' see the screen after the host has updated it.
        AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:05")
        ' Starts empty, so any program code without a case, or any failed check, falls through to
        ' the branch that hides the task tab.
        TaskValue = ""
        ' Characters 2 to 6 of the program name pick the case, e.g. "P=A1100.PUB.AMS2000" gives
        ' "A1100"; a name shorter than seven characters would throw here.
        Select Case HPProgramName.Substring(2, 5)
            Case "A1100"
                If ReadScreen(24, 6, 24, 28) <> "STYLE/COLOR NOT ON FILE" Then
                    ' Style and color are joined with no separator; the column spans 8–15 and
                    ' 23–26 line up with the 8- and 4-character slices that SetupPictureTab takes.
                    HPMainFieldValue = ReadScreen(3, 8, 3, 15) & ReadScreen(3, 23, 3, 26)
                    ' With a string comparison, Trim > "" holds for any value that is not all
                    ' blanks, so a screen with empty key fields sets no task.
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupPictureTab()
                        SetupNotesTab()
                    End If
                End If
            Case "A1120"
                If ReadScreen(4, 1, 4, 23) <> "STYLE/COLOR NOT ON FILE" Then
                    HPMainFieldValue = ReadScreen(10, 2, 10, 9) & ReadScreen(10, 11, 10, 14)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupPictureTab()
                    End If
                End If
            Case "A1400"
                ' An underscored or blank style field, or a blank color, means no record is loaded
                ' yet, so the method leaves before the task tab is shown or hidden.
                If ReadScreen(4, 14, 4, 21) = "________" Then Exit Sub
                If ReadScreen(4, 14, 4, 21) = "        " Then Exit Sub
                If ReadScreen(4, 23, 4, 26) = "    " Then Exit Sub
                ' Goes ahead only when the style label is in place and the bottom line shows
                ' neither the entry prompt nor the add prompt.
                If ReadScreen(23, 1, 23, 11) <> "ENTER STYLE" And ReadScreen(23, 1, 23, 7) <> "(1) ADD" And ReadScreen(4, 2, 4, 11) = "1) STYLE #" Then
                    ' LSet pads or cuts each part to a fixed width, so the key is always 12
                    ' characters: style "AB12" and color "RD" give "AB12    RD  ".
                    HPMainFieldValue = LSet(ReadScreen(4, 14, 4, 21), 8) & LSet(ReadScreen(4, 23, 4, 26), 4)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupPictureTab()
                        SetupNotesTab()
                        SetupDocumentTab()
                    End If
                End If
            Case "A5230"
                If ReadScreen(3, 39, 3, 42) = "TYPE" Then
                    HPMainFieldValue = ReadScreen(3, 7, 3, 14) & ReadScreen(3, 22, 3, 25)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupPictureTab()
                    End If
                End If
            Case "A6150"
                If ReadScreen(3, 2, 3, 21) <> "FABRIC/CLR NOT FOUND" Then
                    HPMainFieldValue = ReadScreen(6, 2, 6, 9) & ReadScreen(6, 11, 6, 14)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupPictureTab()
                    End If
                End If
            Case "A6500"
                If ReadScreen(3, 1, 3, 9) <> "NO RECORD" And ReadScreen(3, 1, 3, 8) <> "PRESS F3" Then
                    ' The key here is a single field, which GetReport later passes whole, trimmed,
                    ' as the @PO parameter.
                    HPMainFieldValue = ReadScreen(6, 19, 6, 24)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupDocumentTab()
                    End If
                End If
            Case "A6510"
                If ReadScreen(3, 1, 3, 9) <> "NO RECORD" And ReadScreen(3, 12, 3, 22) <> "NOT ON FILE" Then
                    HPMainFieldValue = ReadScreen(5, 19, 5, 24)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupDocumentTab()
                    End If
                End If
            Case "A1900"
                ' Reads no screen field; it reuses whatever HPMainFieldValue already holds from
                ' earlier code.
                If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                    TaskValue = HPProgramName & HPMainFieldValue
                    SetupDocumentTab()
                End If
            Case "A7100"
                If ReadScreen(24, 1, 24, 29) <> "CORP CUSTOMER ALREADY ON FILE" And _
                   ReadScreen(24, 3, 24, 27) <> "CORP CUSTOMER NOT ON FILE" Then
                    HPMainFieldValue = ReadScreen(3, 14, 3, 19)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                    End If
                End If
            Case "A2000"
                If ReadScreen(24, 1, 24, 16) <> "CUST NOT IN AMS2" And ReadScreen(4, 30, 4, 35).Trim <> "" Then
                    HPMainFieldValue = ReadScreen(4, 14, 4, 19) & ReadScreen(4, 30, 4, 35)
                    If HPMainFieldValue.Trim <> "" Then 'Check to make sure that is good stuff
                        ' A2000, A2100 and A8400 all use the prefix "A2000" in place of their own
                        ' program name, so the three screens share one task project for the same
                        ' key.
                        TaskValue = "A2000" & HPMainFieldValue
                    End If
                End If
            Case "A2100"
                If ReadScreen(2, 1, 2, 24) <> "CUSTOMER/LOG NOT ON FILE" Then
                    HPMainFieldValue = ReadScreen(4, 14, 4, 19) & ReadScreen(4, 32, 4, 37)
                    If HPMainFieldValue.Trim <> "" Then 'Check to make sure that is good stuff
                        TaskValue = "A2000" & HPMainFieldValue
                    End If
                End If
            Case "A6900"
                If ReadScreen(24, 1, 24, 30) <> "Expected a Function...Not Data" And ReadScreen(24, 1, 24, 24) <> "VENDOR NO not on file..." Then
                    HPMainFieldValue = ReadScreen(4, 15, 4, 20)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        ' Reads the vendor field a second time instead of using HPMainFieldValue;
                        ' both reads cover the same region.
                        TaskValue = HPProgramName & ReadScreen(4, 15, 4, 20)
                    End If
                End If
            Case "A3070"
                If ReadScreen(3, 1, 3, 17) <> "INVALID STYLE/CLR" Then
                    ' Builds cut number + style + color; GetReport relies on the cut number
                    ' filling the first 5 characters.
                    HPMainFieldValue = ReadScreen(4, 9, 4, 13) & ReadScreen(4, 23, 4, 30) & ReadScreen(15, 2, 15, 5)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupDocumentTab()
                    End If
                End If
            Case "I3080"
                ' The four parts are joined in the order cut, a two-column field, style, color,
                ' which is not their left-to-right order on the screen.
                HPMainFieldValue = ReadScreen(4, 12, 4, 16) & ReadScreen(4, 52, 4, 53) & ReadScreen(4, 28, 4, 35) & ReadScreen(17, 11, 17, 14)
                If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                    TaskValue = HPProgramName & HPMainFieldValue
                    SetupDocumentTab()
                End If
            Case "A3072"
                If ReadScreen(24, 1, 24, 20) <> "CUT NUMBER NOT FOUND" Then
                    HPMainFieldValue = ReadScreen(4, 1, 4, 5) & ReadScreen(4, 11, 4, 18) & ReadScreen(4, 21, 4, 24)
                    If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                        SetupDocumentTab()
                    End If
                End If
            Case "A6240"
                ' Acts only when the screen's title area shows "(A3070)", and then reads the same
                ' fields in the same way as the A3070 case.
                If ReadScreen(1, 52, 1, 58) = "(A3070)" Then
                    If ReadScreen(3, 1, 3, 17) <> "INVALID STYLE/CLR" Then
                        HPMainFieldValue = ReadScreen(4, 9, 4, 13) & ReadScreen(4, 23, 4, 30) & ReadScreen(15, 2, 15, 5)
                        If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                            TaskValue = HPProgramName & HPMainFieldValue
                        End If
                    End If
                End If

            Case "A3200"
                If ReadScreen(24, 6, 24, 20) <> "CUT NOT ON FILE" Then
                    HPMainFieldValue = ReadScreen(6, 8, 6, 12)
                    If HPMainFieldValue.Trim <> "" Then 'Check to make sure that is good stuff
                        TaskValue = HPProgramName & HPMainFieldValue
                    End If
                End If

            Case "A8400"
                HPMainFieldValue = ReadScreen(3, 2, 3, 7) & ReadScreen(3, 9, 3, 14)
                If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                    TaskValue = "A2000" & HPMainFieldValue
                End If
            Case "A8040"
                HPMainFieldValue = ReadScreen(5, 14, 5, 19) & ReadScreen(5, 37, 5, 42)
                If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                    TaskValue = HPProgramName & HPMainFieldValue
                End If
            Case "A8900"
                HPMainFieldValue = ReadScreen(3, 15, 3, 16) & ReadScreen(3, 18, 3, 23)
                If HPMainFieldValue.Trim > "" Then 'Check to make sure that is good stuff
                    TaskValue = HPProgramName & HPMainFieldValue
                    SetupDocumentTab()
                End If
        End Select

        'shared stuff
        If TaskValue.Trim > "" Then
            ' Setting ProjectName before GetTasks tells the grid which project's tasks to load.
            TaskGrid1.ProjectName = TaskValue
            ' Removing the handler before adding it keeps exactly one subscription, so repeated
            ' calls do not make EnableTaskTab run several times per retrieval.
            RemoveHandler TaskGrid1.TasksRetrieved, AddressOf EnableTaskTab
            AddHandler TaskGrid1.TasksRetrieved, AddressOf EnableTaskTab
            ' The task tab is shown only when TasksRetrieved fires and runs EnableTaskTab, not at
            ' this point.
            TaskGrid1.GetTasks()
        Else
            uiTabTasks.Enabled = False
            uiTabTasks.Visible = False
        End If
    End Sub
    Protected Sub EnableTaskTab()
        'this is needed to re-enable the tab if it was disabled b/c when a screen 
        'does not have key info or first screen of a program it will disable the tab.
        'This just avoids getting errors on controls if a tab does not exist.
        uiTabTasks.Enabled = True
        uiTabTasks.Visible = True
    End Sub
    ''' <summary>
    ''' Hides the key controls and the photo, then opens the photo panel with the style (or
    ''' material) and color taken from HPMainFieldValue, which must hold at least 12 characters or
    ''' Substring throws.
    ''' </summary>
    Protected Sub SetupPictureTab()
        txtKeyItem1.Visible = False
        txtKeyItem2.Visible = False
        txtKeyItem3.Visible = False
        lblKeyItem1.Visible = False
        lblKeyItem2.Visible = False
        lblKeyItem3.Visible = False
        Photos1.Visible = False
        If HPMainFieldValue > "" Then

            uiPanelPhoto.Closed = False
            ' Branches on PrgName, not on HPProgramName; any name without a case leaves at Case
            ' Else and keeps the key fields hidden.
            Select Case PrgName
                Case "P=A1100.PUB.AMS2000"
                    lblPicKeyItem1.Text = "Style"
                    lblPicKeyItem1.Visible = True
                    ' First 8 characters are the style; the next 4 (from index 8) are the color,
                    ' e.g. "AB12    RD  " gives "AB12    " and "RD  ".
                    txtPicKeyItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtPicKeyItem1.Visible = True
                    lblPicKeyItem2.Text = "Color"
                    lblPicKeyItem2.Visible = True
                    txtPicKeyItem2.Text = HPMainFieldValue.Substring(8, 4)
                    txtPicKeyItem2.Visible = True
                Case "P=A1400.PUB.AMS2000"
                    lblPicKeyItem1.Text = "Style"
                    lblPicKeyItem1.Visible = True
                    txtPicKeyItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtPicKeyItem1.Visible = True
                    lblPicKeyItem2.Text = "Color"
                    lblPicKeyItem2.Visible = True
                    txtPicKeyItem2.Text = HPMainFieldValue.Substring(8, 4)
                    txtPicKeyItem2.Visible = True
                Case "P=A1120.PUB.AMS2000"
                    lblPicKeyItem1.Text = "Style"
                    lblPicKeyItem1.Visible = True
                    txtPicKeyItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtPicKeyItem1.Visible = True
                    lblPicKeyItem2.Text = "Color"
                    lblPicKeyItem2.Visible = True
                    txtPicKeyItem2.Text = HPMainFieldValue.Substring(8, 4)
                    txtPicKeyItem2.Visible = True
                Case "P=A5220.PUB.AMS2000"
                    lblPicKeyItem1.Text = "Style"
                    lblPicKeyItem1.Visible = True
                    txtPicKeyItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtPicKeyItem1.Visible = True
                    lblPicKeyItem2.Text = "Color"
                    lblPicKeyItem2.Visible = True
                    txtPicKeyItem2.Text = HPMainFieldValue.Substring(8, 4)
                    txtPicKeyItem2.Visible = True
                Case "P=A5230.PUB.AMS2000"
                    lblPicKeyItem1.Text = "Style"
                    lblPicKeyItem1.Visible = True
                    txtPicKeyItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtPicKeyItem1.Visible = True
                    lblPicKeyItem2.Text = "Color"
                    lblPicKeyItem2.Visible = True
                    txtPicKeyItem2.Text = HPMainFieldValue.Substring(8, 4)
                    txtPicKeyItem2.Visible = True
                Case "P=A6150.PUB.AMS2000"
                    ' Same 8 + 4 split as the style cases, with the first part labeled as
                    ' material.
                    lblPicKeyItem1.Text = "Material"
                    lblPicKeyItem1.Visible = True
                    txtPicKeyItem1.Text = HPMainFieldValue.Substring(0, 8)
                    txtPicKeyItem1.Visible = True
                    lblPicKeyItem2.Text = "Color"
                    lblPicKeyItem2.Visible = True
                    txtPicKeyItem2.Text = HPMainFieldValue.Substring(8, 4)
                    txtPicKeyItem2.Visible = True
                Case Else
                    Exit Sub
            End Select
            uiPanelPhoto.Closed = False
        End If
    End Sub


    ''' <summary>
    ''' Lets the user type a key by hand: both boxes must be filled, and then HPMainFieldValue is
    ''' rebuilt in the same padded 8 + 4 form that SetupTasks produces before the photo is asked
    ''' for.
    ''' </summary>
    Private Sub UiButtonPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UiButtonPicture.Click
        If HPProgramName.Trim = "P=A1100.PUB.AMS2000" Or _
          HPProgramName.Trim = "P=A1120.PUB.AMS2000" Or _
          HPProgramName.Trim = "P=A1400.PUB.AMS2000" Or _
          HPProgramName.Trim = "P=A5220.PUB.AMS2000" Or _
          HPProgramName.Trim = "P=A5230.PUB.AMS2000" Then
            If Trim(txtPicKeyItem1.Text) > "" Then
                ' LSet pads short input with spaces and cuts longer input to 8 characters, so the
                ' color always begins at index 8.
                HPMainFieldValue = LSet(txtPicKeyItem1.Text, 8)
            Else
                MsgBox("Please key in a Style Number and Color then Click on View to your right.")
                Exit Sub
            End If
            If Trim(txtPicKeyItem2.Text) > "" Then
                HPMainFieldValue = HPMainFieldValue & LSet(txtPicKeyItem2.Text, 4)
            Else
                MsgBox("Please key in a Style Number and Color then Click on View to your right.")
                Exit Sub
            End If
            ' Runs only for the five style programs in the If above; material screens are handled
            ' by the next block.
            ViewPicture("P")
        End If

        If HPProgramName.Trim = "P=A6150.PUB.AMS2000" Then
            If Trim(txtPicKeyItem1.Text) > "" Then
                HPMainFieldValue = LSet(txtPicKeyItem1.Text, 8)
            Else
                MsgBox("Please key in a Material and Color then Click on View to your right.")
                Exit Sub
            End If
            If Trim(txtPicKeyItem2.Text) > "" Then
                HPMainFieldValue = HPMainFieldValue & LSet(txtPicKeyItem2.Text, 4)
            Else
                MsgBox("Please key in a Material and Color then Click on View to your right.")
                Exit Sub
            End If
            ViewPicture("P")
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless both key boxes hold text, then shows Photos1 and asks it for a photo of
    ''' the given type for the current key.
    ''' </summary>
    Private Sub ViewPicture(ByVal PicType As String)
        If txtPicKeyItem1.Text.Trim = "" Then Exit Sub
        If txtPicKeyItem2.Text.Trim = "" Then Exit Sub
        Photos1.Visible = True
        Photos1.LANREROGetPhoto(PicType, HPMainFieldValue, "U", HPProgramName.Trim)
    End Sub
    ''' <summary>
    ''' Starts the report build on the background worker; the button is disabled until ReportDone
    ''' runs, so a second build cannot start while the worker is busy.
    ''' </summary>
    Public Sub ViewTheReports()
        UiProgressBar1.Visible = True
        Timer1.Enabled = True
        UiButtonReport.Enabled = False
        BackgroundWorkerRPT.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs on the worker thread: picks a typed Crystal report by program code, sets its parameters
    ''' from parts of the key, then points every table at the SQL database given by Profiler.
    ''' </summary>
    Protected Sub GetReport()
        ' With an empty key nothing is built, and ReportDone then binds whatever reportDocument1
        ' already held.
        If HPMainFieldValue.Trim = "" Then
            Exit Sub
        End If
        Dim x As Integer
        Select Case HPProgramName.Substring(2, 5)
            Case "A1400"
                ReportName = "CostSheet"
                reportDocument1 = New CostSheet
                reportDocument1.SetParameterValue("@Style", HPMainFieldValue.Substring(0, 8).Trim)
                reportDocument1.SetParameterValue("@Color", HPMainFieldValue.Substring(8, 4).Trim)
            Case "A1900"
                ReportName = "FabricDEFECT"
                reportDocument1 = New FabricDEFECT
            Case "A3070"
                ReportName = "CutTicket"
                reportDocument1 = New CutTicket
                reportDocument1.Refresh()
                ' Cut-based reports take the first 5 characters of the key, which hold the cut
                ' number in the A3070, A3072 and I3080 keys.
                reportDocument1.SetParameterValue("@Cut", HPMainFieldValue.Substring(0, 5).Trim)
            Case "A3072"
                ReportName = "CutTicket"
                reportDocument1 = New CutTicket
                reportDocument1.Refresh()
                reportDocument1.SetParameterValue("@Cut", HPMainFieldValue.Substring(0, 5).Trim)
            Case "I3080"
                ReportName = "ImportContract"
                reportDocument1 = New ImportPOshah
                reportDocument1.SetParameterValue("@Cut", HPMainFieldValue.Substring(0, 5).Trim)
            Case "A6500"
                ReportName = "FabricPO"
                reportDocument1 = New FabricPO
                reportDocument1.Refresh()
                reportDocument1.SetParameterValue("@PO", HPMainFieldValue.Trim)
            Case "A6510"
                ReportName = "FabricReciever"
                ' The PO value goes inside a quoted formula literal, so single quotes are doubled,
                ' e.g. O'12 becomes 'O''12'.
                SELECTION = "{GetFabricReciepts;1.PO-NO} like '" & HPMainFieldValue.Trim.Replace("'", "''") & "'"
                ' SELECTION is not applied here; ReportDone sets it on the viewer, and only for
                ' this report.
                SELECTION = SELECTION & "AND {GetFabricReciepts;1.QTY-RECD}>0"
                reportDocument1 = New FabricReciever
                reportDocument1.SetParameterValue("@PO", HPMainFieldValue.Trim)
            Case "A8900"
                ReportName = "ReturnAuthorization"
                reportDocument1 = New ReturnAuthorization
                reportDocument1.SetParameterValue("@RA", HPMainFieldValue.Trim)
            Case "B0000"
                ReportName = "PickingTicket"
                reportDocument1 = New PickingTicket
                reportDocument1.SetParameterValue("@PTDate", Now)

        End Select


        'build report to retrieve data
        crConnectionInfo = New ConnectionInfo
        With crConnectionInfo
            .ServerName = Profiler.SQLServerName.Trim
            .DatabaseName = Profiler.CurrentCatalog.Trim
            .UserID = Profiler.SQLUserName.Trim
            .Password = Profiler.SQLPassword.Trim
        End With

        crTableLogOnInfos = New TableLogOnInfos

        ' Each table gets the same connection; the logon is also kept in crTableLogOnInfos so that
        ' ReportDone can give it to the viewer.
        For i = 0 To reportDocument1.Database.Tables.Count - 1
            crTableLogOnInfo = New TableLogOnInfo
            With crTableLogOnInfo
                .ConnectionInfo = crConnectionInfo
                .TableName = reportDocument1.Database.Tables.Item(i).Name
            End With
            crTableLogOnInfos.Add(crTableLogOnInfo)
            reportDocument1.Database.Tables.Item(i).ApplyLogOnInfo(crTableLogOnInfo)
            For x = 0 To reportDocument1.Subreports.Count - 1
                ' The main report's table index i is used in every subreport as well, so this step
                ' expects each subreport to have a table at each position the main report has.
                reportDocument1.Subreports(x).Database.Tables.Item(i).ApplyLogOnInfo(crTableLogOnInfo)
                reportDocument1.Subreports(x).Database.Tables.Item(i).Location = reportDocument1.Subreports(x).Database.Tables.Item(i).Name
            Next


            ' Setting Location to the table's own name makes the report look up that table in the
            ' logged-on database.
            reportDocument1.Database.Tables.Item(i).Location = reportDocument1.Database.Tables.Item(i).Name
        Next i

    End Sub
    ''' <summary>
    ''' Runs on the UI thread once the worker has finished: binds the report and its logon to the
    ''' viewer and puts the progress controls back as they were.
    ''' </summary>
    Protected Sub ReportDone()
        If crTableLogOnInfos IsNot Nothing Then CrystalReportViewer1.LogOnInfo = crTableLogOnInfos
        CrystalReportViewer1.ReportSource = reportDocument1
        ' SELECTION is applied only to the report it was built for.
        If ReportName = "FabricReciever" Then
            ' Every other report gets an empty formula, so a filter from an earlier FabricReciever
            ' view is not carried over to it.
            CrystalReportViewer1.SelectionFormula = SELECTION
        Else
            CrystalReportViewer1.SelectionFormula = ""
        End If
        CrystalReportViewer1.DisplayGroupTree = False
        Timer1.Enabled = False
        UiProgressBar1.Visible = False
        UiButtonReport.Enabled = True

    End Sub

    ''' <summary>
    ''' Exceptions thrown in GetReport are not raised here; the worker passes them to
    ''' RunWorkerCompleted in e.Error.
    ''' </summary>
    Private Sub BackgroundWorkerRPT_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerRPT.DoWork
        GetReport()
    End Sub

    Private Sub BackgroundWorkerRPT_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerRPT.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            ' After showing the error, ReportDone still runs so that the button comes back and the
            ' progress bar is hidden.
            MsgBox("The report could not be loaded: " & e.Error.Message)
        End If
        ReportDone()
    End Sub
End Class
