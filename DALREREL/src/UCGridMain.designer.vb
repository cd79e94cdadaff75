Partial Class UCGridMain
    Inherits System.Windows.Forms.UserControl

    Private profile As New ZenvoMex.Profiler

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GridEXPrintDocument1 As Janus.Windows.GridEX.GridEXPrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents UiContextMenuA6170 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandEditPO As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditPO1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewPO As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewPO1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDeletePO As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDeletePO1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandRecieve As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandRecieve1 As Janus.Windows.UI.CommandBars.UICommand
    Public WithEvents UiCommandManager1 As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents UiContextMenuA1400 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandNewCostSheet As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewCostSheet1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditCostSheet As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditCostSheet1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuB0000 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandPTbycustlog As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPTbycustlog1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPTForceCutNo As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPTForceCutNo1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPTForceStyle As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPTForceStyle1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditOrder As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditOrder1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuA3070 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandNewCut As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewCut1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditCut As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditCut1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDeleteCut As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDeleteCut1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewCut As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewCut1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditOrderDet As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditOrderDet1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandAddLine As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandAddLine1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuA8400 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandInvoice As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandInvoice1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator4 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandAddLine2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditOrder2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditOrderDet2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewPO As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewPO1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewReciever As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewReciever1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPTbyBilltoLog As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPTbyBilltoLog1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandA6240 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator5 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewMaterial As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewMaterial1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditMaterial As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditMaterial1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDeleteMaterial As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDeleteMaterial1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator6 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewMaterial As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewMaterial1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuA6150 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents Separator7 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewMaterial2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditMaterial2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDeleteMaterial2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandViewMaterial2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandA6170 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandA61701 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandA61702 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuA2000 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandNewOrder As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewOrder1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditOrder3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandAddLine3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator8 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandPTbycustlog2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiContextMenuA7100 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents CommandNewCustomer As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandNewCustomer1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditCustomer As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandEditCustomer1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CommandDeleteCustomer As Janus.Windows.UI.CommandBars.UICommand
End Class
