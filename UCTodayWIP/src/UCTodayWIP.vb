' Declares a Windows Forms user control's child controls (Janus grids, docking panels, tabs, a
' schedule, month and year combos, radio buttons, check boxes and a Dundas chart), along with
' DataSet fields, string fields, a thread field and two public events. The constructor builds the
' base control first and then calls InitializeComponent. Dispose releases the components container
' only on an explicit dispose, and always hands off to the base class.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports SyleVio
Imports Janus.Windows.GridEX
Imports System.Collections.Generic
Imports System.Threading

Partial Public Class UCTodayWIP
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses bind to their events. Friend makes
    ''' them reachable anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GridEXStatus As Janus.Windows.GridEX.GridEX
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelChart As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelChartContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents Chart2 As Dundas.Charting.WinControl.Chart
    Friend WithEvents uiPanelRight As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelRightContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiTabControl As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPageSummary As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPageDay As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPageCustomer As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPageDetail As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents mcmbMonth As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents mcmbYear As Janus.Windows.GridEX.EditControls.MultiColumnCombo
    Friend WithEvents btnRecalc As System.Windows.Forms.Button
    Friend WithEvents LabelYear As System.Windows.Forms.Label
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ckbox_returns As System.Windows.Forms.CheckBox
    Friend WithEvents ckbox_cancel As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnDollars As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnUnits As System.Windows.Forms.RadioButton
    Friend WithEvents ExplorerBar1 As Janus.Windows.ExplorerBar.ExplorerBar
    Friend WithEvents grpTopTenSlsm As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Friend WithEvents GridEXTopSlsm As Janus.Windows.GridEX.GridEX
    Friend WithEvents GroupTopTenCustomer As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Friend WithEvents GridEXTopCustomer As Janus.Windows.GridEX.GridEX
    Friend WithEvents GroupTopTenStyles As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Friend WithEvents GridEXTopStyles As Janus.Windows.GridEX.GridEX
    Friend WithEvents GridEXYear As Janus.Windows.GridEX.GridEX
    Friend WithEvents ScheduleDay As Janus.Windows.Schedule.Schedule
    Friend WithEvents GridEXCustomers As Janus.Windows.GridEX.GridEX
    Friend WithEvents ImageListChart As System.Windows.Forms.ImageList
    Friend WithEvents GridEXOrders As Janus.Windows.GridEX.GridEX

    ''' <summary>
    ''' Only the thread reference is declared here; nothing in this code starts it.
    ''' </summary>
    Dim CmpSQLThread As System.Threading.Thread
    Dim MonthChartSELECTION As String
    Dim MonthChartDateSelect As String
    Dim ChartRot As Integer

#Region "Dataset Declarations"
    ''' <summary>
    ''' Reference-type fields such as these DataSets start as Nothing. Any code that reads them
    ''' before assigning them would get a NullReferenceException.
    ''' </summary>
    Dim DTSMonthChart As DataSet
    Dim DTSDayCalendar As DataSet
    Dim DTSCustomers As DataSet
    Dim DTSOrdersHeader As DataSet
    Dim DTSOrdersDetail As DataSet
    Dim DTSSizes As DataSet
#End Region
#Region "Table declarations"
    ''' <summary>
    ''' These string fields also start as Nothing, not as an empty string, until they are assigned.
    ''' </summary>
    Dim TableMonthChart As String
    Dim TableDayCalendar As String
    Dim TableCustomers As String
    Dim TableOrdersHeader As String
    Dim tableOrdersDetail As String
#End Region
    Dim DTSAllYears As DataSet
    Dim TableAllYear As String
    Dim TableSizes As String
    Dim DTSTopSlsm As DataSet
    Dim TableTopSlsm As String
    Dim DTSTopStyle As DataSet
    Dim TableTopStyle As String
    Dim DTSTopCustomer As DataSet
    Dim TableTopCustomer As String
    Dim Status As String
    Dim SLSM As String
    ''' <summary>
    ''' In Visual Basic the bound is the upper index, so this array has five slots, indexed 0
    ''' through 4.
    ''' </summary>
    Dim LblInfoString(4) As String
    ''' <summary>
    ''' RaiseEvent on an event with no subscribers does nothing, so the control can raise these
    ''' events even when no form listens.
    ''' </summary>
    Public Event YEARSFILLED As YEARSFILLEDEventHandler
    Public Event ViewChartClicked As ViewChartClickedEventHandler

    ''' <summary>
    ''' The base UserControl constructor must run before InitializeComponent, which adds the child
    ''' controls to it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, and managed objects may
        ' already be finalized, so they are touched only on an explicit Dispose.
        If disposing Then
            ' The container can be Nothing if no designer component needed one, so it is checked
            ' before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs on both paths, so the control's own handle and resources are
        ' released even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

End Class
