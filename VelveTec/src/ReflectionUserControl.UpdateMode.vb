' Drives a terminal-emulation session to enter the current GridValue into a host program screen,
' picking a fixed script of waits, keystrokes and text by the program code passed in. The session
' comes from the ActiveX control's GetActiveSession and is called late-bound as an Object, which
' is why Option Strict is off. Each script slices GridValue into fixed-width fields by character
' position, so the value must already match the layout the chosen program expects. Most scripts
' fall through to a shared closing wait and WORK4 press, while A1400, A2000 and A5230 leave early
' and skip it.
Option Strict Off
Option Explicit On 

Imports Reflection1
Imports System.Data.OleDb
Imports System.Windows.Forms


Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

#Region "Export To ActiveScreen"

    'Setup for UPDATE Work Mode
    Private Sub Setup_UPDATE_WorkMode(ByVal Program As String)

        ' Declared as Object so every session call below binds at run time; a misspelled or
        ' missing member shows up only as a run-time error, not at compile time.
        Dim MySession As Object
        ' All keystrokes in this method go to whichever session is active at the moment of this
        ' call.
        MySession = AxR1winCtrl1.GetActiveSession
        'Select Program For Code
        Select Case Program
            ' Sends the first 12 characters, so GridValue must be at least 12 long or Substring
            ' throws ArgumentOutOfRangeException; the case then falls through to the closing wait
            ' and WORK4.
            Case "A1100" 'Retail Outlet Sales Reported
                MySession.TransmitTerminalKey(TerminalKeys.WORK2)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 12))
                MySession.waitforhosttrigger("00:00:05")
            ' Splits GridValue into an 8-character part and the 4 characters after it: for a value
            ' ABCDEFGHIJKL it sends ABCDEFGH, then IJKL, each followed by WORK8. It needs at least
            ' 12 characters.
            Case "A1400" 'Bulk Inventory Date
                MySession.Transmit("1")
                MySession.TransmitTerminalKey(TerminalKeys.WORK8)
                MySession.waitforhosttrigger("00:00:05")
                MySession.Transmit("2")
                MySession.TransmitTerminalKey(TerminalKeys.WORK8)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 8))
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK8)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(8, 4))
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK8)
                ' Returns before the closing wait and WORK4, so the last key sent for this program
                ' is the WORK8 above.
                Exit Sub
            ' Sends the whole GridValue after WORK19 and closes with its own WORK4; Exit Sub then
            ' skips the shared closing wait and WORK4.
            Case "A2000" 'Move GLOS File
                MySession.TransmitTerminalKey(TerminalKeys.WORK19)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue)
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK4)
                Exit Sub

            ' Uses the same 8-then-4 split as A1400 but waits with the longer 00:00:15 string
            ' between fields and finishes by typing 1; it also exits before the shared WORK4.
            Case "A5230"    'Enter TIF/VIF Data
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 8))
                MySession.waitforhosttrigger("00:00:15")
                MySession.transmit(GridValue.Substring(8, 4))
                MySession.waitforhosttrigger("00:00:15")
                MySession.transmit("1")
                Exit Sub

            ' Drops the first two characters, so a value 01XYZ sends XYZ. With no Exit Sub, the
            ' closing wait and WORK4 follow.
            Case "A8900" 'Volume Update Delivery
                MySession.Transmit("2")
                MySession.TransmitTerminalKey(TerminalKeys.WORK8)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(2))


            ' Sends the value with no wait beforehand, then WORK1; the shared wait and WORK4 run
            ' after it.
            Case "A2100" 'GL Volume Restock
                MySession.transmit(GridValue)   'this is for Line3 (row2)
                MySession.TransmitTerminalKey(TerminalKeys.WORK1)
            ' Expects a 17-character layout: a 13-character field at positions 0 to 12, then a
            ' 4-character field at 13 to 16. The ten WORK7 presses between them go out with no
            ' waits, so their count decides where the second part lands.
            Case "A3070"  'Volume Entry
                MySession.TransmitTerminalKey(TerminalKeys.WORK2)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 13))
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(13, 4))

            ' Sends positions 0 to 16 in one piece, the same 17 characters that A3070 and I3080
            ' split in two.
            Case "A3072"
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 17))

            ' Same slicing as A3070, but eleven WORK7 presses and then four WORK9 presses come
            ' before the 4-character field.
            Case "I3080"
                MySession.TransmitTerminalKey(TerminalKeys.WORK2)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 13))
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK9)
                MySession.TransmitTerminalKey(TerminalKeys.WORK9)
                MySession.TransmitTerminalKey(TerminalKeys.WORK9)
                MySession.TransmitTerminalKey(TerminalKeys.WORK9)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(13, 4))
            ' Reads GridValue out of order: positions 0-4, 5-12, then 17-22, then 13-16, then
            ' everything from 23 on. For a 30-character value that gives fields of 5, 8, 6, 4 and
            ' 7 characters. It needs at least 23 characters; at exactly 23 the last Substring
            ' returns an empty string.
            Case "A3200" 'Move Routine
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK3)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 5))
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK8)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.transmit(GridValue.Substring(5, 8))
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK9)
                MySession.transmit(GridValue.Substring(17, 6))
                MySession.TransmitTerminalKey(TerminalKeys.WORK7) 'price
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(13, 4))
                MySession.transmit(GridValue.Substring(23))
            ' Three key presses, each preceded by a wait, come before the whole value is sent.
            Case "A5600"
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK4)
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK4)
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK3)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue)

            ' Sends the whole value at once with no wait, then goes straight to the shared closing
            ' steps.
            Case "A6170"
                MySession.transmit(GridValue)
            Case "A6150"
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue)
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK2)
            ' Splits at position 6: the first six characters, six WORK7 presses, then the
            ' remainder. A value shorter than 6 characters makes the first Substring throw.
            Case "A6500"
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 6))
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.transmit(GridValue.Substring(6))
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK2)
            ' Same 6-character split as A6500, but with one WORK7 between the parts, followed by
            ' six WORK18 presses and WORK1 before the shared WORK4.
            Case "A6510"
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 6))
                MySession.TransmitTerminalKey(TerminalKeys.WORK7)
                MySession.transmit(GridValue.Substring(6))
                MySession.TransmitTerminalKey(TerminalKeys.WORK18)
                MySession.TransmitTerminalKey(TerminalKeys.WORK18)
                MySession.TransmitTerminalKey(TerminalKeys.WORK18)
                MySession.TransmitTerminalKey(TerminalKeys.WORK18)
                MySession.TransmitTerminalKey(TerminalKeys.WORK18)
                MySession.TransmitTerminalKey(TerminalKeys.WORK18)
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK1)
            ' Reads four fields: positions 0-11 and 12-23, then 28-31 before 24-27, so the last
            ' pair goes out in reverse order. A value shorter than 32 characters makes the
            ' Substring(28, 4) call throw. The fixed texts O and Y are typed between the fields.
            Case "A6240"    'Fuel Invoices
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(0, 12))
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK4)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit("O")  'office code
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK4)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(12, 12))
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK4)   'blank
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit("Y") 'Lube Invoice...
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(28, 4))
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue.Substring(24, 4))
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit("Y") 'yes apply payment

            ' Ends with its own wait, so two waits in a row come before the shared WORK4.
            Case "TELRENOR"
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue)
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK2)
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK4)
                MySession.waitforhosttrigger("00:00:05")
            Case "A7100"
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue)
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK2)

            ' Presses WORK8 before sending the whole value unsliced.
            Case "A8400" 'Change Dispensers or Tanks per Site
                MySession.waitforhosttrigger("00:00:05")
                MySession.TransmitTerminalKey(TerminalKeys.WORK8)
                MySession.waitforhosttrigger("00:00:05")
                MySession.transmit(GridValue)


            ' Any program code not listed reaches here and sends nothing of its own, so it still
            ' gets the closing wait and WORK4.
            Case Else


        End Select
        ' Shared closing step for every case that did not Exit Sub: one more wait and a WORK4
        ' press.
        MySession.waitforhosttrigger("00:00:05")
        MySession.TransmitTerminalKey(TerminalKeys.WORK4)
        ' Clears the local reference to the session; the three early exits return without reaching
        ' this line.
        MySession = Nothing

    End Sub
#End Region

End Class
