' Declares the fields of a dashboard-style user control: docking panels, a tab control with four
' pages, seven Janus grids, a chart, a day schedule, three explorer-bar groups each holding a
' grid, radio buttons, a progress bar, two timers and a background worker. Most data views get a
' DataSet field paired with a String table-name field. Four Boolean flags start False. The control
' exposes two public events. Its constructor only calls InitializeComponent, and Dispose releases
' the component container before handing off to the base class.
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI
Imports ZenvoMex
Partial Public Class UCToday : Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Container that Dispose releases when disposing is True; it stays Nothing if nothing was ever
    ''' added to it, which is why Dispose checks for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and Friend
    ''' lets other code in the same assembly reach them directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelChart As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelChartContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents GridEXStatus As Janus.Windows.GridEX.GridEX
    Friend WithEvents Chart2 As Dundas.Charting.WinControl.Chart
    Friend WithEvents uiPanelRight As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelRightContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiTabControl As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPageSummary As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPageDay As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPageCustomer As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPageDetail As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents ScheduleDay As Janus.Windows.Schedule.Schedule
    Friend WithEvents GridEXYear As Janus.Windows.GridEX.GridEX
    Friend WithEvents GridEXOrders As Janus.Windows.GridEX.GridEX
    Friend WithEvents GridEXCustomers As Janus.Windows.GridEX.GridEX
    Friend WithEvents ExplorerBar1 As Janus.Windows.ExplorerBar.ExplorerBar
    Friend WithEvents grpTopTenSlsm As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Friend WithEvents GridEXTopSlsm As Janus.Windows.GridEX.GridEX
    Friend WithEvents GroupTopTenCustomer As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Friend WithEvents GridEXTopCustomer As Janus.Windows.GridEX.GridEX
    Friend WithEvents GroupTopTenStyles As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Friend WithEvents GridEXTopStyles As Janus.Windows.GridEX.GridEX
    Friend WithEvents rbtnDollars As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnUnits As System.Windows.Forms.RadioButton
    Friend WithEvents UiGroupBox_ToCancel As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiButton_ViewChart As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents rdbtn_INV_CxDate As System.Windows.Forms.RadioButton
    Friend WithEvents rdbtn_INV_DateINV As System.Windows.Forms.RadioButton
    Friend WithEvents UiProgressBar1 As Janus.Windows.EditControls.UIProgressBar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorkerStatusClick As System.ComponentModel.BackgroundWorker
    Friend WithEvents ImageListChart As System.Windows.Forms.ImageList

    ''' <summary>
    ''' Holds a reference to a separate thread, so any work it does runs off the UI thread and must
    ''' not touch these controls directly.
    ''' </summary>
    Private CmpSQLThread As System.Threading.Thread

    Private PROFILE As New Profiler
    Private MonthChartSELECTION As String      'WHICH CHART TAB TO SHOW
    Private MonthChartDateSelect As String      'WHICH CHART TAB TO SHOW
    Private ChartRot As Integer

    ''' <summary>
    ''' Each DataSet below pairs with the String field of the matching name further down, such as
    ''' DTSMonthChart with TableMonthChart.
    ''' </summary>
    Private DTSMonthChart As DataSet
    Private DTSDayCalendar As DataSet
    Private DTSCustomers As DataSet
    Private DTSOrdersHeader As DataSet
    Private DTSOrdersDetail As DataSet
    Private DTSSizes As DataSet

    Private TableMonthChart As String
    Private TableDayCalendar As String
    Private TableCustomers As String
    Private TableOrdersHeader As String
    Private tableOrdersDetail As String

    Private DTSAllYears As DataSet
    Private TableAllYear As String
    Private TableSizes As String

    Private DTSTopSlsm As DataSet
    Private TableTopSlsm As String
    Private DTSTopStyle As DataSet
    Private TableTopStyle As String
    Private DTSTopCustomer As DataSet
    Private TableTopCustomer As String

    Private Status As String                  'WHAT STATUS TO SHOW
    Private SLSM As String                    'WHAT STATUS TO SHOW

    ''' <summary>
    ''' VB declares the upper bound here, so this array has five elements, indexed 0 through 4.
    ''' </summary>
    Private LblInfoString(4) As String

    Private dtsmonth As New DataSet

    ''' <summary>
    ''' Boolean fields default to False, so each flag reads False until code sets it after
    ''' construction.
    ''' </summary>
    Private RanSummary As Boolean
    Private RanCalendar As Boolean
    Private RanOrders As Boolean
    Private RanDetail As Boolean

    Public Event YEARSFILLED As YEARSFILLEDEventHandler
    Public Event ViewCHartClicked As ViewCHartClickedEventHandler

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, managed objects such as the component container are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not the container was disposed, so the control's own
        ' handle and resources are always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
