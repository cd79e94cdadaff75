Partial Class frmMainNet
    Inherits System.Windows.Forms.Form

    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents uiPanelAccounting As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelAccountingContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiTabPage16 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents ButtonBarAccounting As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents UiTabPage17 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage18 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents ButtonBarAccounting_prgm As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents HelpDALREREL As System.Windows.Forms.HelpProvider
    Friend WithEvents CommandPrintQue As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator18 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrintQue1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandShowJob As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandShowJob1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator19 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrintQue2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandShowJob2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandConsole As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandConsole1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandShowSessions As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandShowSessions1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandQAD As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents ButtonBarDALRERELPrograms As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents CommandUpdates As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandSupport As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandSupport1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator21 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents uiPanelEDI As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelEDIContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiTabPage19 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage20 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage21 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents ButtonBarEDI_prgm As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents ButtonBarEDI_rep As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents Separator22 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrintQue3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents ButtonBarEDI As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents UiTabAccounting As Janus.Windows.UI.Tab.UITab
    Friend WithEvents CommandEdi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEdi1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEdi2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiTabEDI As Janus.Windows.UI.Tab.UITab
End Class
