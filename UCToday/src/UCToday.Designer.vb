Partial Class UCToday
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents cmbToCancelDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents cmbFromCancelDate As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridEXPrintDocument1 As Janus.Windows.GridEX.GridEXPrintDocument
    Friend WithEvents SchedulePrintDocument1 As Janus.Windows.Schedule.SchedulePrintDocument
    Friend WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents ContextMenuCalendar As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandPrintCalendar As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrintCalendar1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents CommandSelectPrinterCalendar As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandSelectPrinterCalendar1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents CommandPrintChartGrid As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents ContextMenuChart As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandPrintChartGrid1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrintOrders As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuOrders As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandPrintOrders1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPrintDetail As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuDetails As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandPrintDetail1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents OrdersBS As System.Windows.Forms.BindingSource
    Friend WithEvents AMSDataSet As Global.UCToday.AMSDataSet
    Friend WithEvents GetTodayCustomersTableAdapter As Global.UCToday.AMSDataSetTableAdapters.GetTodayCustomersTableAdapter
    Friend WithEvents OrdersBGW As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusBS As System.Windows.Forms.BindingSource
    Friend WithEvents GetTodayTableAdapter As Global.UCToday.AMSDataSetTableAdapters.GetTodayTableAdapter
    Friend WithEvents ExplorerBarContainerControl1 As Janus.Windows.ExplorerBar.ExplorerBarContainerControl

End Class
