Partial Class frmMainNet
    Inherits System.Windows.Forms.Form

    Friend WithEvents UCToday1 As UCToday.UCToday
    Friend WithEvents UCGridMain1 As DALREREL.UCGridMain
    Friend WithEvents UCTodayWip1 As UCTodayWIP.UCTodayWIP
    Friend WithEvents UCTasks1 As UCTasks.UCTasks
    Friend WithEvents BackgroundWorkerReports As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerLoad As System.ComponentModel.BackgroundWorker
    Friend WithEvents Separator20 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandLogin1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandLogin As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents EditBox1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelVersion2 As System.Windows.Forms.Label
    Friend WithEvents labelCompany As System.Windows.Forms.Label
    Friend WithEvents cmdVisualStyle1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdVisualStyle As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents VisualStyleManager1 As Janus.Windows.Common.VisualStyleManager
    Friend WithEvents ButtonBarProduction_Rep As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarProducts_Rep As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarCommerce_Rep As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarBilling_Rep As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarShipping_Rep As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarAccounting_Rep As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents UCA6170s As UCA6170.UserControlA6170

    Private PROFILE As New ZenvoMex.Profiler
    Private splash_screen As New SplashForm
    Private currentindex As Integer = 0
    Private lastindex As Integer = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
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


    Friend WithEvents imlToolbarIcons As System.Windows.Forms.ImageList
    Friend WithEvents GridEXPrintDocument1 As Janus.Windows.GridEX.GridEXPrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ImageList_ProgList As System.Windows.Forms.ImageList
    Friend WithEvents HMenu_hs1 As System.Windows.Forms.MenuItem
    Friend WithEvents HMenu_hs2 As System.Windows.Forms.MenuItem
    Friend WithEvents HMenu_hs3 As System.Windows.Forms.MenuItem
    Friend WithEvents HMenu_hs4 As System.Windows.Forms.MenuItem
    Friend WithEvents ImageListMenu As System.Windows.Forms.ImageList
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelAMS As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelAMSContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelProducts As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelProductsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelCommerce As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelCommerceContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelBilling As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelBillingContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelShipping As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelShippingContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelMain As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelMainContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiTabProducts As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabProductView As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabProductPrograms As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents ButtonBarProducts As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage6 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage7 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage8 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage9 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage10 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents uiPanelProduction As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelProductionContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents ButtonBarAMS As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarCommerce As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarProduction As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarBilling As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarShipping As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarProduct_prgm As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarCommerce_prgm As Janus.Windows.ButtonBar.ButtonBar
End Class
