' Hosts the A6150F011 material control in a window with a status bar, a task panel and an info
' lookup panel. On load it sets the title and status text, closes the info panel and loads data
' for the material and location set through the two properties. When the control asks for a
' lookup, the info grid lists the requested items. A double-click on a row either reloads the
' control with a chosen fabric or writes the value into the control that asked. The form widens or
' narrows as the info panel opens or closes.
Imports Janus.Windows.GridEX
Imports UCMCP.Win
Imports SyleVio.Windows
Public Class VBFORM
    Dim LookupControl As Object
    Dim FabLoc As String = "  "


    Dim Material As String = " "

    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(My.Forms.VBFORM)
    End Sub
    Public Sub New()
        InitializeComponent()
        ' The material control reports its Save progress in this window's status bar.
        A6150F011.UiStatusBar1 = UiStatusBar1
    End Sub
    Public WriteOnly Property MaterialID() As String
        Set(ByVal Value As String)
            ' Blank or whitespace-only values are ignored, so the previous material ID stays.
            If Value.Trim > "" Then
                Material = Value
            End If
        End Set
    End Property
    Public WriteOnly Property MaterialLocation() As String
        Set(ByVal Value As String)
            FabLoc = Value
        End Set
    End Property
    Private Sub vbform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = ZenvoMex.Profiler.CurrentCatalog.Trim & "-" & My.Settings.Title.Trim
        UiStatusBar1.Panels(2).Text = "Welcome " & ZenvoMex.Profiler.FullName
        UiStatusBar1.Panels(1).Text = My.Settings.Title.Trim & ZenvoMex.Profiler.CurrentCompany.Trim & "-" & ZenvoMex.Profiler.CompanyName.Trim
        KeyPreview = True
        uiPanelInfo.Closed = True

        ' The two properties must be set before the form loads, because their values are read only
        ' here.
        A6150F011.GetData(Material, FabLoc)

    End Sub
    Protected Sub EnableTaskTab()
        Me.uiPanelTask.Enabled = True
    End Sub
    Private Sub GetTasks()
        'Tasks
        TaskGrid1.ProjectName = My.Application.Info.AssemblyName
        AddHandler TaskGrid1.TasksRetrieved, AddressOf EnableTaskTab
        TaskGrid1.GetTasks()
    End Sub

    Private Sub InfowinClick(ByVal Obj As Object, ByVal WhatToView As String, ByVal Title As String) Handles A6150F011.InfowinClick
        ' Kept so that a later double-click can write the chosen value into this control's Text.
        LookupControl = Obj
        Me.uiPanelInfo.Text = Title
        UserControlInfoGrid2.ProgramName = My.Application.Info.AssemblyName & ".NET"
        UserControlInfoGrid2.WhatToList = WhatToView
        UserControlInfoGrid2.LoadPanelInfo()
        uiPanelInfo.Closed = False
    End Sub

    Private Sub UserControlInfoGrid2_GridDoubleClick(ByVal Gridvalues As String) Handles UserControlInfoGrid2.GridDoubleClick
        Try
            Select Case UserControlInfoGrid2.WhatToList
                ' A fabric pick reloads the material with a blank location instead of filling a
                ' field.
                Case "GetFabricList|0|0|0" : A6150F011.GetData(Gridvalues, "  ")
                Case Else : LookupControl.text = Gridvalues
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Grid DoubleClick error")
        End Try
    End Sub

    Private Sub uiPanelInfo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiPanelInfo.VisibleChanged
        ' The width changes by the grid's width, using Closed as it stands after the change.
        Select Case uiPanelInfo.Closed
            Case False
                Me.Width += UserControlInfoGrid2.Width
            Case True
                Me.Width -= UserControlInfoGrid2.Width
        End Select
    End Sub
End Class
