' Stand-in for a Reflection1 terminal session, written for this project: an 80x24 screen in memory
' that shows what the program transmits and answers screen reads from it. There is no HP3000: a
' line sent with CR goes to a stand-in host that writes back HostAnswers' text (or a host file's)
' for it, and ends the program (END OF PROGRAM) on EXIT or BYE; HostWrite puts host text on the screen.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

Namespace Reflection1

    Public Class Session
        Public Const Rows As Integer = 24, Cols As Integer = 80

        ''' <summary>Text the stand-in host writes back after a line that starts with the key.</summary>
        Public Shared ReadOnly HostAnswers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>Folder of the host's files, which WRQReceiveFile downloads.</summary>
        Public Shared HostFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HP3000")
        ''' <summary>Every Transmit text and terminal key ("&lt;name&gt;") sent, in order.</summary>
        Public ReadOnly Sent As New List(Of String)

        Private ReadOnly owner As ReflectionStandIn.R1winTerminal
        Private ReadOnly sync As New Object
        Private memory As New List(Of Char())
        Private row, col As Integer
        Private ReadOnly inputLine As New StringBuilder
        Private ReadOnly rules As New List(Of Tuple(Of Integer, String, Object)) ' event, text, key
        Private ReadOnly colors As New Dictionary(Of Integer, Color)

        Friend Sub New(owner As ReflectionStandIn.R1winTerminal)
            Me.owner = owner
            Clear()
        End Sub

        Public Property Connected As Boolean
        Public Property ConnectionType As String = ""
        Public Property ConnectionSettings As String = ""
        Public Property ProcessDataComm As Boolean = True
        Public Property CapsLockMode As Boolean
        Public Property AutoLinefeed As Boolean
        Public Property BlockMode As Boolean
        Public Property DisplayMemoryBlocks As Integer = 20
        Public Property TransferLoggingEnabled As Boolean
        Public Property TransferStatusWindow As Boolean
        Public Property UseHostRecordSeparator As Boolean
        Public Property WRQHostRecordSize As Integer
        Public Property ShowToolbar As Boolean
        Public Property ShowVerticalScrollBar As Boolean
        Public Property ShowTerminalFrame As Boolean
        Public Property DestructiveBackspace As Boolean
        Public Property CursorShape As Integer
        Public Property CursorBlink As Boolean
        Public Property ColorCursor As Boolean

        Public Property ShowStatusBar As Boolean
            Get
                Return owner.StatusVisible
            End Get
            Set(value As Boolean)
                owner.StatusVisible = value
            End Set
        End Property

        Public Property StatusBar As String
            Get
                Return owner.StatusText
            End Get
            Set(value As String)
                owner.StatusText = value
            End Set
        End Property

        Public Sub Connect()
            Dim host = Regex.Replace(ConnectionSettings, "^\s*Host\s+", "", RegexOptions.IgnoreCase).Trim()
            If host = "" Then Throw New InvalidOperationException("No host named in ConnectionSettings.")
            Connected = True
            HostWrite("Connected to " & host & " (" & ConnectionType & ", stand-in: no host)" & vbCrLf)
        End Sub

        Public Sub Disconnect()
            Connected = False
            HostWrite(vbCrLf & "Disconnected" & vbCrLf)
        End Sub

        ''' <summary>The stand-in host answers at once, so there is nothing to wait for.</summary>
        Public Function WaitForHostTrigger(Optional timeout As Object = Nothing) As Boolean
            Return True
        End Function

        Public Function WaitForString(text As String, Optional timeout As Object = Nothing, Optional options As Object = Nothing) As Boolean
            Return ScreenTextLocked().Contains(text)
        End Function

        Public Sub Transmit(text As String)
            Record(text)
            PutText(text, True)
        End Sub

        Public Sub TransmitTerminalKey(key As Object)
            Dim k = CInt(key)
            Record("<" & If([Enum].IsDefined(GetType(TerminalKeys), k), [Enum].GetName(GetType(TerminalKeys), k), "key " & k) & ">")
            If k = TerminalKeys.Enter OrElse k = TerminalKeys.rcHpEnterKey Then PutText(vbCr, True)
        End Sub

        ''' <summary>A key the user pressed: sent, then the event rules set for that key run.</summary>
        Friend Sub UserKey(key As TerminalKeys)
            TransmitTerminalKey(key)
            For Each r In RulesNow()
                If r.Item3 IsNot Nothing AndAlso CInt(r.Item3) = key Then owner.RaiseReflectionEvent(r.Item1, "")
            Next
        End Sub

        Friend Sub UserText(text As String)
            Transmit(If(CapsLockMode, text.ToUpperInvariant(), text))
        End Sub

        ''' <summary>Text from the host: shown on the screen, then the text event rules run.</summary>
        Public Sub HostWrite(text As String)
            PutText(text, False)
            For Each r In RulesNow()
                If r.Item2 IsNot Nothing AndAlso text.Contains(r.Item2) Then owner.RaiseReflectionEvent(r.Item1, r.Item2)
            Next
        End Sub

        Public Function GetText(startRow As Integer, startColumn As Integer, endRow As Integer, endColumn As Integer, Optional options As Object = Nothing) As String
            Dim sb As New StringBuilder
            SyncLock sync
                For r = Math.Max(0, startRow) To Math.Min(Rows - 1, endRow)
                    If r > startRow Then sb.Append(vbCrLf)
                    Dim c0 = Math.Max(0, If(r = startRow, startColumn, 0)), c1 = Math.Min(Cols - 1, If(r = endRow, endColumn, Cols - 1))
                    If c1 >= c0 Then sb.Append(ScreenLine(r), c0, c1 - c0 + 1)
                Next
            End SyncLock
            Return sb.ToString()
        End Function

        Public Sub Clear(Optional what As Object = Nothing)
            SyncLock sync
                memory = New List(Of Char())
                For i = 1 To Rows
                    memory.Add(New String(" "c, Cols).ToCharArray())
                Next
                row = 0 : col = 0
                inputLine.Clear()
            End SyncLock
            owner.ShowScreen()
        End Sub

        Public Sub ClearEvents()
            SyncLock sync
                rules.Clear()
            End SyncLock
        End Sub

        ''' <summary>Adds an event rule: its action "session.RaiseControlEvent N,..." raises the
        ''' control's OnReflectionEvent N when the host writes the rule's text (a String argument)
        ''' or the user presses its key (a TerminalKeys argument).</summary>
        Public Sub OnEvent(eventNumber As Integer, eventType As Object, Optional eventData As Object = Nothing,
                           Optional action As String = "", Optional actionType As Object = Nothing, Optional options As Object = Nothing,
                           Optional arg7 As Object = Nothing, Optional arg8 As Object = Nothing, Optional arg9 As Object = Nothing,
                           Optional arg10 As Object = Nothing)
            Dim m = Regex.Match(If(action, ""), "RaiseControlEvent\s+(\d+)", RegexOptions.IgnoreCase)
            If Not m.Success Then Return
            Dim text As String = Nothing, key As Object = Nothing
            For Each a In New Object() {eventData, actionType, options, arg7, arg8, arg9, arg10}
                If TypeOf a Is String Then text = CStr(a)
                If TypeOf a Is TerminalKeys Then key = a
            Next
            SyncLock sync
                rules.Add(Tuple.Create(CInt(m.Groups(1).Value), text, key))
            End SyncLock
        End Sub

        ''' <summary>Loads a hotspot file (it must exist and be XML); hotspots are not shown.</summary>
        Public Sub ImportXML(fileName As String)
            If Not File.Exists(fileName) Then Throw New FileNotFoundException("Hotspot file not found: " & fileName, fileName)
            Call New XmlDocument().Load(fileName)
        End Sub

        Public Sub SetColorRGB(index As Integer, red As Integer, green As Integer, blue As Integer)
            colors(index) = Color.FromArgb(red, green, blue)
        End Sub

        Public Sub SetColorMap(attribute As Integer, foreground As Integer, background As Integer)
            If attribute = Constants.reAttributeNormal AndAlso colors.ContainsKey(foreground) AndAlso colors.ContainsKey(background) Then
                owner.SetScreenColors(colors(foreground), colors(background))
            End If
        End Sub

        ''' <summary>Writes the display memory as XML, one TEXT element per line: the LINE, then its
        ''' blank-separated fields W1, W2, ...</summary>
        Public Sub SaveDisplayMemory(fileName As String, Optional options As Object = Nothing, Optional size As Object = Nothing)
            Dim doc As New XmlDocument
            Dim root = doc.AppendChild(doc.CreateElement("DisplayMemory"))
            SyncLock sync
                For Each line In memory
                    Dim text = root.AppendChild(doc.CreateElement("TEXT"))
                    text.AppendChild(doc.CreateElement("LINE")).InnerText = New String(line)
                    Dim words = New String(line).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                    For w = 0 To words.Length - 1
                        text.AppendChild(doc.CreateElement("W" & (w + 1))).InnerText = words(w)
                    Next
                Next
            End SyncLock
            doc.Save(fileName)
        End Sub

        ''' <summary>Downloads a host file ("./" dropped) from HostFolder.</summary>
        Public Sub WRQReceiveFile(localFile As String, hostFile As String, Optional transferType As Object = Nothing, Optional flags As Object = Nothing)
            Dim name = Regex.Replace(hostFile.Trim(), "^\./", "")
            Dim source = Path.Combine(HostFolder, name)
            If Not File.Exists(source) Then Throw New FileNotFoundException("Host file not found: " & name, source)
            File.Copy(source, localFile, True)
            owner.LogSent("(received " & name & ")")
        End Sub

        ' --- the screen ---

        Private Sub Record(text As String)
            SyncLock sync
                Sent.Add(text)
            End SyncLock
            owner.LogSent(text)
        End Sub

        Private Function RulesNow() As List(Of Tuple(Of Integer, String, Object))
            SyncLock sync
                Return New List(Of Tuple(Of Integer, String, Object))(rules)
            End SyncLock
        End Function

        Private Function ScreenLine(r As Integer) As Char()
            Return memory(memory.Count - Rows + r)
        End Function

        Friend Function ScreenTextLocked() As String
            Dim lines As New List(Of String)
            SyncLock sync
                For r = 0 To Rows - 1
                    lines.Add(New String(ScreenLine(r)).TrimEnd())
                Next
            End SyncLock
            Return String.Join(vbCrLf, lines)
        End Function

        Private Sub NewLine()
            col = 0
            If row < Rows - 1 Then row += 1 Else memory.Add(New String(" "c, Cols).ToCharArray())
        End Sub

        ''' <summary>Puts text on the screen at the cursor. Text from the terminal collects in the
        ''' input line, which the host receives at CR. HP cursor addressing (ESC &amp;a#c#R) moves
        ''' the cursor; other escape sequences are dropped.</summary>
        Private Sub PutText(text As String, fromTerminal As Boolean)
            Dim received As New List(Of String)
            SyncLock sync
                Dim i = 0
                While i < text.Length
                    Dim ch = text(i)
                    i += 1
                    Select Case ch
                        Case ChrW(27)
                            Dim m = Regex.Match(text.Substring(i), "^&([a-z])((?:[+-]?\d*[a-z])*[+-]?\d*[A-Z@])|^.", RegexOptions.Singleline)
                            If m.Groups(1).Value = "a" Then
                                For Each p As Match In Regex.Matches(m.Groups(2).Value, "(\d+)([a-zA-Z])")
                                    Dim n = CInt(p.Groups(1).Value)
                                    If Char.ToLower(p.Groups(2).Value(0)) = "c"c Then col = Math.Min(n, Cols - 1) Else row = Math.Min(n, Rows - 1)
                                Next
                            End If
                            i += m.Length
                        Case vbCr(0)
                            If fromTerminal Then
                                received.Add(inputLine.ToString())
                                inputLine.Clear()
                                NewLine()
                            Else
                                col = 0
                            End If
                        Case vbLf(0)
                            Dim c = col
                            NewLine()
                            col = c
                        Case vbBack(0)
                            If col > 0 Then col -= 1
                            If fromTerminal AndAlso inputLine.Length > 0 Then inputLine.Length -= 1
                        Case Is >= " "c
                            If col >= Cols Then NewLine()
                            ScreenLine(row)(col) = ch
                            col += 1
                            If fromTerminal Then inputLine.Append(ch)
                    End Select
                End While
            End SyncLock
            owner.ShowScreen()
            For Each line In received
                HostReceives(line.Trim())
            Next
        End Sub

        ''' <summary>The stand-in host: answers from HostAnswers, else from the host file named by the
        ''' line's first word and ".txt" in HostFolder; ends the program on EXIT or BYE.</summary>
        Private Sub HostReceives(line As String)
            Dim key = ""
            For Each k In HostAnswers.Keys
                If line.StartsWith(k, StringComparison.OrdinalIgnoreCase) AndAlso k.Length > key.Length Then key = k
            Next
            Dim answerFile = Path.Combine(HostFolder, line.Split(" "c)(0) & ".txt")
            If key <> "" Then
                HostWrite(HostAnswers(key))
            ElseIf line <> "" AndAlso File.Exists(answerFile) Then
                HostWrite(Regex.Replace(File.ReadAllText(answerFile), "\r?\n", vbCrLf))
            End If
            If line.Equals("EXIT", StringComparison.OrdinalIgnoreCase) OrElse line.Equals("BYE", StringComparison.OrdinalIgnoreCase) Then
                HostWrite("END OF PROGRAM" & vbCrLf)
            End If
        End Sub

    End Class

End Namespace
