Imports Reflection1

Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

    'Declare variables

#Region "Public variables"

    'For ButtonBarItem object Assignment
    Public Property JButnBarItem() As Janus.Windows.ButtonBar.ButtonBarItem
        Get
            Return ButnBarItem
        End Get
        Set(ByVal Value As Janus.Windows.ButtonBar.ButtonBarItem)
            ButnBarItem = Value
        End Set
    End Property

    'For Program Name
    Public Property HPProgramName() As String
        Get
            Return PrgName
        End Get
        Set(ByVal Value As String)
            PrgName = Value
        End Set
    End Property

    'For RunCommand Property
    Public Property HPRunCommand() As String
        Get
            Return PrgRunCmd
        End Get
        Set(ByVal Value As String)
            PrgRunCmd = Value
        End Set
    End Property

    Public Property HPHotsSpotFileName() As String
        Get
            Return HotSpotFile
        End Get
        Set(ByVal Value As String)
            HotSpotFile = Value
        End Set
    End Property

    'For WaitForString Property
    Public Property HPWaitForString() As String
        Get
            Return WaitString
        End Get
        Set(ByVal Value As String)
            WaitString = Value
        End Set
    End Property

    'For Work Mode field in the 3000
    Public Property HPWorkMode() As String
        Get
            Return WorkMode
        End Get
        Set(ByVal Value As String)
            WorkMode = Value
        End Set
    End Property

    'For Grid Value field in the 3000
    Public Property HPMainFieldValue() As String
        Get
            Return GridValue
        End Get
        Set(ByVal Value As String)
            GridValue = Value
        End Set
    End Property

#End Region

    'Procedures and Events for the form

    Private Sub ReflectionUserControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Tabs for navigation on the screen
        'Do not show Tasks Tab 
        uiTabTasks.Enabled = False
        uiTabTasks.Visible = False

        'Do not show DMS panels
        uiPanelPhoto.Closed = True
        uiPanelDocs.Closed = True
        uiPanelInfo.Closed = True
        uiPanelNotes.Closed = True

        UiProgressBar1.Visible = True 'shows the progress bar in runtime
        AxR1winCtrl1.Visible = False

        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Codes 1, 4 and 9 are raised by the screen-text rules added in SetupEvents. The other codes
    ''' come from the host-side configuration named below.
    ''' </summary>
    Private Sub AxR1winCtrl1_OnReflectionEvent(ByVal sender As Object, ByVal e As AxR1AXCTRLLib._R1winEvents_OnReflectionEventEvent) Handles AxR1winCtrl1.OnReflectionEvent

        ' This pumps pending window messages before the signal is handled, because this handler
        ' can run while the login code is itself waiting on the host.
        System.Windows.Forms.Application.DoEvents() 'let the program receive hostic signals

        Select Case e.v1 'the case numbers are configured in LANREROAdmin2 in the file R_EXT.DAT

            Case 1   'end of program from HP3000 return
                AxR1winCtrl1.Visible = False
                AxR1winCtrl1.GetActiveSession.StatusBar = " " 'clear the status bar
                Me.Tag = " "
                ' Only AP, GL and PR are sent back to the PUB group. The 2-second trigger waits on
                ' both sides let the host finish before and after the command.
                If HPProgramName = "AP" Or HPProgramName = "GL" Or HPProgramName = "PR" Then
                    'reset to start group for proper operation
                    AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                    AxR1winCtrl1.GetActiveSession.Transmit("CHGROUP PUB" + CR)
                    AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                End If
                ' Validate must run before EndEdit so the value in the focused control reaches the
                ' binding source before it is committed.
                Me.Validate() 'moves the cursor off the current control
                AMS2_STYLES_NETBindingSource.EndEdit() 'commits the last change to the data set
                RaiseEvent EndofProgram()

            Case 2  'shows some info on the HP3000 screen
                LoadPanelInfo(e.v2) 'call to paste the HP3000 information to the panel text

            Case 3  'not needed

            Case 4  'program terminated by the programmer. We use this on record locks with database through SPI

                ' Cases 4 and 9 do the same cleanup: stop the progress timer, hide the bar and the
                ' emulator, set CantRun, then raise EndofProgram so the host form can close the
                ' task.
                Timer1.Enabled = False
                UiProgressBar1.Visible = False
                MsgBox("(" + HPProgramName.Trim + ") program aborted in an error state.Contact your administrator" + _
                        " or LANRERO and report the error shown on the screen.", 48, "Program Aborted")
                AxR1winCtrl1.Visible = False
                CantRun = True
                Me.Tag = " "
                RaiseEvent EndofProgram()

            Case 5
                SetupTasks()

            Case 6  'user wants to update records thru a form instead of HP3000 records
                SetupTasks()

            Case 7  'user pushed F12 key to trigger the keydown event of the BatchAP form
                RaiseEvent F12keyPressed() 'opens the BatchAP form

            Case 8  'user pushed F11 key to trigger the keydown event of the BatchAP form
                RaiseEvent F11keyPressed() 'opens the BatchAP form

            Case 9  'session aborted by admin

                Timer1.Enabled = False
                UiProgressBar1.Visible = False
                MsgBox("Session aborted by adminstrator.Contact your administrator or LANRERO for further instructions.", 48, _
                        "Session Terminated")
                AxR1winCtrl1.Visible = False
                CantRun = True
                Me.Tag = " "
                RaiseEvent EndofProgram()

        End Select

    End Sub
    ''' <summary>
    ''' This converts 1-based screen coordinates to the 0-based HP escape sequence ESC
    ''' &amp;a&lt;col&gt;c&lt;row&gt;R, then sends the text. For example, row 5, col 10 sends
    ''' ESC&amp;a9c4R followed by textToWrite.
    ''' </summary>
    Private Sub MoveCursor(ByVal row As Integer, ByVal col As Integer, ByVal textToWrite As String)
        AxR1winCtrl1.GetActiveSession.Transmit(Chr(27) + "&a" + CStr(col - 1) + "c" + CStr(row - 1) + "R" _
                                      + textToWrite)
    End Sub
    ''' <summary>
    ''' This converts 1-based coordinates to the 0-based GetText arguments. For example, (1,1,1,80)
    ''' reads GetText(0,0,0,79).
    ''' </summary>
    Private Function ReadScreen(ByVal startRow As Integer, ByVal startCol As Integer, _
                                             ByVal endRow As Integer, ByVal endCol As Integer) As String
        Return AxR1winCtrl1.GetActiveSession.GetText((startRow - 1), startCol - 1, endRow - 1, endCol - 1)
    End Function
    ''' <summary>
    ''' The bar is only a busy indicator. It climbs by 1 per tick and drops back to 0 after reaching
    ''' 100, so the bar's Maximum must be at least 100.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        System.Windows.Forms.Application.DoEvents()
        If UiProgressBar1.Value < 100 Then
            UiProgressBar1.Value += 1
        Else
            UiProgressBar1.Value = 0
        End If
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Each rule matches the exact screen text and raises the event code handled in
    ''' OnReflectionEvent. "END OF PROGRAM" gives 1, "SESSION aborted" gives 9 and "Program
    ''' terminated" gives 4. Case and spelling must match what the host prints.
    ''' </summary>
    Private Sub SetupEvents()
        With AxR1winCtrl1.GetActiveSession
            .OnEvent(1, Constants.reEventControlCodeFrom, Constants.reEventControlCodeTo, "session.RaiseControlEvent 1,""", Constants.reEventMatchTypeExact, Constants.reEventNotTrigger, "END OF PROGRAM")
            .OnEvent(1, Constants.reEventControlCodeFrom, Constants.reEventControlCodeTo, "session.RaiseControlEvent 9,""", Constants.reEventMatchTypeExact, Constants.reEventNotTrigger, "SESSION aborted")
            .OnEvent(1, Constants.reEventControlCodeFrom, Constants.reEventControlCodeTo, "session.RaiseControlEvent 4,""", Constants.reEventMatchTypeExact, Constants.reEventNotTrigger, "Program terminated")
        End With

    End Sub

    ''' <summary>
    ''' This sets up the terminal look and the event rules once, when the control loads.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If Me.InvokeRequired Then
            Me.Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf BackgroundWorker1_DoWork), sender, e)
            Return
        End If

        With AxR1winCtrl1.GetActiveSession
            'Set the status bar 
            .ShowStatusBar = False
            .ShowToolbar = False
            .ShowVerticalScrollBar = False
            .ShowTerminalFrame = False
            .DestructiveBackspace = True
            .CursorShape = Constants.reCursorUnderline
            .CursorBlink = True
            .SetColorRGB(Constants.reColorNormal, 92, 102, 107) 'darker blue
            .SetColorRGB(Constants.reColorNormalProtected, 255, 168, 31) 'yellow HP3000 protected pfkey fields
            .SetColorRGB(Constants.reColorNormalUnprotected, 156, 168, 112) 'green HP3000 data unprotected jusified to the right
            .SetColorMap(Constants.reAttributeNormal, Constants.reColorNormalProtected, Constants.reColorNormal) 'back is blue and fore is yellow
            .SetColorMap(Constants.reAttributeUnprotected, Constants.reColorBlue, Constants.reColorYellow)
            ' Foreground colour index 7 is used here as a raw number rather than a named constant.
            .SetColorMap(Constants.reAttributeUnprotectedRight, 7, Constants.reColorNormal)
            .ColorCursor = True
            .Clear(Constants.reClearAll)
            ' Existing event rules are dropped before SetupEvents adds the three rules again.
            .ClearEvents()
            Call SetupEvents()

        End With


    End Sub

    ''' <summary>
    ''' Unlike event code 1, Exit sends the group change without the surrounding host-trigger waits
    ''' and without committing pending edits.
    ''' </summary>
    Private Sub UiCommandManager1_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandManager1.CommandClick


        Select Case e.Command.Key

            Case "CommandExit"  'exit the program
                AxR1winCtrl1.Visible = False
                AxR1winCtrl1.GetActiveSession.StatusBar = " " 'clear the status bar
                Me.Tag = " "
                If HPProgramName = "AP" Or HPProgramName = "GL" Or HPProgramName = "PR" Then
                    AxR1winCtrl1.GetActiveSession.Transmit("CHGROUP PUB" + CR)
                End If
                RaiseEvent EndofProgram()

        End Select

    End Sub

    ''' <summary>
    ''' Pending edits are committed before the session is dropped. Disconnect is only called on a
    ''' connected session.
    ''' </summary>
    Public Sub ReflectionDisconnect()

        'Disconnects the HP3000 session from the control
        Me.Validate() 'moves the cursor off the current control
        AMS2_STYLES_NETBindingSource.EndEdit() 'commits the last change to the data set
        With AxR1winCtrl1.GetActiveSession
            If .Connected = True Then
                .Disconnect()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Timer1 animates the bar until LogIntoHP3000 returns or event 4 or 9 stops it.
    ''' </summary>
    Public Sub ReflectionRunProgram()

        UiProgressBar1.Value = 0 'reset progress bar

        UiStatusBar1.Visible = True 'shows the status bar
        Timer1.Enabled = True
        System.Windows.Forms.Application.DoEvents()

        'Calls the procedure to log into the HP3000
        BackgroundWorker2.RunWorkerAsync()

    End Sub
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork


    End Sub

    ''' <summary>
    ''' The login runs here, in the completion handler, so it runs after the worker finishes.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        'Calls the procedure to log into the HP3000
        Call LogIntoHP3000()



    End Sub

    ''' <summary>
    ''' Host data processing is switched off while logging on and starting the program, then
    ''' switched back on afterwards.
    ''' </summary>
    Private Sub LogIntoHP3000()

        UiStatusBar1.Panels(1).Text = "Logging On...."
        System.Windows.Forms.Application.DoEvents()

        With AxR1winCtrl1.GetActiveSession
            .ProcessDataComm = False   'We have to log in to the 3000

            ' A new connection sends HELLO with the profile logon. An existing connection skips
            ' the logon and only waits for the host before starting the program.
            If .Connected = False Then 'Logging process to the 3000

                .ConnectionType = "VT-MGR"    'Type of terminal connection
                ' The connection is made with the HP address from the user profile.
                .ConnectionSettings = "Host " & ZenvoMex.Profiler.HPIPAddress
                'connects to the 3000
                Try
                    .Connect()
                Catch ex As System.Exception
                    MsgBox("The HP3000 IP Address setup in your Profile is unaccessable or incorrect.", 16, _
                            "HP3000 Connection Problem")
                    MsgBox(ex.Message)
                    ' If the connection fails, this returns before the end of the method, so data
                    ' processing and the timer are reset here first.
                    .ProcessDataComm = True
                    UiProgressBar1.Value = 0
                    Timer1.Enabled = False
                    Exit Sub
                End Try

                System.Windows.Forms.Application.DoEvents()
                .waitforhosttrigger()
                Me.Tag = " "
                ' After Trim, a blank or whitespace-only logon fails this test and the login
                ' stops.
                If ZenvoMex.Profiler.HPLogon.Trim > "" Then 'Valid 3000 profile with user name and account
                    .Transmit("HELLO " _
                        + ZenvoMex.Profiler.HPLogon.Trim + ";PARM=-1")
                    .Transmit(CR)
                Else
                    MsgBox("An HP3000 user must be setup in the Profile.", 48)
                    .ProcessDataComm = True
                    UiProgressBar1.Value = 0
                    Timer1.Enabled = False
                    Exit Sub
                End If
                System.Windows.Forms.Application.DoEvents()
                .waitforhosttrigger()
                ' LoggedOn is raised before the program is started, so subscribers see the session
                ' logged on but no program running yet.
                RaiseEvent LoggedOn()

                'Now Runs the HotSpot program to spawn the actual program
                Call RUN_HP3000_Program()

            Else


                System.Windows.Forms.Application.DoEvents()
                .waitforhosttrigger()
                RaiseEvent LoggedOn()

                'Now Runs the HotSpot program to spawn the actual program
                Call RUN_HP3000_Program()

            End If

            ' These terminal modes are set only after the program has been started on both paths.
            .ProcessDataComm = True
            .CapsLockMode = True
            .AutoLinefeed = True

        End With

        UiProgressBar1.Value = 0 'reset progress bar

        Timer1.Enabled = False

    End Sub

End Class
