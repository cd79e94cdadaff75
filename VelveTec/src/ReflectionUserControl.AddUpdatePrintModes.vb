' Drives a terminal-emulator session through fixed keystroke scripts that set up add, update and
' print work modes on the host. Each routine fetches the active session from AxR1winCtrl1 and
' picks a script by program code, then releases its reference. Between keystrokes it mostly calls
' waitforhosttrigger so the next input goes in only after the host has answered. The routines read
' the shared GridValue and, in some cases, PrgName, which must be set before any of them is
' called.
Imports InfoWin
Imports Reflection1

Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl


#Region "SETUP WORK AREA SECTION"


    Private Sub Setup_ADDL_WorkMode(ByVal Program As String)
        ' Declared as Object, so every session call is late bound and resolved at run time, which
        ' is why names such as transmit and Transmit work the same way.
        Dim MyReflectionInterface As Object

        MyReflectionInterface = AxR1winCtrl1.GetActiveSession

        ' For "A2100" and "A2000" the grid value is sent after the wait and key shown. Any other
        ' program code skips the Select and still gets the final wait and TKAuxiliary1.
        Select Case Program
            Case "A2100"

                MyReflectionInterface.waitforhosttrigger()
                ' The key is passed as an integer cast to TerminalKeys, so it does not have to be
                ' a named member of the enumeration.
                MyReflectionInterface.TransmitTerminalKey(CType(627, TerminalKeys))
                MyReflectionInterface.waitforhosttrigger()
                MyReflectionInterface.transmit(GridValue)
            Case "A2000"

                MyReflectionInterface.waitforhosttrigger()
                MyReflectionInterface.transmit(GridValue)
        End Select

        MyReflectionInterface.waitforhosttrigger()
        MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
        MyReflectionInterface = Nothing
    End Sub
    ''' <summary>
    ''' Only "A6500" sends anything. For any other code the routine just takes the session and
    ''' releases it, with no trailing key.
    ''' </summary>
    Private Sub Setup_ADDF_WorkMode(ByVal Program As String)
        Dim MyReflectionInterface As Object

        MyReflectionInterface = AxR1winCtrl1.GetActiveSession

        Select Case Program
            Case "A6500"

                MyReflectionInterface.waitforhosttrigger("00:00:05")
                'Trasmit Down key for the first screen
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Down)
                ' Six Down keys go out back to back with no wait between them. The host wait comes
                ' only after the last one, before GridValue is typed.
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Down)
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Down)
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Down)
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Down)
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Down)
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.transmit(GridValue)
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                ' This script ends on this raw key code rather than on TKAuxiliary1, unlike most
                ' of the other setup routines.
                MyReflectionInterface.TransmitTerminalKey(CType(625, TerminalKeys))
        End Select

        MyReflectionInterface = Nothing
    End Sub
    ''' <summary>
    ''' For "B0000" the script types "F", then "C", then the grid value, and follows each with
    ''' TKAuxiliary1. Each step waits for the host with a five-second time string.
    ''' </summary>
    Private Sub Setup_UPDATECL_WorkMode(ByVal Program As String)
        Dim MyReflectionInterface As Object

        MyReflectionInterface = AxR1winCtrl1.GetActiveSession

        Select Case Program
            Case "B0000"
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.transmit("F")
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.transmit("C")
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.transmit(GridValue)
                ' There is no host wait between sending GridValue and this closing key.
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)

        End Select
        MyReflectionInterface = Nothing
    End Sub
    ''' <summary>
    ''' The BL, CN and FS routines run the same script and differ only in the second letter typed:
    ''' "D", "E" or "F". They test PrgName instead of the Program argument.
    ''' </summary>
    Private Sub Setup_UPDATEBL_WorkMode(ByVal Program As String)
        Dim MyReflectionInterface As Object

        MyReflectionInterface = AxR1winCtrl1.GetActiveSession


        ' Substring(2, 5) takes the characters at zero-based positions 2 to 6, so "XXB0000"
        ' matches. If PrgName is shorter than seven characters, Substring throws
        ' ArgumentOutOfRangeException before anything is sent.
        If PrgName.Substring(2, 5) = "B0000" Then
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit("F")
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit("D")
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit(GridValue)
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
        End If
        MyReflectionInterface = Nothing
    End Sub

    ''' <summary>
    ''' This is the same script as the BL routine, except "E" is typed as the second letter.
    ''' </summary>
    Private Sub Setup_UPDATECN_WorkMode(ByVal Program As String)
        Dim MyReflectionInterface As Object

        MyReflectionInterface = AxR1winCtrl1.GetActiveSession

        If PrgName.Substring(2, 5) = "B0000" Then
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit("F")
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit("E")
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit(GridValue)
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
        End If
        MyReflectionInterface = Nothing
    End Sub

    ''' <summary>
    ''' "F" is typed twice here: once as the first menu letter and again as the second.
    ''' </summary>
    Private Sub Setup_UPDATEFS_WorkMode(ByVal Program As String)
        Dim MyReflectionInterface As Object

        MyReflectionInterface = AxR1winCtrl1.GetActiveSession

        If PrgName.Substring(2, 5) = "B0000" Then
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit("F")
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit("F")
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
            MyReflectionInterface.waitforhosttrigger("00:00:05")
            MyReflectionInterface.transmit(GridValue)
            MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
        End If
        MyReflectionInterface = Nothing
    End Sub

    ''' <summary>
    ''' For "A2100" the routine sends SDown and then GridValue. As in the ADDL routine, every
    ''' program code ends with a wait and TKAuxiliary1.
    ''' </summary>
    Private Sub Setup_UPDATEL_WorkMode(ByVal Program As String)
        Dim MyReflectionInterface As Object

        MyReflectionInterface = AxR1winCtrl1.GetActiveSession

        Select Case Program
            Case "A2100"
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.SDown)
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.transmit(GridValue)

        End Select
        MyReflectionInterface.waitforhosttrigger("00:00:05")
        MyReflectionInterface.TransmitTerminalKey(TerminalKeys.TKAuxiliary1)
        MyReflectionInterface = Nothing
    End Sub

    ''' <summary>
    ''' For "A1400" the script types "6" and then "1" as menu choices, each followed by Enter. The
    ''' first keystroke is sent without waiting for the host first.
    ''' </summary>
    Private Sub Setup_PRINT_WorkMode(ByVal Program As String)
        Dim MyReflectionInterface As Object

        MyReflectionInterface = AxR1winCtrl1.GetActiveSession

        Select Case Program
            Case "A1400"
                'Select dist menu 6.

                MyReflectionInterface.Transmit("6")
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Enter)
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.Transmit("1")
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Enter)
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                ' GridValue must hold at least 12 characters. For "ABCDEFGH1234" this line sends
                ' "ABCDEFGH", and the later Substring(8, 4) sends "1234". Each part is confirmed
                ' with Enter.
                MyReflectionInterface.transmit(GridValue.Substring(0, 8))
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Enter)
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.transmit(GridValue.Substring(8, 4))
                MyReflectionInterface.waitforhosttrigger("00:00:05")
                MyReflectionInterface.TransmitTerminalKey(TerminalKeys.Enter)

        End Select
        MyReflectionInterface = Nothing
    End Sub

#End Region

End Class
