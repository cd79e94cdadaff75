Imports AxR1AXCTRLLib.AxR1winCtrl
Imports R1AXCTRLLib
Imports Reflection1

Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

#Region "Setup Programs"

    ''' <summary>
    ''' Keystrokes follow the host's menu screens in order. Each waitforhosttrigger call waits up to
    ''' five seconds (hh:mm:ss) for the host before the next input, so reordering steps or dropping
    ''' a wait can send input to a different screen.
    ''' </summary>
    Private Sub Setup_INQUIRE_WorkMode(ByVal Program As String)
        ' Program comes from SetupWorkMode as the five characters after PrgName's two-character
        ' prefix, e.g. "A1400" from "P=A1400.PUB.AMS2000", or as "AINQ3", which SetupWorkMode
        ' passes for the PARM=3 inquiry because its first five characters ("AINQ.") would not tell
        ' the variants apart.
        With AxR1winCtrl1
            Select Case Program
                ' Menu choices "1" and then "4" come before the key. GridValue needs at least 12
                ' characters; a shorter value makes Substring throw after the menu keys are
                ' already sent, so the host is left on the key entry screen.
                Case "A1400"
                    .GetActiveSession().Transmit("1")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().Transmit("4")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    ' Characters 0-7 and 8-11 go into two separate fields, each followed by Enter.
                    ' For "ABCDEFGH1234" this sends "ABCDEFGH", then "1234".
                    .GetActiveSession().transmit(GridValue.Substring(0, 8))
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().transmit(GridValue.Substring(8, 4))
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)

                ' Menu choices "4" and then "1" come before the value, and Attn rather than Enter
                ' closes the entry. For example, "XY12345" sends "12345".
                Case "A8900"
                    .GetActiveSession().Transmit("4")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().Transmit("1")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    ' Drops the first two characters, so a value of exactly two characters sends
                    ' an empty string.
                    .GetActiveSession().transmit(GridValue.Substring(2))
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Attn)

                ' This case waits for the host before its first keystroke, where A1400 and A8900
                ' send their menu choice at once. GridValue needs at least 12 characters for the
                ' two six-character fields.
                Case "AINQ3"
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().Transmit("S")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    ' Positions 0-5 go into one field and positions 6-11 into the next.
                    .GetActiveSession().transmit(GridValue.Substring(0, 6))
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().transmit(GridValue.Substring(6, 6))
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)

                ' After the value, F12 and then Attn are sent, each behind its own wait.
                Case Else
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    ' Programs without their own case receive the whole value unsplit.
                    .GetActiveSession().transmit(GridValue)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.F12)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Attn)
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Program comes from SetupWorkMode in the same way as for Setup_INQUIRE_WorkMode. Each case
    ''' types GridValue in some form, and each wait allows up to five seconds for the host before
    ''' the next input.
    ''' </summary>
    Private Sub Setup_DELETE_WorkMode(ByVal Program As String)
        With AxR1winCtrl1
            Select Case Program
                ' F11 comes first, and then the key is typed. The ten PF1 presses go out back to
                ' back with no wait between them, and one wait follows them all before the last
                ' four characters. No Enter is sent after those characters.
                Case "A3070"
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.F11)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    ' The first 13 characters form the key. Characters 13-16 are typed after the
                    ' PF1 presses, so the value needs at least 17 characters.
                    .GetActiveSession().transmit(GridValue.Substring(0, 13))
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.PF1)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().transmit(GridValue.Substring(13, 4))

                ' Menu choice "3" is used here, where the inquiry for the same program uses "4"
                ' and then "1". The value is typed without its first two characters, and no key
                ' follows it.
                Case "A8900"
                    .GetActiveSession().Transmit("3")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Enter)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().transmit(GridValue.Substring(2))

                ' F11 is sent before the whole value and Attn after it, so the value goes into the
                ' screen reached by F11.
                Case "A6500"
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.F11)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().transmit(GridValue)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Attn)

                ' The order here is the reverse of A6500: the whole value is typed first and F11
                ' comes after it, followed by Attn. A program moved between this branch and its
                ' own case therefore gets its keys in a different order.
                Case Else
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession().transmit(GridValue)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.F11)
                    .GetActiveSession.waitforhosttrigger("00:00:05")
                    .GetActiveSession.TransmitTerminalKey(TerminalKeys.Attn)
            End Select
        End With
    End Sub

#End Region

End Class
