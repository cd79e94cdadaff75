Partial Class ReflectionUserControl
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelGroupMain As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiTabMain As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiTabMainContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiTabTasks As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiTabTasksContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelInfo As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelInfoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents AxR1winCtrl1 As AxR1AXCTRLLib.AxR1winCtrl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents UiContextMenu1 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandExit As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandExit1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents TaskGrid1 As AltaTec.TaskGrid
    Friend WithEvents UserControlInfoGrid2 As InfoWin.UserControlInfoGrid
    Friend WithEvents uiPanelPhoto As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelPhotoContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents Photos1 As LANREROPhoto.Photos
    Friend WithEvents uiPanelDocs As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelDocsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtKeyItem1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtKeyItem2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtKeyItem3 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiButtonReport As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblKeyItem1 As System.Windows.Forms.Label
    Friend WithEvents lblKeyItem2 As System.Windows.Forms.Label
    Friend WithEvents lblKeyItem3 As System.Windows.Forms.Label
    Friend WithEvents UiStatusBar1 As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPicKeyItem3 As System.Windows.Forms.Label
    Friend WithEvents lblPicKeyItem2 As System.Windows.Forms.Label
    Friend WithEvents lblPicKeyItem1 As System.Windows.Forms.Label
    Friend WithEvents UiButtonPicture As Janus.Windows.EditControls.UIButton
    Friend WithEvents txtPicKeyItem3 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtPicKeyItem2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtPicKeyItem1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents uiPanelNotes As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelNotesContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UiButton1 As Janus.Windows.EditControls.UIButton
    Friend WithEvents txt_Notes As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents lblNoteItem3 As System.Windows.Forms.Label
    Friend WithEvents lblNoteItem2 As System.Windows.Forms.Label
    Friend WithEvents lblNoteItem1 As System.Windows.Forms.Label
    Friend WithEvents txtNoteItem3 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents txtNoteItem2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents AMS2_STYLES_NETBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AMS2_STYLES_NETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StyleNotesDataSet As Global.VelveTec.StyleNotesDataSet
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AMS2_STYLES_NETBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AMS2_STYLES_NETTableAdapter As Global.VelveTec.StyleNotesDataSetTableAdapters.AMS2_STYLES_NETTableAdapter
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerRPT As System.ComponentModel.BackgroundWorker
    Friend WithEvents UiProgressBar1 As Janus.Windows.EditControls.UIProgressBar
    Friend WithEvents txtNoteItem1 As Janus.Windows.GridEX.EditControls.EditBox

    Private i As Integer
    Private PrgName As String
    Private PrgRunCmd As String
    Private HotSpotFile As String
    Private WaitString As String
    Private WorkMode As String
    Private GridValue As String
    Private TaskValue As String
    Private CR As String = vbCr
    Private CantRun As Boolean
    Private ButnBarItem As Janus.Windows.ButtonBar.ButtonBarItem
    Private RBSSQL As SyleVio.SQL = New SyleVio.SQL(SyleVio.SQL.DatabaseType.SqlServer)
    Public Event EndofProgram As EndofProgramEventHandler
    Public Event ProgramRunning As ProgramRunningEventHandler
    Public Event LoggedOn As LoggedOnEventHandler
    Public Event F12keyPressed As F12keyPressedEventHandler
    Public Event F11keyPressed As F11keyPressedEventHandler
    Private crReportDocument As CrystalReport
    Private crTableLogOnInfos As CrystalDecisions.Shared.TableLogOnInfos
    Private crTableLogOnInfo As CrystalDecisions.Shared.TableLogOnInfo
    Private crConnectionInfo As CrystalDecisions.Shared.ConnectionInfo
    Private crFieldDef As CrystalDecisions.CrystalReports.Engine.FieldDefinition
    Private ReportName As String
    Private ReportType As String
    Private result As Integer
    Private SELECTION As String
    Private reportDocument1 As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Private MYROW As Integer
    Public Event ReportComplete As ReportCompleteEventHandler
End Class
