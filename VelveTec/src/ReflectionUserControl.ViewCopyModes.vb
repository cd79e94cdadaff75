Imports System.Data.SqlClient
Imports Reflection1
Imports System.String


Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

#End Region

    Private Sub Setup_VIEW_WorkMode(ByVal Program As String)
        ' Late bound as Object, so the session methods are resolved at run time and their casing
        ' does not matter.
        Dim s As Object
        s = AxR1winCtrl1.GetActiveSession
        ' Any program other than "A1400" sends nothing to the host.
        Select Case Program
            Case "A1400"
                ' Each wait sits between two sends so that keys do not reach the host before the
                ' next screen is ready.
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.Transmit("10") ' sends this command to the next screen
                'opened screen under the command, F5 = Mark on, F4=Mark off
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.TransmitTerminalKey(TerminalKeys.TermKeyF7) 'function key F7 = upper case, F8 = lower case
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                ' The fleet number is typed before the job number, matching the order the host
                ' screens ask for them.
                s.transmit(GridValue.Substring(0, 8)) 'types fleet number  in highlighted screen
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.TransmitTerminalKey(TerminalKeys.TermKeyF7) 'function key F7 = upper case, F8 = lower case
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.transmit(GridValue.Substring(8, 4))  'types job number  in highlighted screen
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.TransmitTerminalKey(TerminalKeys.TermKeyF7) 'function key F7 = upper case, F8 = lower case
        End Select

        s = Nothing
    End Sub

    Private Sub Setup_COPY_WorkMode(ByVal Program As String)
        Dim s As Object
        s = AxR1winCtrl1.GetActiveSession
        Select Case Program
            ' Unlike view mode, the first "1" is sent without waiting for the host first.
            Case "A1400"
                ' In Copy section of Mech.Cm.DB 
                s.Transmit("1") ' sends this command to the next screen
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.TransmitTerminalKey(TerminalKeys.TermKeyF7) 'function key F7 = upper case, F8 = lower case. It was F8 for copy from Job Number
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.Transmit("1") ' sends this command to the next screen, after T-Key F8
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.TransmitTerminalKey(TerminalKeys.TermKeyF7) 'function key F7 = upper case, F8 = lower case. It was F8 for copy from Job Number
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.transmit(GridValue.Substring(0, 8)) 'types fleet number in highlighted screen
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.TransmitTerminalKey(TerminalKeys.TermKeyF7) 'function key F7 = upper case, F8 = lower case. It was F8 for copy from Job Number
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.transmit(GridValue.Substring(8, 4)) 'types job number in highlighted screen
                s.waitforhosttrigger("00:00:05") 'management location wait until screen title is displayed
                s.TransmitTerminalKey(TerminalKeys.TermKeyF7) 'function key F7 = upper case, F8 = lower case. It was F8 for copy from Job Number

        End Select

        s = Nothing
    End Sub

End Class
