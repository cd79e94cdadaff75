' Stand-in for the Reflection terminal ActiveX control (R1winCtrl), written for this project: a text
' screen that shows the session's 80x24 screen, a list of what the program sent, and a status line.
' The wrapper AxR1AXCTRLLib.AxR1winCtrl creates it by its ProgId and reaches it through IR1winCtrl.
Imports System.Runtime.InteropServices
Imports System.Threading
Imports R1AXCTRLLib

Namespace ReflectionStandIn

    <ProgId("R1AXCTRL.R1winCtrl"), ComVisible(True)>
    Public Class R1winTerminal
        Inherits UserControl
        Implements R1AXCTRLLib.R1winCtrl

        Private ReadOnly screen As New TextBox
        Private ReadOnly sentList As New ListBox
        Private ReadOnly status As New Label
        Private ReadOnly session As Reflection1.Session

        Public Event OnReflectionEvent As _R1winEvents_OnReflectionEventEventHandler Implements _R1winEvents_Event.OnReflectionEvent

        Public Sub New()
            screen.Multiline = True
            screen.ReadOnly = True
            screen.WordWrap = False
            screen.Font = New Font(FontFamily.GenericMonospace, 10)
            screen.BackColor = Color.Black
            screen.ForeColor = Color.LightGreen
            screen.Dock = DockStyle.Fill
            sentList.Dock = DockStyle.Right
            sentList.Width = 220
            sentList.IntegralHeight = False
            status.Dock = DockStyle.Bottom
            status.Height = 18
            Controls.Add(screen)
            Controls.Add(sentList)
            Controls.Add(status)
            AddHandler screen.KeyDown, AddressOf ScreenKeyDown
            AddHandler screen.KeyPress, AddressOf ScreenKeyPress
            session = New Reflection1.Session(Me)
        End Sub

        ''' <summary>The session shown in this control.</summary>
        Public ReadOnly Property Session1 As Reflection1.Session
            Get
                Return session
            End Get
        End Property

        Public Function GetActiveSession() As Object Implements IR1winCtrl.GetActiveSession
            Return session
        End Function

        ''' <summary>
        ''' Unlike the Reflection control, which runs the named macro, this stub runs none and
        ''' throws NotSupportedException for any name.
        ''' </summary>
        Public Sub RunMacro(MacroName As String, Optional MacroData As Object = Nothing) Implements IR1winCtrl.RunMacro
            Throw New NotSupportedException("The Reflection stand-in has no macros: " & MacroName)
        End Sub

        ''' <summary>
        ''' Unlike the Reflection control, which carries out the given commands, this stub throws
        ''' NotSupportedException for any command string.
        ''' </summary>
        Public Sub Command(Commands As String) Implements IR1winCtrl.Command
            Throw New NotSupportedException("The Reflection stand-in runs no commands: " & Commands)
        End Sub

        Public Sub SetFocus() Implements IR1winCtrl.SetFocus
            UI(Sub() screen.Focus())
        End Sub

        ''' <summary>Raises OnReflectionEvent through the message loop when the window exists, as an
        ''' ActiveX event arrives; else at once.</summary>
        Public Sub RaiseReflectionEvent(lParam1 As Integer, bstrParam2 As String) Implements IR1winCtrl.RaiseReflectionEvent
            If IsDisposed Then Return
            If IsHandleCreated Then
                BeginInvoke(New Action(Sub() RaiseEvent OnReflectionEvent(lParam1, bstrParam2)))
            Else
                RaiseEvent OnReflectionEvent(lParam1, bstrParam2)
            End If
        End Sub

        Public Sub EscapeKeyPressed() Implements IR1winCtrl.EscapeKeyPressed
        End Sub

        Public Sub _SaveSettings(ByRef Filename As String) Implements IR1winCtrl._SaveSettings
        End Sub

        Public Sub _LoadSettingsFile() Implements IR1winCtrl._LoadSettingsFile
        End Sub

        Public Sub _ViewSettings(lhwndParent As Integer) Implements IR1winCtrl._ViewSettings
        End Sub

        ' --- display, called by the session from any thread ---

        ' The thread that made the control, and its message loop, which runs work from other threads.
        Private ReadOnly uiThread As Thread = Thread.CurrentThread
        Private ReadOnly uiContext As SynchronizationContext = SynchronizationContext.Current

        Private Sub UI(work As Action)
            If IsDisposed OrElse Disposing Then Return
            If Thread.CurrentThread Is uiThread Then work() Else uiContext.Post(Sub(state) work(), Nothing)
        End Sub

        ''' <summary>Shows the session's screen as it is when this runs.</summary>
        Friend Sub ShowScreen()
            If session Is Nothing Then Return ' while the session is being made
            UI(Sub()
                   screen.Text = session.ScreenTextLocked()
                   screen.SelectionStart = screen.TextLength
               End Sub)
        End Sub

        Friend Sub LogSent(text As String)
            UI(Sub()
                   sentList.Items.Add(text.Replace(vbCr, "<CR>").Replace(ChrW(27), "<ESC>"))
                   sentList.TopIndex = sentList.Items.Count - 1
               End Sub)
        End Sub

        Friend Sub SetScreenColors(fore As Color, back As Color)
            UI(Sub()
                   screen.ForeColor = fore
                   screen.BackColor = back
               End Sub)
        End Sub

        Private statusValue As String = ""
        Friend Property StatusText As String
            Get
                Return statusValue
            End Get
            Set(value As String)
                statusValue = value
                UI(Sub() status.Text = value)
            End Set
        End Property

        Private statusShown As Boolean = True
        Friend Property StatusVisible As Boolean
            Get
                Return statusShown
            End Get
            Set(value As Boolean)
                statusShown = value
                UI(Sub() status.Visible = value)
            End Set
        End Property

        ' --- the keyboard: typed text and keys go to the session as the user's ---

        Private Sub ScreenKeyDown(sender As Object, e As KeyEventArgs)
            Dim key As Reflection1.TerminalKeys
            Select Case e.KeyCode
                Case Keys.Enter : key = Reflection1.TerminalKeys.rcHpEnterKey
                Case Keys.F6 : key = Reflection1.TerminalKeys.rcHpF6Key
                Case Keys.F7 : key = Reflection1.TerminalKeys.TermKeyF7
                Case Keys.F8 : key = Reflection1.TerminalKeys.rcHpF8Key
                Case Keys.F11 : key = Reflection1.TerminalKeys.F11
                Case Keys.F12 : key = Reflection1.TerminalKeys.F12
                Case Keys.Down : key = Reflection1.TerminalKeys.Down
                Case Else : Return
            End Select
            e.Handled = True
            e.SuppressKeyPress = True
            session.UserKey(key)
        End Sub

        Private Sub ScreenKeyPress(sender As Object, e As KeyPressEventArgs)
            e.Handled = True
            If e.KeyChar >= " "c OrElse e.KeyChar = vbBack Then session.UserText(e.KeyChar)
        End Sub

    End Class

End Namespace
