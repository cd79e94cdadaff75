' Starts a host program in the embedded terminal session and then steers its first screens
' according to the current work mode. RUN_HP3000_Program prepares hot spots and a run command,
' sets a runtime variable on the host, sends PrgRunCmd, and answers catalog and user prompts for
' names beginning with "R" or "S=". It then registers a cursor event keyed to block mode and calls
' SetupWorkMode, which uses five characters of PrgName to pick a per-mode routine. Every input
' waits for a host trigger first, so the order of transmits must follow the order of the host
' prompts. PrgName, WorkMode, GridValue and CantRun are class state shared by these methods.
Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

#End Region

    Private Sub RUN_HP3000_Program()

        ' Lets pending UI messages run before the session calls below, which block while they wait
        ' for the host.
        System.Windows.Forms.Application.DoEvents()

        ' Untyped, so every session call is late bound and resolved at run time.
        Dim oSes
        oSes = AxR1winCtrl1.GetActiveSession

        SetupHotSpotFile(PrgName)
        HPRunCommand = SetupHPRunCommand(PrgName)
        Me.Tag = PrgName

        ' Waits for the host prompt so that SETVAR is not typed ahead of it; CR is sent separately
        ' to submit each line.
        oSes.WaitForHostTrigger()
        oSes.Transmit("SETVAR COBRUNTIME " & Chr(34) & "  I      W" & Chr(34) & " ")
        oSes.Transmit(CR)
        oSes.WaitForHostTrigger()

        UiStatusBar1.Panels(1).Text = "Starting Program...."
        oSes.Transmit(PrgRunCmd)
        oSes.Transmit(CR)

        ' This one program gets only a single wait: no CantRun check, no prompt answers, no cursor
        ' event and no work mode setup.
        If PrgName = "P=A2302.PUB.AMS2000" Then
            oSes.WaitForHostTrigger()
        Else
            oSes.WaitForHostTrigger()
            System.Windows.Forms.Application.DoEvents()
            ' Returns before the control is sized or shown, before CantRun is cleared and before
            ' ProgramRunning is raised.
            If CantRun Then
                Exit Sub
            End If

            ' Sends the catalog without its first two characters, the trimmed user name, then "R"
            ' plus the name after its prefix (e.g. "R=A1100" sends "R A1100"), then the answers 8
            ' and 1. An empty PrgName throws here.
            If PrgName.Substring(0, 1) = "R" Then
                oSes.WaitForHostTrigger()
                oSes.TRANSMIT(ZenvoMex.Profiler.CurrentCatalog.Substring(2))
                oSes.TRANSMIT(CR)
                oSes.WaitForHostTrigger()
                oSes.TRANSMIT(ZenvoMex.Profiler.UserName.Trim)
                oSes.TRANSMIT(CR)
                oSes.WaitForHostTrigger()
                oSes.TRANSMIT("R " & PrgName.Substring(2).Trim)
                oSes.TRANSMIT(CR)
                oSes.WaitForHostTrigger()
                oSes.transmit("8")
                oSes.TRANSMIT(CR)
                oSes.WaitForHostTrigger()
                oSes.TRANSMIT("1")
                oSes.TRANSMIT(CR)
            End If

            ' A name starting with "R" cannot start with "S=", so at most one of these two prompt
            ' blocks runs.
            If PrgName.Substring(0, 2) = "S=" Then
                oSes.WaitForHostTrigger()
                oSes.TRANSMIT(ZenvoMex.Profiler.CurrentCatalog.Substring(2))
                oSes.TRANSMIT(CR)
                oSes.WaitForHostTrigger()
                oSes.TRANSMIT(ZenvoMex.Profiler.UserName.Trim)
                oSes.TRANSMIT(CR)
                oSes.WaitForHostTrigger()
            End If

            ' In block mode the event raises control event 5 with F6 as its key; otherwise it
            ' raises control event 6 with Enter.
            Select Case oSes.BlockMode
                Case True
                    oSes.OnEvent(1, Reflection1.Constants.reCursorLocation, Reflection1.Constants.reCursorVisible, "session.RaiseControlEvent 5,""", Reflection1.Constants.rcVBCommand, Reflection1.Constants.rcVBCommand, , , , Reflection1.TerminalKeys.rcHpF6Key)
                Case False
                    oSes.OnEvent(1, Reflection1.Constants.reCursorLocation, Reflection1.Constants.reCursorVisible, "session.RaiseControlEvent 6,""", Reflection1.Constants.rcVBCommand, Reflection1.Constants.rcVBCommand, , , , Reflection1.TerminalKeys.rcHpEnterKey)
            End Select

            ' Drops this reference before SetupWorkMode, whose routines each fetch the active
            ' session again.
            oSes = Nothing
            Call SetupWorkMode()
        End If

        AxR1winCtrl1.Width = uiTabMainContainer.Width
        AxR1winCtrl1.Height = uiTabMainContainer.Height
        AxR1winCtrl1.Visible = True
        AxR1winCtrl1.Focus()
        ' Waits for one more host trigger before reporting that the program is running.
        AxR1winCtrl1.GetActiveSession().WaitForHostTrigger()
        CantRun = False
        RaiseEvent ProgramRunning()

        UiStatusBar1.Panels(1).Text = " "
        ' Any exception from enabling the button is swallowed.
        Try
            ButnBarItem.Enabled = True
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Most modes pass PrgName.Substring(2, 5), the five characters after the two-character prefix
    ''' ("P=A1100.PUB" gives "A1100"), so PrgName must be at least seven characters long. REPORT and
    ''' any unlisted mode do nothing.
    ''' </summary>
    Private Sub SetupWorkMode()

        Select Case WorkMode

            Case "REPORT"
                Exit Sub

            Case "ADD"
                Call Setup_ADD_WorkMode(PrgName.Substring(2, 5))

            Case "ADDL"
                Call Setup_ADDL_WorkMode(PrgName.Substring(2, 5))

            Case "ADDF"
                Call Setup_ADDF_WorkMode(PrgName.Substring(2, 5))

            Case "ADDI"
                Call Setup_ADDI_WorkMode(PrgName.Substring(2, 5))

            Case "UPDATECL"
                Call Setup_UPDATECL_WorkMode(PrgName.Substring(2, 5))

            Case "UPDATEBL"
                Call Setup_UPDATEBL_WorkMode(PrgName.Substring(2, 5))

            Case "UPDATECN"
                Call Setup_UPDATECN_WorkMode(PrgName.Substring(2, 5))

            Case "UPDATEFS"
                Call Setup_UPDATEFS_WorkMode(PrgName.Substring(2, 5))

            Case "UPDATEL"
                Call Setup_UPDATEL_WorkMode(PrgName.Substring(2, 5))

            Case "PRINT"
                Call Setup_PRINT_WorkMode(PrgName.Substring(2, 5))

            Case "VIEW"
                Call Setup_VIEW_WorkMode(PrgName.Substring(2, 5))

            Case "COPY"
                Call Setup_COPY_WorkMode(PrgName.Substring(2, 5))

            Case "UPDATE"
                Call Setup_UPDATE_WorkMode(PrgName.Substring(2, 5))

            Case "INQUIRE"
                Select Case PrgName.Substring(2)
                    ' Substring(2, 5) would give "AINQ." here, so this entry maps to the key
                    ' "AINQ3" to tell it apart from other AINQ runs.
                    Case "AINQ.PUB.AMS2000;PARM=3"
                        Call Setup_INQUIRE_WorkMode("AINQ3")
                    Case Else
                        Call Setup_INQUIRE_WorkMode(PrgName.Substring(2, 5))
                End Select

            Case "DELETE"
                Call Setup_DELETE_WorkMode(PrgName.Substring(2, 5))

        End Select

    End Sub

    ''' <summary>
    ''' Most listed programs just press F8. A8900, I3580 and UTL1200 type 1, press Enter and wait.
    ''' A8040 and any unlisted key send nothing.
    ''' </summary>
    Private Sub Setup_ADD_WorkMode(ByVal Program As String)

        Dim oSes
        oSes = AxR1winCtrl1.GetActiveSession

        Select Case Program
            Case "A1100"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A1120"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A1900"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A2100"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A3070"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A6150"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A6500"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A6510"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A6570"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A6580"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "TELRENOR"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A7100"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "A8040"
            Case "A8900"
                oSes.Transmit("1")
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpEnterKey)
                oSes.WaitForHostTrigger()
            Case "I3080"
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpF8Key)
            Case "I3580"
                oSes.Transmit("1")
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpEnterKey)
                oSes.WaitForHostTrigger()
            Case "UTL1200"
                oSes.Transmit("1")
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpEnterKey)
                oSes.WaitForHostTrigger()
        End Select
        oSes = Nothing

    End Sub

    ''' <summary>
    ''' Only I3580 is handled: it types 1 and Enter, then sends GridValue in three fields at offsets
    ''' 0, 5 and 7 with lengths 5, 2 and 6. For example, "0012301000045" is sent as "00123", "01"
    ''' and "000045". GridValue needs at least 13 characters, and the last field is sent without
    ''' Enter.
    ''' </summary>
    Private Sub Setup_ADDI_WorkMode(ByVal Program As String)
        Dim oSes
        oSes = AxR1winCtrl1.GetActiveSession

        Select Case Program
            Case "I3580"
                oSes.Transmit("1")
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpEnterKey)
                oSes.WaitForHostTrigger()
                oSes.transmit(GridValue.Substring(0, 5))
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpEnterKey)
                oSes.WaitForHostTrigger()
                oSes.transmit(GridValue.Substring(5, 2))
                oSes.TransmitTerminalKey(Reflection1.TerminalKeys.rcHpEnterKey)
                oSes.WaitForHostTrigger()
                oSes.transmit(GridValue.Substring(7, 6))
        End Select

        oSes = Nothing

    End Sub


End Class
