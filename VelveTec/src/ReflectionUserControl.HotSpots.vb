' Drives the terminal session control for host programs. A program code with a two-character
' prefix (P=, S=, C=, R=, M=, Y=) picks both the command line to send and the hotspot XML file
' that the session imports. SetupHPRunCommand may transmit preparatory commands on the active
' session before it returns the RUN or STREAM text. SetupHotSpotFile resolves an XML name, records
' it in HPHotsSpotFileName and imports it from the startup folder. Both branch on their Program
' argument but read the shared PrgName field, while a grid event moves the host cursor and
' LoadPanelInfo opens the info panel with a caption built from a table key.
Option Strict Off
Option Explicit On
Imports InfoWin
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Dock
Imports AltaTec
Imports System.IO
Imports SyleVio
Imports ZenvoMex

Partial Public Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Returns the host command text for a program code. Program must hold at least two characters
    ''' or Substring throws. On "Y=", and on any other prefix not starting with "R", no Return is
    ''' reached, so the caller gets Nothing.
    ''' </summary>
    Private Function SetupHPRunCommand(ByVal Program As String) As String

        Dim Command As String
        ' The branch is chosen from Program, but every returned string is built from the PrgName
        ' field, so both need to hold the same code.
        Select Case Program.Substring(0, 2)
            Case "P="
                ' Command is the trimmed text after the prefix, compared exactly, case included,
                ' against the known program names below.
                Command = PrgName.Substring(2).Trim
                If Command = "A1400.PUB.AMS2000" Then
                    AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                    ' Sets host variable M1450 to a quoted string made of Profiler.HPPrinter
                    ' followed by ",13,1,Y" before the RUN line is returned. For example, printer
                    ' 5 gives SETVAR M1450 "5,13,1,Y".
                    AxR1winCtrl1.GetActiveSession.Transmit("SETVAR M1450 " & Chr(34) & Profiler.HPPrinter & ",13,1,Y" & Chr(34) & CR)
                    Return "RUN " & PrgName.Substring(2)
                ElseIf Command = "A7100.PUB.AMS2000" Then
                    AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                    ' Four FILE equations are sent, each followed by CR, so they are in place
                    ' before the caller issues the RUN.
                    AxR1winCtrl1.GetActiveSession.Transmit("FILE NABASE=NABASE.PUB") 'Change way of running A7100 after last upgrade to HP 99
                    AxR1winCtrl1.GetActiveSession.Transmit(CR)
                    AxR1winCtrl1.GetActiveSession.Transmit("FILE WM7100=WM7100.PUB") 'Change way of running A7100 after last upgrade to HP 99
                    AxR1winCtrl1.GetActiveSession.Transmit(CR)
                    AxR1winCtrl1.GetActiveSession.Transmit("FILE AUDIT71=AUDIT71.PUB") 'Change way of running A7100 after last upgrade to HP 99
                    AxR1winCtrl1.GetActiveSession.Transmit(CR)
                    AxR1winCtrl1.GetActiveSession.Transmit("FILE NA00=NA00.PUB")
                    AxR1winCtrl1.GetActiveSession.Transmit(CR)

                    Return "RUN " & PrgName.Substring(2)
                ElseIf Command = "A8430.PUB.AMS2000" Then
                    ' Val yields 0 for empty or non-numeric text, so a missing printer falls back
                    ' to PARM=99, while printer "7" gives RUN A8430.PUB.AMS2000;PARM=7.
                    If Val(Profiler.HPPrinter) > 0 Then
                        Return "RUN " & PrgName.Substring(2).Trim & ";PARM=" & Profiler.HPPrinter
                    Else
                        Return "RUN " & PrgName.Substring(2).Trim & ";PARM=99"
                    End If

                ElseIf Command = "LJPRNT.PUB.AMS2000" Then
                    If Val(Profiler.HPPrinterP) > 0 Then
                        ' Printer "3" produces RUN LJPRNT.PUB.AMS2000;INFO="LJ3,P". Without a
                        ' positive printer number, INFO becomes "NP,P".
                        Return "RUN LJPRNT.PUB.AMS2000;INFO=" & Chr(34) & "LJ" & Profiler.HPPrinterP & ",P" & Chr(34)
                    Else
                        Return "RUN LJPRNT.PUB.AMS2000;INFO=" & Chr(34) & "NP,P" & Chr(34)
                    End If
                ElseIf Command = "SYMENU.SYEX50.AMS2;LIB=P" Then 'Added 04-19-07 for change to Option group
                    ' This branch and the AP, GL and PR branches all send CHGROUP MCBA50 and CR,
                    ' wait on the host for two seconds, and return the same SYMENU run line.
                    AxR1winCtrl1.GetActiveSession.Transmit("CHGROUP MCBA50 ")
                    AxR1winCtrl1.GetActiveSession.Transmit(CR)
                    AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                    Return "RUN SYMENU.SYEX50.AMS2;LIB=P"
                ElseIf Command = "AP" Then
                    AxR1winCtrl1.GetActiveSession.Transmit("CHGROUP MCBA50 ")
                    AxR1winCtrl1.GetActiveSession.Transmit(CR)
                    AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                    Return "RUN SYMENU.SYEX50.AMS2;LIB=P"
                ElseIf Command = "GL" Then
                    AxR1winCtrl1.GetActiveSession.Transmit("CHGROUP MCBA50 ")
                    AxR1winCtrl1.GetActiveSession.Transmit(CR)
                    AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                    Return "RUN SYMENU.SYEX50.AMS2;LIB=P"
                ElseIf Command = "PR" Then
                    AxR1winCtrl1.GetActiveSession.Transmit("CHGROUP MCBA50 ")
                    AxR1winCtrl1.GetActiveSession.Transmit(CR)
                    AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                    Return "RUN SYMENU.SYEX50.AMS2;LIB=P"
                Else
                    ' Other P= programs run the untrimmed text after the prefix.
                    Return "RUN " & PrgName.Substring(2)
                End If
            Case "S="
                Return "STREAM " & PrgName.Substring(2)
            Case "C="
                ' C= returns the text after the prefix unchanged, so the code must already hold a
                ' complete host command.
                Return PrgName.Substring(2)
            Case "R="
                Return "RUN MCP.PUB.AMS2000"
            Case "M="
                AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                AxR1winCtrl1.GetActiveSession.Transmit("SETVAR HPCMEVENTLOG !HPCMEVENTLOG+1" & CR) 'Change way of running MCP after last upgrade to HP 99
                AxR1winCtrl1.GetActiveSession.waitforhosttrigger("00:00:02")
                ' After incrementing HPCMEVENTLOG on the host, this sets TEMPFILE to the
                ' concatenation of job type, job number and that counter, all as host variable
                ' references.
                AxR1winCtrl1.GetActiveSession.Transmit("SETVAR TEMPFILE " & Chr(34) & "!HPJOBTYPE" & Chr(34) & "+" & Chr(34) & "!HPJOBNUM" & Chr(34) & "+" & Chr(34) & "!HPCMEVENTLOG" & Chr(34) & CR)
                ' Substring(1) keeps the equals sign, so "M=ABC" becomes RUN
                ' MCP.PUB.AMS2000;INFO="M=ABC".
                Return "RUN MCP.PUB.AMS2000;INFO=" & Chr(34) & "M" & PrgName.Substring(1) & Chr(34)
            Case "Y="
            Case Else
                ' Any other code starting with R, such as "RX", also runs MCP.
                If PrgName.Substring(0, 1) = "R" Then
                Return "RUN MCP.PUB.AMS2000"
            End If
        End Select
    End Function

    ''' <summary>
    ''' Picks the hotspot XML for the current program and stores its file name in
    ''' HPHotsSpotFileName, then imports it into the session. SaveXMLFileforRefelection is called
    ''' with the base name, except when the file already exists in the startup folder.
    ''' </summary>
    Private Sub SetupHotSpotFile(ByVal Program As String)
        Dim progName() As String
        Dim filelist() As String


        With AxR1winCtrl1
            Select Case Program.Substring(0, 2)
                Case "P="
                    ' The base name is the part before the first dot, so "P=A2100.PUB.AMS2000"
                    ' gives "A2100".
                    progName = PrgName.Substring(2).Split(".")

                    ' Check for Program special settings
                    Select Case PrgName.Substring(2).Trim

                            ' AMS2000 Academy family 6 ( Inquiries ), part 1
                        Case "AINQ.PUB.AMS2000;PARM=1"
                            SaveXMLFileforRefelection("AINQ1")
                            HPHotsSpotFileName = "AINQ1.xml"
                            ' AMS2000 Academy family 6 ( Inquiries ), part 2
                        Case "AINQ.PUB.AMS2000;PARM=2"
                            SaveXMLFileforRefelection("AINQ2")
                            HPHotsSpotFileName = "AINQ2.xml"
                            ' AMS2000 Academy family 6 ( Inquiries ), part 3
                        Case "AINQ.PUB.AMS2000;PARM=3"
                            SaveXMLFileforRefelection("AINQ3")
                            HPHotsSpotFileName = "AINQ3.xml"
                            ' AMS2000 Academy family 6 ( Inquiries ), part 4
                        Case "AINQ.PUB.AMS2000;PARM=4"
                            SaveXMLFileforRefelection("AINQ4")
                            HPHotsSpotFileName = "AINQ4.xml"
                            ' AMS2000 Academy family 6 ( Inquiries ), part 5
                        Case "AINQ.PUB.AMS2000;PARM=5"
                            SaveXMLFileforRefelection("AINQ5")
                            HPHotsSpotFileName = "AINQ5.xml"
                            ' AMS2000 Academy family 6 ( Inquiries ), part 6
                        Case "AINQ.PUB.AMS2000;PARM=6"
                            SaveXMLFileforRefelection("AINQ6")
                            HPHotsSpotFileName = "AINQ6.xml"
                            ' AMS2000 Academy family 6 ( Inquiries ), part 7
                        Case "AINQ.PUB.AMS2000;PARM=7"
                            SaveXMLFileforRefelection("AINQ7")
                            HPHotsSpotFileName = "AINQ7.xml"
                        Case "I3080.PUB.AMS2000"
                            ' When the option check for 2213 returns True, the F10 variant is used
                            ' instead of I3080.xml.
                            If RBSSQL.CheckForAMS2Option(2213) = True Then
                                SaveXMLFileforRefelection("I3080F10")
                                HPHotsSpotFileName = "I3080F10.xml"
                            Else
                                SaveXMLFileforRefelection("I3080")
                                HPHotsSpotFileName = "I3080.xml"
                            End If

                        Case Else
                            ' Lookup order: a file already in the startup folder wins. Next comes
                            ' an embedded resource named "VelveTec.<name>.xml". Last is the generic
                            ' HP3000 file.
                            If File.Exists(Application.StartupPath & "\" & progName(0).Trim & ".xml") = True Then
                                HPHotsSpotFileName = progName(0).Trim & ".xml"
                            Else
                                filelist = Reflection.Assembly.GetExecutingAssembly.GetManifestResourceNames

                                ' FindXML takes the program from PrgName itself, so the resource
                                ' searched for is "VelveTec." plus the same base name.
                                If Not Array.Exists(filelist, AddressOf FindXML) Then
                                    SaveXMLFileforRefelection("HP3000")
                                    HPHotsSpotFileName = "HP3000.xml"
                                Else
                                    SaveXMLFileforRefelection(progName(0).Trim)
                                    HPHotsSpotFileName = progName(0).Trim & ".xml"
                                End If
                            End If


                    End Select
                ' S=, C=, R=, M= and R-prefixed codes all share the MCP hotspot file.
                Case "S="
                    SaveXMLFileforRefelection("MCP")
                    HPHotsSpotFileName = "MCP.xml"
                Case "C="
                    SaveXMLFileforRefelection("MCP")
                    HPHotsSpotFileName = "MCP.xml"
                Case "R="
                    SaveXMLFileforRefelection("MCP")
                    HPHotsSpotFileName = "MCP.xml"
                Case "M="
                    SaveXMLFileforRefelection("MCP")
                    HPHotsSpotFileName = "MCP.xml"
                ' For Y= and unmatched codes HPHotsSpotFileName is left unchanged, so the import
                ' below reloads the file chosen last time.
                Case "Y="
                Case Else
                    If PrgName.Substring(0, 1) = "R" Then
                    SaveXMLFileforRefelection("MCP")
                    HPHotsSpotFileName = "MCP.xml"
                End If

            End Select
        End With
        ' load the hotspot file for the current Mainframe screen
        Try
            ' The file is always loaded from the startup folder, the same place the existence
            ' check above looks.
            AxR1winCtrl1.GetActiveSession.ImportXML(Application.StartupPath & "\" & HPHotsSpotFileName)
        Catch ex As Exception
            ' Errors are reported in two message boxes and are not rethrown.
            MsgBox("There was a program opening the Programs HotSpotFile.Check the installation.", MsgBoxStyle.Critical, "No HotSpot File")
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Serves as the predicate for Array.Exists over the assembly's manifest resource names. It
    ''' reads the program from PrgName, so it only works while PrgName holds the P= code. Matching
    ''' is exact and case-sensitive after trimming the resource name; for example, A2100 matches
    ''' "VelveTec.A2100.xml".
    ''' </summary>
    Private Function FindXML(ByVal resourceName As String) As Boolean
        Dim progName() As String
        progName = PrgName.Substring(2).Split(".")
        If resourceName.Trim = "VelveTec." & progName(0).Trim & ".xml" Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Handles the grid's request to move the host cursor, after first giving the terminal control
    ''' focus. In block mode the whole string goes out at once. Otherwise the two named views send
    ''' it in two parts with a wait in between.
    ''' </summary>
    Private Sub UserControlInfoGrid_MoveReflectionCursor(ByVal WhichView As String, ByVal WhereToMove As String) Handles UserControlInfoGrid2.MoveReflectionCursor
        AxR1winCtrl1.Focus()
        If AxR1winCtrl1.GetActiveSession.blockmode = True Then
            AxR1winCtrl1.GetActiveSession.Transmit(WhereToMove)
        Else
            Select Case WhichView
                Case "GetFabricList"
                    ' WhereToMove must hold at least 12 characters here. For example,
                    ' "ABCDEFGH1234" sends "ABCDEFGH", waits with the "1.5" value for STD to
                    ' appear, then sends "1234". Anything past the twelfth character is dropped.
                    AxR1winCtrl1.GetActiveSession.Transmit(WhereToMove.Substring(0, 8))
                    AxR1winCtrl1.GetActiveSession.WaitForString("STD", "1.5")
                    AxR1winCtrl1.GetActiveSession.Transmit(WhereToMove.Substring(8, 4))
                Case "GetCostSheets"
                    AxR1winCtrl1.GetActiveSession.Transmit(WhereToMove.Substring(0, 8))
                    ' This uses the same split, but the screen text awaited is "(STD)".
                    AxR1winCtrl1.GetActiveSession.WaitForString("(STD)", "1.5")
                    AxR1winCtrl1.GetActiveSession.Transmit(WhereToMove.Substring(8, 4))
                Case Else
                    AxR1winCtrl1.GetActiveSession.Transmit(WhereToMove)
            End Select

        End If
    End Sub

    ' End of Reflection stuff

    Private Function SetupPanelInfo(ByVal tableKey As String) As String

        ' Maps a table key to a panel caption word, several of which carry a trailing space. Keys
        ' not listed reach End Function and return Nothing.
        Select Case tableKey
            Case "TABLE 01"
                Return "Ship Via"
            Case "TABLE 26"
                Return "Location"
            Case "TABLE 34"
                Return "Vendor"
            Case "TABLE FO"
                Return "Origin "
            Case "TABLE 96"
                Return "Season "
            Case "TABLE 95"
                Return "Division "
            Case "TABLE FT"
                Return "Type "
            Case "TABLE 25"
                Return "Group "
            Case "TABLE 98"
                Return "Content "
            Case "TABLE FW"
                Return "Care "
        End Select

    End Function
    ''' <summary>
    ''' Opens the info panel for WhatList, whose first "|"-separated field is the table key. For
    ''' example, "TABLE 34|..." gives the caption "Vendor TABLE 34".
    ''' </summary>
    Private Sub LoadPanelInfo(ByVal WhatList As String)
        Dim args() As String

        args = WhatList.Split("|")

        ' The grid receives the program and the full list string before its own LoadPanelInfo
        ' runs.
        UserControlInfoGrid2.ProgramName = PrgName
        UserControlInfoGrid2.WhatToList = WhatList

        uiPanelInfo.Closed = False
        ' DoEvents lets the panel's reopening be processed before the grid load starts.
        Application.DoEvents()

        ' The grid is hidden while it loads and shown again afterwards.
        UserControlInfoGrid2.Visible = False
        UserControlInfoGrid2.LoadPanelInfo()
        UserControlInfoGrid2.Visible = True

        uiPanelInfo.Focus()
        uiPanelInfo.Visible = True
        ' Nothing concatenates as empty text, so an unknown key yields " TABLE XX" with a leading
        ' space. Captions with a trailing space show two spaces before the key.
        uiPanelInfo.Text = SetupPanelInfo(args(0)) & " " & args(0)

    End Sub

End Class
