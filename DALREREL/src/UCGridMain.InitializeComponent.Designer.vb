Partial Class UCGridMain
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCGridMain))
        Dim UICommandCategory1 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory17 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory2 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory3 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory4 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory5 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory6 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory14 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory15 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory21 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory18 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory19 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Dim UICommandCategory20 As Janus.Windows.UI.CommandBars.UICommandCategory = New Janus.Windows.UI.CommandBars.UICommandCategory
        Me.GridEXPrintDocument1 = New Janus.Windows.GridEX.GridEXPrintDocument
        Me.GridEXMain = New Janus.Windows.GridEX.GridEX
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.UiCommandManager1 = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.CommandNewPO = New Janus.Windows.UI.CommandBars.UICommand("CommandNewPO")
        Me.CommandNewPOfor = New Janus.Windows.UI.CommandBars.UICommand("CommandNewPOfor")
        Me.CommandEditPO = New Janus.Windows.UI.CommandBars.UICommand("CommandEditPO")
        Me.CommandDeletePO = New Janus.Windows.UI.CommandBars.UICommand("CommandDeletePO")
        Me.CommandRecieve = New Janus.Windows.UI.CommandBars.UICommand("CommandRecieve")
        Me.CommandViewPO = New Janus.Windows.UI.CommandBars.UICommand("CommandViewPO")
        Me.CommandViewReciever = New Janus.Windows.UI.CommandBars.UICommand("CommandViewReciever")
        Me.CommandNewCostSheet = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCostSheet")
        Me.CommandEditCostSheet = New Janus.Windows.UI.CommandBars.UICommand("CommandEditCostSheet")
        Me.CommandPTbycustlog = New Janus.Windows.UI.CommandBars.UICommand("CommandPTbycustlog")
        Me.CommandPTForceCutNo = New Janus.Windows.UI.CommandBars.UICommand("CommandPTForceCutNo")
        Me.CommandPTForceStyle = New Janus.Windows.UI.CommandBars.UICommand("CommandPTForceStyle")
        Me.CommandPTbyBilltoLog = New Janus.Windows.UI.CommandBars.UICommand("CommandPTbyBilltoLog")
        Me.CommandNewOrder = New Janus.Windows.UI.CommandBars.UICommand("CommandNewOrder")
        Me.CommandEnterOrder = New Janus.Windows.UI.CommandBars.UICommand("CommandEnterOrder")
        Me.CommandEditOrder = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrder")
        Me.CommandEditOrderDet = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrderDet")
        Me.CommandAddLine = New Janus.Windows.UI.CommandBars.UICommand("CommandAddLine")
        Me.CommandViewOrder = New Janus.Windows.UI.CommandBars.UICommand("CommandViewOrder")
        Me.CommandReleaseOrder = New Janus.Windows.UI.CommandBars.UICommand("CommandReleaseOrder")
        Me.CommandA5230 = New Janus.Windows.UI.CommandBars.UICommand("CommandA5230")
        Me.CommandNewCut = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCut")
        Me.CommandEditCut = New Janus.Windows.UI.CommandBars.UICommand("CommandEditCut")
        Me.CommandDeleteCut = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteCut")
        Me.CommandViewCut = New Janus.Windows.UI.CommandBars.UICommand("CommandViewCut")
        Me.CommandA6240 = New Janus.Windows.UI.CommandBars.UICommand("CommandA6240")
        Me.CommandA5600 = New Janus.Windows.UI.CommandBars.UICommand("CommandA5600")
        Me.CommandRecCut = New Janus.Windows.UI.CommandBars.UICommand("CommandRecCut")
        Me.CommandInvoice = New Janus.Windows.UI.CommandBars.UICommand("CommandInvoice")
        Me.CommandNewMaterial = New Janus.Windows.UI.CommandBars.UICommand("CommandNewMaterial")
        Me.CommandEditMaterial = New Janus.Windows.UI.CommandBars.UICommand("CommandEditMaterial")
        Me.CommandDeleteMaterial = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteMaterial")
        Me.CommandViewMaterial = New Janus.Windows.UI.CommandBars.UICommand("CommandViewMaterial")
        Me.CommandA6170 = New Janus.Windows.UI.CommandBars.UICommand("CommandA6170")
        Me.CommandNewCustomer = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCustomer")
        Me.CommandEditCustomer = New Janus.Windows.UI.CommandBars.UICommand("CommandEditCustomer")
        Me.CommandDeleteCustomer = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteCustomer")
        Me.CommandViewCustomer = New Janus.Windows.UI.CommandBars.UICommand("CommandViewCustomer")
        Me.CommandCopyCostSheet = New Janus.Windows.UI.CommandBars.UICommand("CommandCopyCostSheet")
        Me.CommandUpdateImage = New Janus.Windows.UI.CommandBars.UICommand("CommandUpdateImage")
        Me.CommandPicture1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPicture")
        Me.CommandSketch1 = New Janus.Windows.UI.CommandBars.UICommand("CommandSketch")
        Me.CommandPrintCostSheet = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintCostSheet")
        Me.CommandViewCostSheet = New Janus.Windows.UI.CommandBars.UICommand("CommandViewCostSheet")
        Me.CommandADDContractor = New Janus.Windows.UI.CommandBars.UICommand("CommandADDContractor")
        Me.CommandEDITContractor = New Janus.Windows.UI.CommandBars.UICommand("CommandEDITContractor")
        Me.CommandDELContractor = New Janus.Windows.UI.CommandBars.UICommand("CommandDELContractor")
        Me.CommandVIEWContractor = New Janus.Windows.UI.CommandBars.UICommand("CommandVIEWContractor")
        Me.CommandNewRA = New Janus.Windows.UI.CommandBars.UICommand("CommandNewRA")
        Me.CommandEditRA = New Janus.Windows.UI.CommandBars.UICommand("CommandEditRA")
        Me.CommandDeleteRA = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteRA")
        Me.CommandViewRA = New Janus.Windows.UI.CommandBars.UICommand("CommandViewRA")
        Me.CommandInovis = New Janus.Windows.UI.CommandBars.UICommand("CommandInovis")
        Me.CommandInovisGenerateCSVselection1 = New Janus.Windows.UI.CommandBars.UICommand("CommandInovisGenerateCSVselection")
        Me.CommandInovisMakeCSVAllNew1 = New Janus.Windows.UI.CommandBars.UICommand("CommandInovisMakeCSVAllNew")
        Me.CommandInovisMakeCSVAllStyles1 = New Janus.Windows.UI.CommandBars.UICommand("CommandInovisMakeCSVAllStyles")
        Me.CommandInovisGenerateCSVselection = New Janus.Windows.UI.CommandBars.UICommand("CommandInovisGenerateCSVselection")
        Me.CommandInovisMakeCSVAllNew = New Janus.Windows.UI.CommandBars.UICommand("CommandInovisMakeCSVAllNew")
        Me.CommandInovisMakeCSVAllStyles = New Janus.Windows.UI.CommandBars.UICommand("CommandInovisMakeCSVAllStyles")
        Me.CommandNewStyle = New Janus.Windows.UI.CommandBars.UICommand("CommandNewStyle")
        Me.CommandEditStyle = New Janus.Windows.UI.CommandBars.UICommand("CommandEditStyle")
        Me.CommandViewStyle = New Janus.Windows.UI.CommandBars.UICommand("CommandViewStyle")
        Me.CommandDeleteStyle = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteStyle")
        Me.CommandInquireCostSheet = New Janus.Windows.UI.CommandBars.UICommand("CommandInquireCostSheet")
        Me.CommandRecImport = New Janus.Windows.UI.CommandBars.UICommand("CommandRecImport")
        Me.CommandNewContract = New Janus.Windows.UI.CommandBars.UICommand("CommandNewContract")
        Me.CommandEditContract = New Janus.Windows.UI.CommandBars.UICommand("CommandEditContract")
        Me.CommandDeleteContract = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteContract")
        Me.CommandViewContract = New Janus.Windows.UI.CommandBars.UICommand("CommandViewContract")
        Me.CommandExportExcel = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.CommandImportCost = New Janus.Windows.UI.CommandBars.UICommand("CommandImportCost")
        Me.CommandPicture = New Janus.Windows.UI.CommandBars.UICommand("CommandPicture")
        Me.CommandSketch = New Janus.Windows.UI.CommandBars.UICommand("CommandSketch")
        Me.UiContextMenuA6170 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNewPO1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewPO")
        Me.CommandEditPO1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditPO")
        Me.CommandDeletePO1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeletePO")
        Me.CommandViewPO1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewPO")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandRecieve1 = New Janus.Windows.UI.CommandBars.UICommand("CommandRecieve")
        Me.CommandViewReciever1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewReciever")
        Me.Separator7 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNewMaterial2 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewMaterial")
        Me.CommandEditMaterial2 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditMaterial")
        Me.CommandDeleteMaterial2 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteMaterial")
        Me.CommandViewMaterial2 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewMaterial")
        Me.CommandA61702 = New Janus.Windows.UI.CommandBars.UICommand("CommandA6170")
        Me.UiContextMenuA1400 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNewStyle1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewStyle")
        Me.CommandEditStyle1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditStyle")
        Me.CommandDeleteStyle1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteStyle")
        Me.CommandViewStyle1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewStyle")
        Me.Separator24 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNewCostSheet1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCostSheet")
        Me.CommandCopyCostSheet1 = New Janus.Windows.UI.CommandBars.UICommand("CommandCopyCostSheet")
        Me.CommandEditCostSheet1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditCostSheet")
        Me.CommandPrintCostSheet1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintCostSheet")
        Me.CommandInquireCostSheet1 = New Janus.Windows.UI.CommandBars.UICommand("CommandInquireCostSheet")
        Me.CommandViewCostSheet1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewCostSheet")
        Me.Separator10 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandUpdateImage1 = New Janus.Windows.UI.CommandBars.UICommand("CommandUpdateImage")
        Me.Separator29 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel2 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuB0000 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandPTbycustlog1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPTbycustlog")
        Me.CommandPTbyBilltoLog1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPTbyBilltoLog")
        Me.CommandPTForceCutNo1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPTForceCutNo")
        Me.CommandPTForceStyle1 = New Janus.Windows.UI.CommandBars.UICommand("CommandPTForceStyle")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandAddLine1 = New Janus.Windows.UI.CommandBars.UICommand("CommandAddLine")
        Me.CommandEditOrder1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrder")
        Me.CommandEditOrderDet1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrderDet")
        Me.Separator30 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel3 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA3070 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandRecCut1 = New Janus.Windows.UI.CommandBars.UICommand("CommandRecCut")
        Me.Separator5 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNewCut1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCut")
        Me.CommandEditCut1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditCut")
        Me.CommandDeleteCut1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteCut")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandViewCut1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewCut")
        Me.Separator12 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandA56001 = New Janus.Windows.UI.CommandBars.UICommand("CommandA5600")
        Me.Separator31 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel4 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA8400 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandInvoice1 = New Janus.Windows.UI.CommandBars.UICommand("CommandInvoice")
        Me.Separator4 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandAddLine2 = New Janus.Windows.UI.CommandBars.UICommand("CommandAddLine")
        Me.CommandEditOrder2 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrder")
        Me.CommandEditOrderDet2 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrderDet")
        Me.Separator32 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel5 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA6150 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNewMaterial1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewMaterial")
        Me.CommandEditMaterial1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditMaterial")
        Me.CommandDeleteMaterial1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteMaterial")
        Me.CommandViewMaterial1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewMaterial")
        Me.CommandA61701 = New Janus.Windows.UI.CommandBars.UICommand("CommandA6170")
        Me.Separator6 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNewPOfor1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewPOfor")
        Me.Separator11 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandUpdateImage2 = New Janus.Windows.UI.CommandBars.UICommand("CommandUpdateImage")
        Me.Separator33 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel6 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA2000 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNewOrder1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewOrder")
        Me.CommandEditOrder3 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrder")
        Me.CommandEditOrderDet3 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrderDet")
        Me.CommandAddLine3 = New Janus.Windows.UI.CommandBars.UICommand("CommandAddLine")
        Me.CommandViewOrder1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewOrder")
        Me.Separator8 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandPTbycustlog2 = New Janus.Windows.UI.CommandBars.UICommand("CommandPTbycustlog")
        Me.Separator28 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel1 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA7100 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNewCustomer1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCustomer")
        Me.CommandEditCustomer1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditCustomer")
        Me.CommandDeleteCustomer1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteCustomer")
        Me.CommandViewCustomer1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewCustomer")
        Me.Separator9 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandEnterOrder1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEnterOrder")
        Me.Separator34 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel7 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuTELRENOR = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandADDContractor1 = New Janus.Windows.UI.CommandBars.UICommand("CommandADDContractor")
        Me.CommandEDITContractor1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEDITContractor")
        Me.CommandDELContractor1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDELContractor")
        Me.CommandVIEWContractor1 = New Janus.Windows.UI.CommandBars.UICommand("CommandVIEWContractor")
        Me.Separator35 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel8 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA6240 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandA62402 = New Janus.Windows.UI.CommandBars.UICommand("CommandA6240")
        Me.CommandA56003 = New Janus.Windows.UI.CommandBars.UICommand("CommandA5600")
        Me.CommandA52301 = New Janus.Windows.UI.CommandBars.UICommand("CommandA5230")
        Me.Separator13 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNewCut2 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCut")
        Me.CommandNewContract2 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewContract")
        Me.Separator14 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNewOrder2 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewOrder")
        Me.CommandEditOrder4 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrder")
        Me.CommandEditOrderDet4 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrderDet")
        Me.CommandAddLine4 = New Janus.Windows.UI.CommandBars.UICommand("CommandAddLine")
        Me.Separator16 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandViewOrder2 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewOrder")
        Me.Separator36 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel9 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA3700 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNewCut3 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCut")
        Me.CommandEditCut3 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditCut")
        Me.CommandDeleteCut3 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteCut")
        Me.Separator15 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandViewCut3 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewCut")
        Me.Separator19 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandEditOrder6 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrder")
        Me.CommandEditOrderDet6 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrderDet")
        Me.Separator20 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandViewOrder4 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewOrder")
        Me.Separator37 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel10 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA8900 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNewRA1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewRA")
        Me.CommandEditRA1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditRA")
        Me.CommandDeleteRA1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteRA")
        Me.Separator21 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandViewRA1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewRA")
        Me.Separator38 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel11 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuA1750 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandNewCostSheet2 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewCostSheet")
        Me.CommandEditCostSheet2 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditCostSheet")
        Me.CommandCopyCostSheet2 = New Janus.Windows.UI.CommandBars.UICommand("CommandCopyCostSheet")
        Me.CommandViewCostSheet2 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewCostSheet")
        Me.CommandPrintCostSheet2 = New Janus.Windows.UI.CommandBars.UICommand("CommandPrintCostSheet")
        Me.Separator22 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandInovis1 = New Janus.Windows.UI.CommandBars.UICommand("CommandInovis")
        Me.Separator23 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandUpdateImage3 = New Janus.Windows.UI.CommandBars.UICommand("CommandUpdateImage")
        Me.Separator39 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel12 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuI3080 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandRecImport1 = New Janus.Windows.UI.CommandBars.UICommand("CommandRecImport")
        Me.Separator25 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandNewContract1 = New Janus.Windows.UI.CommandBars.UICommand("CommandNewContract")
        Me.CommandEditContract1 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditContract")
        Me.CommandDeleteContract1 = New Janus.Windows.UI.CommandBars.UICommand("CommandDeleteContract")
        Me.Separator26 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandViewContract1 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewContract")
        Me.Separator27 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandA56002 = New Janus.Windows.UI.CommandBars.UICommand("CommandA5600")
        Me.Separator40 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandUpdateImage4 = New Janus.Windows.UI.CommandBars.UICommand("CommandUpdateImage")
        Me.Separator43 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel13 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuMCP242 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandReleaseOrder1 = New Janus.Windows.UI.CommandBars.UICommand("CommandReleaseOrder")
        Me.Separator41 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel14 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.UiContextMenuI3200 = New Janus.Windows.UI.CommandBars.UIContextMenu
        Me.CommandViewContract2 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewContract")
        Me.CommandImportCost1 = New Janus.Windows.UI.CommandBars.UICommand("CommandImportCost")
        Me.Separator42 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandExportExcel15 = New Janus.Windows.UI.CommandBars.UICommand("CommandExportExcel")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelWait = New mdobler.XPCommonControls.XPGradientPanel
        Me.LabelWait = New System.Windows.Forms.Label
        Me.UiProgressBar1 = New Janus.Windows.EditControls.UIProgressBar
        Me.Separator17 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandEditOrder5 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrder")
        Me.CommandEditOrderDet5 = New Janus.Windows.UI.CommandBars.UICommand("CommandEditOrderDet")
        Me.Separator18 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.CommandViewOrder3 = New Janus.Windows.UI.CommandBars.UICommand("CommandViewOrder")
        Me.GridEXExporter1 = New Janus.Windows.GridEX.Export.GridEXExporter(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.BackgroundWorkerViews = New System.ComponentModel.BackgroundWorker
        Me.BackgroundWorkerShowData = New System.ComponentModel.BackgroundWorker
        Me.FilterEditor1 = New Janus.Windows.FilterEditor.FilterEditor
        CType(Me.GridEXMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA6170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA1400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuB0000, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA3070, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA8400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA6150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA2000, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA7100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuTELRENOR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA6240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA3700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA8900, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuA1750, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuI3080, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuMCP242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenuI3200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWait.SuspendLayout()
        Me.SuspendLayout()
        'GridEXPrintDocument1
        Me.GridEXPrintDocument1.GridEX = Me.GridEXMain
        Me.GridEXPrintDocument1.PrintCollapsedRows = False
        Me.GridEXPrintDocument1.TranslateSystemColors = False
        'GridEXMain
        Me.GridEXMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridEXMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEXMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEXMain.Location = New System.Drawing.Point(0, 0)
        Me.GridEXMain.Name = "GridEXMain"
        Me.GridEXMain.Size = New System.Drawing.Size(656, 308)
        Me.GridEXMain.TabIndex = 10
        'PrintPreviewDialog1
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.GridEXPrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        'UiCommandManager1
        Me.UiCommandManager1.BottomRebar = Me.BottomRebar1
        UICommandCategory1.CategoryName = "Fabric"
        UICommandCategory17.CategoryName = "FabricPO"
        UICommandCategory2.CategoryName = "Customer"
        UICommandCategory3.CategoryName = "Order"
        UICommandCategory4.CategoryName = "Cut"
        UICommandCategory5.CategoryName = "Import"
        UICommandCategory6.CategoryName = "Contractor"
        UICommandCategory14.CategoryName = "PT"
        UICommandCategory15.CategoryName = "Invoice"
        UICommandCategory21.CategoryName = "RA"
        UICommandCategory18.CategoryName = "Image"
        UICommandCategory19.CategoryName = "Cost"
        UICommandCategory20.CategoryName = "Inovis"
        Me.UiCommandManager1.Categories.AddRange(New Janus.Windows.UI.CommandBars.UICommandCategory() {UICommandCategory1, UICommandCategory17, UICommandCategory2, UICommandCategory3, UICommandCategory4, UICommandCategory5, UICommandCategory6, UICommandCategory14, UICommandCategory15, UICommandCategory21, UICommandCategory18, UICommandCategory19, UICommandCategory20})
        Me.UiCommandManager1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewPO, Me.CommandNewPOfor, Me.CommandEditPO, Me.CommandDeletePO, Me.CommandRecieve, Me.CommandViewPO, Me.CommandViewReciever, Me.CommandNewCostSheet, Me.CommandEditCostSheet, Me.CommandPTbycustlog, Me.CommandPTForceCutNo, Me.CommandPTForceStyle, Me.CommandPTbyBilltoLog, Me.CommandNewOrder, Me.CommandEnterOrder, Me.CommandEditOrder, Me.CommandEditOrderDet, Me.CommandAddLine, Me.CommandViewOrder, Me.CommandReleaseOrder, Me.CommandA5230, Me.CommandNewCut, Me.CommandEditCut, Me.CommandDeleteCut, Me.CommandViewCut, Me.CommandA6240, Me.CommandA5600, Me.CommandRecCut, Me.CommandInvoice, Me.CommandNewMaterial, Me.CommandEditMaterial, Me.CommandDeleteMaterial, Me.CommandViewMaterial, Me.CommandA6170, Me.CommandNewCustomer, Me.CommandEditCustomer, Me.CommandDeleteCustomer, Me.CommandViewCustomer, Me.CommandCopyCostSheet, Me.CommandUpdateImage, Me.CommandPrintCostSheet, Me.CommandViewCostSheet, Me.CommandADDContractor, Me.CommandEDITContractor, Me.CommandDELContractor, Me.CommandVIEWContractor, Me.CommandNewRA, Me.CommandEditRA, Me.CommandDeleteRA, Me.CommandViewRA, Me.CommandInovis, Me.CommandInovisGenerateCSVselection, Me.CommandInovisMakeCSVAllNew, Me.CommandInovisMakeCSVAllStyles, Me.CommandNewStyle, Me.CommandEditStyle, Me.CommandViewStyle, Me.CommandDeleteStyle, Me.CommandInquireCostSheet, Me.CommandRecImport, Me.CommandNewContract, Me.CommandEditContract, Me.CommandDeleteContract, Me.CommandViewContract, Me.CommandExportExcel, Me.CommandImportCost, Me.CommandPicture, Me.CommandSketch})
        Me.UiCommandManager1.ContainerControl = Me
        Me.UiCommandManager1.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.UiContextMenuA6170, Me.UiContextMenuA1400, Me.UiContextMenuB0000, Me.UiContextMenuA3070, Me.UiContextMenuA8400, Me.UiContextMenuA6150, Me.UiContextMenuA2000, Me.UiContextMenuA7100, Me.UiContextMenuTELRENOR, Me.UiContextMenuA6240, Me.UiContextMenuA3700, Me.UiContextMenuA8900, Me.UiContextMenuA1750, Me.UiContextMenuI3080, Me.UiContextMenuMCP242, Me.UiContextMenuI3200})
        Me.UiCommandManager1.Id = New System.Guid("c8ec7b02-6421-40da-a98d-53ebad583d0a")
        Me.UiCommandManager1.LeftRebar = Me.LeftRebar1
        Me.UiCommandManager1.RightRebar = Me.RightRebar1
        Me.UiCommandManager1.TopRebar = Me.TopRebar1
        'BottomRebar1
        Me.BottomRebar1.CommandManager = Me.UiCommandManager1
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 296)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(400, 0)
        'CommandNewPO
        Me.CommandNewPO.CategoryName = "FabricPO"
        Me.CommandNewPO.Key = "CommandNewPO"
        Me.CommandNewPO.Name = "CommandNewPO"
        Me.CommandNewPO.Text = "New Purchase Order"
        'CommandNewPOfor
        Me.CommandNewPOfor.CategoryName = "FabricPO"
        Me.CommandNewPOfor.Key = "CommandNewPOfor"
        Me.CommandNewPOfor.Name = "CommandNewPOfor"
        Me.CommandNewPOfor.Text = "New Purchase Order For Material"
        'CommandEditPO
        Me.CommandEditPO.CategoryName = "FabricPO"
        Me.CommandEditPO.Key = "CommandEditPO"
        Me.CommandEditPO.Name = "CommandEditPO"
        Me.CommandEditPO.Text = "Edit Purchase Order"
        'CommandDeletePO
        Me.CommandDeletePO.CategoryName = "FabricPO"
        Me.CommandDeletePO.Key = "CommandDeletePO"
        Me.CommandDeletePO.Name = "CommandDeletePO"
        Me.CommandDeletePO.Text = "Delete Purchase Order"
        'CommandRecieve
        Me.CommandRecieve.CategoryName = "FabricPO"
        Me.CommandRecieve.Key = "CommandRecieve"
        Me.CommandRecieve.Name = "CommandRecieve"
        Me.CommandRecieve.Text = "Recieve Purchase Order"
        'CommandViewPO
        Me.CommandViewPO.CategoryName = "FabricPO"
        Me.CommandViewPO.Key = "CommandViewPO"
        Me.CommandViewPO.Name = "CommandViewPO"
        Me.CommandViewPO.Text = "View/Print Purchase Order"
        'CommandViewReciever
        Me.CommandViewReciever.CategoryName = "FabricPO"
        Me.CommandViewReciever.Key = "CommandViewReciever"
        Me.CommandViewReciever.Name = "CommandViewReciever"
        Me.CommandViewReciever.Text = "View/Print Reciever"
        'CommandNewCostSheet
        Me.CommandNewCostSheet.CategoryName = "Cost"
        Me.CommandNewCostSheet.Key = "CommandNewCostSheet"
        Me.CommandNewCostSheet.Name = "CommandNewCostSheet"
        Me.CommandNewCostSheet.Text = "New Cost Sheet"
        'CommandEditCostSheet
        Me.CommandEditCostSheet.CategoryName = "Cost"
        Me.CommandEditCostSheet.Key = "CommandEditCostSheet"
        Me.CommandEditCostSheet.Name = "CommandEditCostSheet"
        Me.CommandEditCostSheet.Text = "Edit Cost Sheet"
        'CommandPTbycustlog
        Me.CommandPTbycustlog.CategoryName = "PT"
        Me.CommandPTbycustlog.Key = "CommandPTbycustlog"
        Me.CommandPTbycustlog.Name = "CommandPTbycustlog"
        Me.CommandPTbycustlog.Text = "Force Picking Ticket for ShipTo/Log"
        'CommandPTForceCutNo
        Me.CommandPTForceCutNo.CategoryName = "PT"
        Me.CommandPTForceCutNo.Key = "CommandPTForceCutNo"
        Me.CommandPTForceCutNo.Name = "CommandPTForceCutNo"
        Me.CommandPTForceCutNo.Text = "Force Picking Ticket for Cut No."
        'CommandPTForceStyle
        Me.CommandPTForceStyle.CategoryName = "PT"
        Me.CommandPTForceStyle.Key = "CommandPTForceStyle"
        Me.CommandPTForceStyle.Name = "CommandPTForceStyle"
        Me.CommandPTForceStyle.Text = "Force Picking Ticket For Style/Color"
        'CommandPTbyBilltoLog
        Me.CommandPTbyBilltoLog.CategoryName = "PT"
        Me.CommandPTbyBilltoLog.Key = "CommandPTbyBilltoLog"
        Me.CommandPTbyBilltoLog.Name = "CommandPTbyBilltoLog"
        Me.CommandPTbyBilltoLog.Text = "Force Picking Ticket for Bill To/Log"
        'CommandNewOrder
        Me.CommandNewOrder.CategoryName = "Order"
        Me.CommandNewOrder.Key = "CommandNewOrder"
        Me.CommandNewOrder.Name = "CommandNewOrder"
        Me.CommandNewOrder.Text = "New Order"
        'CommandEnterOrder
        Me.CommandEnterOrder.CategoryName = "Order"
        Me.CommandEnterOrder.Key = "CommandEnterOrder"
        Me.CommandEnterOrder.Name = "CommandEnterOrder"
        Me.CommandEnterOrder.Text = "Enter Order"
        'CommandEditOrder
        Me.CommandEditOrder.CategoryName = "Order"
        Me.CommandEditOrder.Key = "CommandEditOrder"
        Me.CommandEditOrder.Name = "CommandEditOrder"
        Me.CommandEditOrder.Text = "Edit Order Header"
        'CommandEditOrderDet
        Me.CommandEditOrderDet.CategoryName = "Order"
        Me.CommandEditOrderDet.Key = "CommandEditOrderDet"
        Me.CommandEditOrderDet.Name = "CommandEditOrderDet"
        Me.CommandEditOrderDet.Text = "Edit Order Line Detail"
        'CommandAddLine
        Me.CommandAddLine.CategoryName = "Order"
        Me.CommandAddLine.Key = "CommandAddLine"
        Me.CommandAddLine.Name = "CommandAddLine"
        Me.CommandAddLine.Text = "Add Order Line"
        'CommandViewOrder
        Me.CommandViewOrder.CategoryName = "Order"
        Me.CommandViewOrder.Key = "CommandViewOrder"
        Me.CommandViewOrder.Name = "CommandViewOrder"
        Me.CommandViewOrder.Text = "View Order"
        'CommandReleaseOrder
        Me.CommandReleaseOrder.CategoryName = "Order"
        Me.CommandReleaseOrder.Key = "CommandReleaseOrder"
        Me.CommandReleaseOrder.Name = "CommandReleaseOrder"
        Me.CommandReleaseOrder.Text = "Release Order"
        'CommandA5230
        Me.CommandA5230.CategoryName = "Cut"
        Me.CommandA5230.Key = "CommandA5230"
        Me.CommandA5230.Name = "CommandA5230"
        Me.CommandA5230.Text = "View Style Allocation"
        'CommandNewCut
        Me.CommandNewCut.CategoryName = "Cut"
        Me.CommandNewCut.Key = "CommandNewCut"
        Me.CommandNewCut.Name = "CommandNewCut"
        Me.CommandNewCut.Text = "New Cut"
        'CommandEditCut
        Me.CommandEditCut.CategoryName = "Cut"
        Me.CommandEditCut.Key = "CommandEditCut"
        Me.CommandEditCut.Name = "CommandEditCut"
        Me.CommandEditCut.Text = "Edit Cut"
        'CommandDeleteCut
        Me.CommandDeleteCut.CategoryName = "Cut"
        Me.CommandDeleteCut.Key = "CommandDeleteCut"
        Me.CommandDeleteCut.Name = "CommandDeleteCut"
        Me.CommandDeleteCut.Text = "Delete Cut"
        'CommandViewCut
        Me.CommandViewCut.CategoryName = "Cut"
        Me.CommandViewCut.Key = "CommandViewCut"
        Me.CommandViewCut.Name = "CommandViewCut"
        Me.CommandViewCut.Text = "View Cut/Ticket"
        'CommandA6240
        Me.CommandA6240.CategoryName = "Cut"
        Me.CommandA6240.Key = "CommandA6240"
        Me.CommandA6240.Name = "CommandA6240"
        Me.CommandA6240.Text = "Allocate Cut to Orders"
        'CommandA5600
        Me.CommandA5600.CategoryName = "Cut"
        Me.CommandA5600.Key = "CommandA5600"
        Me.CommandA5600.Name = "CommandA5600"
        Me.CommandA5600.Text = "Allocate Cut To Orders"
        'CommandRecCut
        Me.CommandRecCut.CategoryName = "Cut"
        Me.CommandRecCut.Key = "CommandRecCut"
        Me.CommandRecCut.Name = "CommandRecCut"
        Me.CommandRecCut.Text = "Recieve Cut"
        'CommandInvoice
        Me.CommandInvoice.CategoryName = "Invoice"
        Me.CommandInvoice.Key = "CommandInvoice"
        Me.CommandInvoice.Name = "CommandInvoice"
        Me.CommandInvoice.Text = "Invoice Order"
        'CommandNewMaterial
        Me.CommandNewMaterial.CategoryName = "Fabric"
        Me.CommandNewMaterial.Key = "CommandNewMaterial"
        Me.CommandNewMaterial.Name = "CommandNewMaterial"
        Me.CommandNewMaterial.Text = "New Material"
        'CommandEditMaterial
        Me.CommandEditMaterial.CategoryName = "Fabric"
        Me.CommandEditMaterial.Key = "CommandEditMaterial"
        Me.CommandEditMaterial.Name = "CommandEditMaterial"
        Me.CommandEditMaterial.Text = "Edit Material"
        'CommandDeleteMaterial
        Me.CommandDeleteMaterial.CategoryName = "Fabric"
        Me.CommandDeleteMaterial.Key = "CommandDeleteMaterial"
        Me.CommandDeleteMaterial.Name = "CommandDeleteMaterial"
        Me.CommandDeleteMaterial.Text = "Delete Material"
        'CommandViewMaterial
        Me.CommandViewMaterial.CategoryName = "Fabric"
        Me.CommandViewMaterial.Key = "CommandViewMaterial"
        Me.CommandViewMaterial.Name = "CommandViewMaterial"
        Me.CommandViewMaterial.Text = "View Material Master"
        'CommandA6170
        Me.CommandA6170.CategoryName = "Fabric"
        Me.CommandA6170.Key = "CommandA6170"
        Me.CommandA6170.Name = "CommandA6170"
        Me.CommandA6170.Text = "View Material Details"
        'CommandNewCustomer
        Me.CommandNewCustomer.CategoryName = "Customer"
        Me.CommandNewCustomer.Key = "CommandNewCustomer"
        Me.CommandNewCustomer.Name = "CommandNewCustomer"
        Me.CommandNewCustomer.Text = "New Customer"
        'CommandEditCustomer
        Me.CommandEditCustomer.CategoryName = "Customer"
        Me.CommandEditCustomer.Key = "CommandEditCustomer"
        Me.CommandEditCustomer.Name = "CommandEditCustomer"
        Me.CommandEditCustomer.Text = "Edit Customer"
        'CommandDeleteCustomer
        Me.CommandDeleteCustomer.CategoryName = "Customer"
        Me.CommandDeleteCustomer.Key = "CommandDeleteCustomer"
        Me.CommandDeleteCustomer.Name = "CommandDeleteCustomer"
        Me.CommandDeleteCustomer.Text = "Delete Customer"
        'CommandViewCustomer
        Me.CommandViewCustomer.CategoryName = "Customer"
        Me.CommandViewCustomer.Key = "CommandViewCustomer"
        Me.CommandViewCustomer.Name = "CommandViewCustomer"
        Me.CommandViewCustomer.Text = "View Customer"
        'CommandCopyCostSheet
        Me.CommandCopyCostSheet.CategoryName = "Cost"
        Me.CommandCopyCostSheet.Key = "CommandCopyCostSheet"
        Me.CommandCopyCostSheet.Name = "CommandCopyCostSheet"
        Me.CommandCopyCostSheet.Text = "Copy Cost Sheet"
        'CommandUpdateImage
        Me.CommandUpdateImage.CategoryName = "Image"
        Me.CommandUpdateImage.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandPicture1, Me.CommandSketch1})
        Me.CommandUpdateImage.Icon = CType(resources.GetObject("CommandUpdateImage.Icon"), System.Drawing.Icon)
        Me.CommandUpdateImage.Key = "CommandUpdateImage"
        Me.CommandUpdateImage.Name = "CommandUpdateImage"
        Me.CommandUpdateImage.Text = "View/Modify Image"
        'CommandPicture1
        Me.CommandPicture1.Key = "CommandPicture"
        Me.CommandPicture1.Name = "CommandPicture1"
        'CommandSketch1
        Me.CommandSketch1.Key = "CommandSketch"
        Me.CommandSketch1.Name = "CommandSketch1"
        'CommandPrintCostSheet
        Me.CommandPrintCostSheet.CategoryName = "Cost"
        Me.CommandPrintCostSheet.Key = "CommandPrintCostSheet"
        Me.CommandPrintCostSheet.Name = "CommandPrintCostSheet"
        Me.CommandPrintCostSheet.Text = "Print Cost Sheet"
        'CommandViewCostSheet
        Me.CommandViewCostSheet.CategoryName = "Cost"
        Me.CommandViewCostSheet.Key = "CommandViewCostSheet"
        Me.CommandViewCostSheet.Name = "CommandViewCostSheet"
        Me.CommandViewCostSheet.Text = "View Cost Sheet"
        'CommandADDContractor
        Me.CommandADDContractor.CategoryName = "Contractor"
        Me.CommandADDContractor.Key = "CommandADDContractor"
        Me.CommandADDContractor.Name = "CommandADDContractor"
        Me.CommandADDContractor.Text = "Add Contractor"
        'CommandEDITContractor
        Me.CommandEDITContractor.CategoryName = "Contractor"
        Me.CommandEDITContractor.Key = "CommandEDITContractor"
        Me.CommandEDITContractor.Name = "CommandEDITContractor"
        Me.CommandEDITContractor.Text = "Edit Contractor"
        'CommandDELContractor
        Me.CommandDELContractor.CategoryName = "Contractor"
        Me.CommandDELContractor.Key = "CommandDELContractor"
        Me.CommandDELContractor.Name = "CommandDELContractor"
        Me.CommandDELContractor.Text = "Delete Contractor"
        'CommandVIEWContractor
        Me.CommandVIEWContractor.CategoryName = "Contractor"
        Me.CommandVIEWContractor.Key = "CommandVIEWContractor"
        Me.CommandVIEWContractor.Name = "CommandVIEWContractor"
        Me.CommandVIEWContractor.Text = "View Contractor"
        'CommandNewRA
        Me.CommandNewRA.CategoryName = "RA"
        Me.CommandNewRA.Key = "CommandNewRA"
        Me.CommandNewRA.Name = "CommandNewRA"
        Me.CommandNewRA.Text = "New Return Authorization"
        'CommandEditRA
        Me.CommandEditRA.CategoryName = "RA"
        Me.CommandEditRA.Key = "CommandEditRA"
        Me.CommandEditRA.Name = "CommandEditRA"
        Me.CommandEditRA.Text = "Edit Return Authorization"
        'CommandDeleteRA
        Me.CommandDeleteRA.CategoryName = "RA"
        Me.CommandDeleteRA.Key = "CommandDeleteRA"
        Me.CommandDeleteRA.Name = "CommandDeleteRA"
        Me.CommandDeleteRA.Text = "Delete Return Authorization"
        'CommandViewRA
        Me.CommandViewRA.CategoryName = "RA"
        Me.CommandViewRA.Key = "CommandViewRA"
        Me.CommandViewRA.Name = "CommandViewRA"
        Me.CommandViewRA.Text = "View/Print Return Authorization"
        'CommandInovis
        Me.CommandInovis.CategoryName = "Inovis"
        Me.CommandInovis.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandInovisGenerateCSVselection1, Me.CommandInovisMakeCSVAllNew1, Me.CommandInovisMakeCSVAllStyles1})
        Me.CommandInovis.Key = "CommandInovis"
        Me.CommandInovis.Name = "CommandInovis"
        Me.CommandInovis.Text = "Inovis"
        'CommandInovisGenerateCSVselection1
        Me.CommandInovisGenerateCSVselection1.Key = "CommandInovisGenerateCSVselection"
        Me.CommandInovisGenerateCSVselection1.Name = "CommandInovisGenerateCSVselection1"
        'CommandInovisMakeCSVAllNew1
        Me.CommandInovisMakeCSVAllNew1.Key = "CommandInovisMakeCSVAllNew"
        Me.CommandInovisMakeCSVAllNew1.Name = "CommandInovisMakeCSVAllNew1"
        'CommandInovisMakeCSVAllStyles1
        Me.CommandInovisMakeCSVAllStyles1.Key = "CommandInovisMakeCSVAllStyles"
        Me.CommandInovisMakeCSVAllStyles1.Name = "CommandInovisMakeCSVAllStyles1"
        'CommandInovisGenerateCSVselection
        Me.CommandInovisGenerateCSVselection.CategoryName = "Inovis"
        Me.CommandInovisGenerateCSVselection.Key = "CommandInovisGenerateCSVselection"
        Me.CommandInovisGenerateCSVselection.Name = "CommandInovisGenerateCSVselection"
        Me.CommandInovisGenerateCSVselection.Text = "Generate CSV file From Selection"
        'CommandInovisMakeCSVAllNew
        Me.CommandInovisMakeCSVAllNew.CategoryName = "Inovis"
        Me.CommandInovisMakeCSVAllNew.Key = "CommandInovisMakeCSVAllNew"
        Me.CommandInovisMakeCSVAllNew.Name = "CommandInovisMakeCSVAllNew"
        Me.CommandInovisMakeCSVAllNew.Text = "Generate CSV file from All New UPC Codes"
        'CommandInovisMakeCSVAllStyles
        Me.CommandInovisMakeCSVAllStyles.CategoryName = "Inovis"
        Me.CommandInovisMakeCSVAllStyles.Key = "CommandInovisMakeCSVAllStyles"
        Me.CommandInovisMakeCSVAllStyles.Name = "CommandInovisMakeCSVAllStyles"
        Me.CommandInovisMakeCSVAllStyles.Text = "Generate CSV from All UPC Codes"
        'CommandNewStyle
        Me.CommandNewStyle.CategoryName = "Cost"
        Me.CommandNewStyle.Key = "CommandNewStyle"
        Me.CommandNewStyle.Name = "CommandNewStyle"
        Me.CommandNewStyle.Text = "New Style"
        'CommandEditStyle
        Me.CommandEditStyle.CategoryName = "Cost"
        Me.CommandEditStyle.Key = "CommandEditStyle"
        Me.CommandEditStyle.Name = "CommandEditStyle"
        Me.CommandEditStyle.Text = "Edit Style "
        'CommandViewStyle
        Me.CommandViewStyle.CategoryName = "Cost"
        Me.CommandViewStyle.Key = "CommandViewStyle"
        Me.CommandViewStyle.Name = "CommandViewStyle"
        Me.CommandViewStyle.Text = "View Style"
        'CommandDeleteStyle
        Me.CommandDeleteStyle.CategoryName = "Cost"
        Me.CommandDeleteStyle.Key = "CommandDeleteStyle"
        Me.CommandDeleteStyle.Name = "CommandDeleteStyle"
        Me.CommandDeleteStyle.Text = "Delete Style"
        'CommandInquireCostSheet
        Me.CommandInquireCostSheet.CategoryName = "Cost"
        Me.CommandInquireCostSheet.Key = "CommandInquireCostSheet"
        Me.CommandInquireCostSheet.Name = "CommandInquireCostSheet"
        Me.CommandInquireCostSheet.Text = "Inquire Cost Sheet"
        'CommandRecImport
        Me.CommandRecImport.CategoryName = "Import"
        Me.CommandRecImport.Key = "CommandRecImport"
        Me.CommandRecImport.Name = "CommandRecImport"
        Me.CommandRecImport.Text = "Recieve Contract"
        'CommandNewContract
        Me.CommandNewContract.CategoryName = "Import"
        Me.CommandNewContract.Key = "CommandNewContract"
        Me.CommandNewContract.Name = "CommandNewContract"
        Me.CommandNewContract.Text = "New Contract"
        'CommandEditContract
        Me.CommandEditContract.CategoryName = "Import"
        Me.CommandEditContract.Key = "CommandEditContract"
        Me.CommandEditContract.Name = "CommandEditContract"
        Me.CommandEditContract.Text = "Edit Contract"
        'CommandDeleteContract
        Me.CommandDeleteContract.CategoryName = "Import"
        Me.CommandDeleteContract.Key = "CommandDeleteContract"
        Me.CommandDeleteContract.Name = "CommandDeleteContract"
        Me.CommandDeleteContract.Text = "Delete Contract"
        'CommandViewContract
        Me.CommandViewContract.CategoryName = "Import"
        Me.CommandViewContract.Key = "CommandViewContract"
        Me.CommandViewContract.Name = "CommandViewContract"
        Me.CommandViewContract.Text = "View Contract"
        'CommandExportExcel
        Me.CommandExportExcel.Icon = CType(resources.GetObject("CommandExportExcel.Icon"), System.Drawing.Icon)
        Me.CommandExportExcel.Key = "CommandExportExcel"
        Me.CommandExportExcel.Name = "CommandExportExcel"
        Me.CommandExportExcel.Text = "Export to Excel"
        'CommandImportCost
        Me.CommandImportCost.CategoryName = "Import"
        Me.CommandImportCost.Key = "CommandImportCost"
        Me.CommandImportCost.Name = "CommandImportCost"
        Me.CommandImportCost.Text = "Actual Contract Cost"
        'CommandPicture
        Me.CommandPicture.CategoryName = "Image"
        Me.CommandPicture.Icon = CType(resources.GetObject("CommandPicture.Icon"), System.Drawing.Icon)
        Me.CommandPicture.Key = "CommandPicture"
        Me.CommandPicture.Name = "CommandPicture"
        Me.CommandPicture.Text = "Picture"
        'CommandSketch
        Me.CommandSketch.CategoryName = "Image"
        Me.CommandSketch.Icon = CType(resources.GetObject("CommandSketch.Icon"), System.Drawing.Icon)
        Me.CommandSketch.Key = "CommandSketch"
        Me.CommandSketch.Name = "CommandSketch"
        Me.CommandSketch.Text = "Sketch"
        'UiContextMenuA6170
        Me.UiContextMenuA6170.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA6170.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewPO1, Me.CommandEditPO1, Me.CommandDeletePO1, Me.CommandViewPO1, Me.Separator1, Me.CommandRecieve1, Me.CommandViewReciever1, Me.Separator7, Me.CommandNewMaterial2, Me.CommandEditMaterial2, Me.CommandDeleteMaterial2, Me.CommandViewMaterial2, Me.CommandA61702})
        Me.UiContextMenuA6170.Key = "ContextMenuA6170"
        'CommandNewPO1
        Me.CommandNewPO1.Key = "CommandNewPO"
        Me.CommandNewPO1.Name = "CommandNewPO1"
        'CommandEditPO1
        Me.CommandEditPO1.Key = "CommandEditPO"
        Me.CommandEditPO1.Name = "CommandEditPO1"
        'CommandDeletePO1
        Me.CommandDeletePO1.Key = "CommandDeletePO"
        Me.CommandDeletePO1.Name = "CommandDeletePO1"
        'CommandViewPO1
        Me.CommandViewPO1.Key = "CommandViewPO"
        Me.CommandViewPO1.Name = "CommandViewPO1"
        'Separator1
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        'CommandRecieve1
        Me.CommandRecieve1.Key = "CommandRecieve"
        Me.CommandRecieve1.Name = "CommandRecieve1"
        'CommandViewReciever1
        Me.CommandViewReciever1.Key = "CommandViewReciever"
        Me.CommandViewReciever1.Name = "CommandViewReciever1"
        'Separator7
        Me.Separator7.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator7.Key = "Separator"
        Me.Separator7.Name = "Separator7"
        'CommandNewMaterial2
        Me.CommandNewMaterial2.Key = "CommandNewMaterial"
        Me.CommandNewMaterial2.Name = "CommandNewMaterial2"
        'CommandEditMaterial2
        Me.CommandEditMaterial2.Key = "CommandEditMaterial"
        Me.CommandEditMaterial2.Name = "CommandEditMaterial2"
        'CommandDeleteMaterial2
        Me.CommandDeleteMaterial2.Key = "CommandDeleteMaterial"
        Me.CommandDeleteMaterial2.Name = "CommandDeleteMaterial2"
        'CommandViewMaterial2
        Me.CommandViewMaterial2.Key = "CommandViewMaterial"
        Me.CommandViewMaterial2.Name = "CommandViewMaterial2"
        'CommandA61702
        Me.CommandA61702.Key = "CommandA6170"
        Me.CommandA61702.Name = "CommandA61702"
        'UiContextMenuA1400
        Me.UiContextMenuA1400.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA1400.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewStyle1, Me.CommandEditStyle1, Me.CommandDeleteStyle1, Me.CommandViewStyle1, Me.Separator24, Me.CommandNewCostSheet1, Me.CommandCopyCostSheet1, Me.CommandEditCostSheet1, Me.CommandPrintCostSheet1, Me.CommandInquireCostSheet1, Me.CommandViewCostSheet1, Me.Separator10, Me.CommandUpdateImage1, Me.Separator29, Me.CommandExportExcel2})
        Me.UiContextMenuA1400.Key = "ContextMenuA1400"
        'CommandNewStyle1
        Me.CommandNewStyle1.Key = "CommandNewStyle"
        Me.CommandNewStyle1.Name = "CommandNewStyle1"
        'CommandEditStyle1
        Me.CommandEditStyle1.Key = "CommandEditStyle"
        Me.CommandEditStyle1.Name = "CommandEditStyle1"
        'CommandDeleteStyle1
        Me.CommandDeleteStyle1.Key = "CommandDeleteStyle"
        Me.CommandDeleteStyle1.Name = "CommandDeleteStyle1"
        'CommandViewStyle1
        Me.CommandViewStyle1.Key = "CommandViewStyle"
        Me.CommandViewStyle1.Name = "CommandViewStyle1"
        'Separator24
        Me.Separator24.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator24.Key = "Separator"
        Me.Separator24.Name = "Separator24"
        'CommandNewCostSheet1
        Me.CommandNewCostSheet1.Key = "CommandNewCostSheet"
        Me.CommandNewCostSheet1.Name = "CommandNewCostSheet1"
        'CommandCopyCostSheet1
        Me.CommandCopyCostSheet1.Key = "CommandCopyCostSheet"
        Me.CommandCopyCostSheet1.Name = "CommandCopyCostSheet1"
        'CommandEditCostSheet1
        Me.CommandEditCostSheet1.Key = "CommandEditCostSheet"
        Me.CommandEditCostSheet1.Name = "CommandEditCostSheet1"
        'CommandPrintCostSheet1
        Me.CommandPrintCostSheet1.Key = "CommandPrintCostSheet"
        Me.CommandPrintCostSheet1.Name = "CommandPrintCostSheet1"
        'CommandInquireCostSheet1
        Me.CommandInquireCostSheet1.Key = "CommandInquireCostSheet"
        Me.CommandInquireCostSheet1.Name = "CommandInquireCostSheet1"
        'CommandViewCostSheet1
        Me.CommandViewCostSheet1.Key = "CommandViewCostSheet"
        Me.CommandViewCostSheet1.Name = "CommandViewCostSheet1"
        'Separator10
        Me.Separator10.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator10.Key = "Separator"
        Me.Separator10.Name = "Separator10"
        'CommandUpdateImage1
        Me.CommandUpdateImage1.Key = "CommandUpdateImage"
        Me.CommandUpdateImage1.Name = "CommandUpdateImage1"
        'Separator29
        Me.Separator29.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator29.Key = "Separator"
        Me.Separator29.Name = "Separator29"
        'CommandExportExcel2
        Me.CommandExportExcel2.Key = "CommandExportExcel"
        Me.CommandExportExcel2.Name = "CommandExportExcel2"
        'UiContextMenuB0000
        Me.UiContextMenuB0000.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuB0000.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandPTbycustlog1, Me.CommandPTbyBilltoLog1, Me.CommandPTForceCutNo1, Me.CommandPTForceStyle1, Me.Separator2, Me.CommandAddLine1, Me.CommandEditOrder1, Me.CommandEditOrderDet1, Me.Separator30, Me.CommandExportExcel3})
        Me.UiContextMenuB0000.Key = "ContextMenuB0000"
        'CommandPTbycustlog1
        Me.CommandPTbycustlog1.Key = "CommandPTbycustlog"
        Me.CommandPTbycustlog1.Name = "CommandPTbycustlog1"
        'CommandPTbyBilltoLog1
        Me.CommandPTbyBilltoLog1.Key = "CommandPTbyBilltoLog"
        Me.CommandPTbyBilltoLog1.Name = "CommandPTbyBilltoLog1"
        'CommandPTForceCutNo1
        Me.CommandPTForceCutNo1.Key = "CommandPTForceCutNo"
        Me.CommandPTForceCutNo1.Name = "CommandPTForceCutNo1"
        'CommandPTForceStyle1
        Me.CommandPTForceStyle1.Key = "CommandPTForceStyle"
        Me.CommandPTForceStyle1.Name = "CommandPTForceStyle1"
        'Separator2
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        'CommandAddLine1
        Me.CommandAddLine1.Key = "CommandAddLine"
        Me.CommandAddLine1.Name = "CommandAddLine1"
        'CommandEditOrder1
        Me.CommandEditOrder1.Key = "CommandEditOrder"
        Me.CommandEditOrder1.Name = "CommandEditOrder1"
        'CommandEditOrderDet1
        Me.CommandEditOrderDet1.Key = "CommandEditOrderDet"
        Me.CommandEditOrderDet1.Name = "CommandEditOrderDet1"
        'Separator30
        Me.Separator30.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator30.Key = "Separator"
        Me.Separator30.Name = "Separator30"
        'CommandExportExcel3
        Me.CommandExportExcel3.Key = "CommandExportExcel"
        Me.CommandExportExcel3.Name = "CommandExportExcel3"
        'UiContextMenuA3070
        Me.UiContextMenuA3070.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA3070.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandRecCut1, Me.Separator5, Me.CommandNewCut1, Me.CommandEditCut1, Me.CommandDeleteCut1, Me.Separator3, Me.CommandViewCut1, Me.Separator12, Me.CommandA56001, Me.Separator31, Me.CommandExportExcel4})
        Me.UiContextMenuA3070.Key = "ContextMenuA3070"
        'CommandRecCut1
        Me.CommandRecCut1.Key = "CommandRecCut"
        Me.CommandRecCut1.Name = "CommandRecCut1"
        'Separator5
        Me.Separator5.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator5.Key = "Separator"
        Me.Separator5.Name = "Separator5"
        'CommandNewCut1
        Me.CommandNewCut1.Key = "CommandNewCut"
        Me.CommandNewCut1.Name = "CommandNewCut1"
        'CommandEditCut1
        Me.CommandEditCut1.Key = "CommandEditCut"
        Me.CommandEditCut1.Name = "CommandEditCut1"
        'CommandDeleteCut1
        Me.CommandDeleteCut1.Key = "CommandDeleteCut"
        Me.CommandDeleteCut1.Name = "CommandDeleteCut1"
        'Separator3
        Me.Separator3.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator3.Key = "Separator"
        Me.Separator3.Name = "Separator3"
        'CommandViewCut1
        Me.CommandViewCut1.Key = "CommandViewCut"
        Me.CommandViewCut1.Name = "CommandViewCut1"
        'Separator12
        Me.Separator12.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator12.Key = "Separator"
        Me.Separator12.Name = "Separator12"
        'CommandA56001
        Me.CommandA56001.Key = "CommandA5600"
        Me.CommandA56001.Name = "CommandA56001"
        'Separator31
        Me.Separator31.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator31.Key = "Separator"
        Me.Separator31.Name = "Separator31"
        'CommandExportExcel4
        Me.CommandExportExcel4.Key = "CommandExportExcel"
        Me.CommandExportExcel4.Name = "CommandExportExcel4"
        'UiContextMenuA8400
        Me.UiContextMenuA8400.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA8400.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandInvoice1, Me.Separator4, Me.CommandAddLine2, Me.CommandEditOrder2, Me.CommandEditOrderDet2, Me.Separator32, Me.CommandExportExcel5})
        Me.UiContextMenuA8400.Key = "ContextMenuA8400"
        'CommandInvoice1
        Me.CommandInvoice1.Key = "CommandInvoice"
        Me.CommandInvoice1.Name = "CommandInvoice1"
        'Separator4
        Me.Separator4.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator4.Key = "Separator"
        Me.Separator4.Name = "Separator4"
        'CommandAddLine2
        Me.CommandAddLine2.Key = "CommandAddLine"
        Me.CommandAddLine2.Name = "CommandAddLine2"
        'CommandEditOrder2
        Me.CommandEditOrder2.Key = "CommandEditOrder"
        Me.CommandEditOrder2.Name = "CommandEditOrder2"
        'CommandEditOrderDet2
        Me.CommandEditOrderDet2.Key = "CommandEditOrderDet"
        Me.CommandEditOrderDet2.Name = "CommandEditOrderDet2"
        'Separator32
        Me.Separator32.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator32.Key = "Separator"
        Me.Separator32.Name = "Separator32"
        'CommandExportExcel5
        Me.CommandExportExcel5.Key = "CommandExportExcel"
        Me.CommandExportExcel5.Name = "CommandExportExcel5"
        'UiContextMenuA6150
        Me.UiContextMenuA6150.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA6150.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewMaterial1, Me.CommandEditMaterial1, Me.CommandDeleteMaterial1, Me.CommandViewMaterial1, Me.CommandA61701, Me.Separator6, Me.CommandNewPOfor1, Me.Separator11, Me.CommandUpdateImage2, Me.Separator33, Me.CommandExportExcel6})
        Me.UiContextMenuA6150.Key = "ContextMenuA6150"
        'CommandNewMaterial1
        Me.CommandNewMaterial1.Key = "CommandNewMaterial"
        Me.CommandNewMaterial1.Name = "CommandNewMaterial1"
        'CommandEditMaterial1
        Me.CommandEditMaterial1.Key = "CommandEditMaterial"
        Me.CommandEditMaterial1.Name = "CommandEditMaterial1"
        'CommandDeleteMaterial1
        Me.CommandDeleteMaterial1.Key = "CommandDeleteMaterial"
        Me.CommandDeleteMaterial1.Name = "CommandDeleteMaterial1"
        'CommandViewMaterial1
        Me.CommandViewMaterial1.Key = "CommandViewMaterial"
        Me.CommandViewMaterial1.Name = "CommandViewMaterial1"
        'CommandA61701
        Me.CommandA61701.Key = "CommandA6170"
        Me.CommandA61701.Name = "CommandA61701"
        'Separator6
        Me.Separator6.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator6.Key = "Separator"
        Me.Separator6.Name = "Separator6"
        'CommandNewPOfor1
        Me.CommandNewPOfor1.Key = "CommandNewPOfor"
        Me.CommandNewPOfor1.Name = "CommandNewPOfor1"
        'Separator11
        Me.Separator11.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator11.Key = "Separator"
        Me.Separator11.Name = "Separator11"
        'CommandUpdateImage2
        Me.CommandUpdateImage2.Key = "CommandUpdateImage"
        Me.CommandUpdateImage2.Name = "CommandUpdateImage2"
        'Separator33
        Me.Separator33.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator33.Key = "Separator"
        Me.Separator33.Name = "Separator33"
        'CommandExportExcel6
        Me.CommandExportExcel6.Key = "CommandExportExcel"
        Me.CommandExportExcel6.Name = "CommandExportExcel6"
        'UiContextMenuA2000
        Me.UiContextMenuA2000.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA2000.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewOrder1, Me.CommandEditOrder3, Me.CommandEditOrderDet3, Me.CommandAddLine3, Me.CommandViewOrder1, Me.Separator8, Me.CommandPTbycustlog2, Me.Separator28, Me.CommandExportExcel1})
        Me.UiContextMenuA2000.Key = "ContextMenuA2000"
        'CommandNewOrder1
        Me.CommandNewOrder1.Key = "CommandNewOrder"
        Me.CommandNewOrder1.Name = "CommandNewOrder1"
        'CommandEditOrder3
        Me.CommandEditOrder3.Key = "CommandEditOrder"
        Me.CommandEditOrder3.Name = "CommandEditOrder3"
        'CommandEditOrderDet3
        Me.CommandEditOrderDet3.Key = "CommandEditOrderDet"
        Me.CommandEditOrderDet3.Name = "CommandEditOrderDet3"
        'CommandAddLine3
        Me.CommandAddLine3.Key = "CommandAddLine"
        Me.CommandAddLine3.Name = "CommandAddLine3"
        'CommandViewOrder1
        Me.CommandViewOrder1.Key = "CommandViewOrder"
        Me.CommandViewOrder1.Name = "CommandViewOrder1"
        'Separator8
        Me.Separator8.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator8.Key = "Separator"
        Me.Separator8.Name = "Separator8"
        'CommandPTbycustlog2
        Me.CommandPTbycustlog2.Key = "CommandPTbycustlog"
        Me.CommandPTbycustlog2.Name = "CommandPTbycustlog2"
        'Separator28
        Me.Separator28.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator28.Key = "Separator"
        Me.Separator28.Name = "Separator28"
        'CommandExportExcel1
        Me.CommandExportExcel1.Key = "CommandExportExcel"
        Me.CommandExportExcel1.Name = "CommandExportExcel1"
        'UiContextMenuA7100
        Me.UiContextMenuA7100.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA7100.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewCustomer1, Me.CommandEditCustomer1, Me.CommandDeleteCustomer1, Me.CommandViewCustomer1, Me.Separator9, Me.CommandEnterOrder1, Me.Separator34, Me.CommandExportExcel7})
        Me.UiContextMenuA7100.Key = "ContextMenuA7100"
        'CommandNewCustomer1
        Me.CommandNewCustomer1.Key = "CommandNewCustomer"
        Me.CommandNewCustomer1.Name = "CommandNewCustomer1"
        'CommandEditCustomer1
        Me.CommandEditCustomer1.Key = "CommandEditCustomer"
        Me.CommandEditCustomer1.Name = "CommandEditCustomer1"
        'CommandDeleteCustomer1
        Me.CommandDeleteCustomer1.Key = "CommandDeleteCustomer"
        Me.CommandDeleteCustomer1.Name = "CommandDeleteCustomer1"
        'CommandViewCustomer1
        Me.CommandViewCustomer1.Key = "CommandViewCustomer"
        Me.CommandViewCustomer1.Name = "CommandViewCustomer1"
        'Separator9
        Me.Separator9.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator9.Key = "Separator"
        Me.Separator9.Name = "Separator9"
        'CommandEnterOrder1
        Me.CommandEnterOrder1.Key = "CommandEnterOrder"
        Me.CommandEnterOrder1.Name = "CommandEnterOrder1"
        'Separator34
        Me.Separator34.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator34.Key = "Separator"
        Me.Separator34.Name = "Separator34"
        'CommandExportExcel7
        Me.CommandExportExcel7.Key = "CommandExportExcel"
        Me.CommandExportExcel7.Name = "CommandExportExcel7"
        'UiContextMenuTELRENOR
        Me.UiContextMenuTELRENOR.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuTELRENOR.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandADDContractor1, Me.CommandEDITContractor1, Me.CommandDELContractor1, Me.CommandVIEWContractor1, Me.Separator35, Me.CommandExportExcel8})
        Me.UiContextMenuTELRENOR.Key = "ContextMenuTELRENOR"
        'CommandADDContractor1
        Me.CommandADDContractor1.Key = "CommandADDContractor"
        Me.CommandADDContractor1.Name = "CommandADDContractor1"
        'CommandEDITContractor1
        Me.CommandEDITContractor1.Key = "CommandEDITContractor"
        Me.CommandEDITContractor1.Name = "CommandEDITContractor1"
        'CommandDELContractor1
        Me.CommandDELContractor1.Key = "CommandDELContractor"
        Me.CommandDELContractor1.Name = "CommandDELContractor1"
        'CommandVIEWContractor1
        Me.CommandVIEWContractor1.Key = "CommandVIEWContractor"
        Me.CommandVIEWContractor1.Name = "CommandVIEWContractor1"
        'Separator35
        Me.Separator35.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator35.Key = "Separator"
        Me.Separator35.Name = "Separator35"
        'CommandExportExcel8
        Me.CommandExportExcel8.Key = "CommandExportExcel"
        Me.CommandExportExcel8.Name = "CommandExportExcel8"
        'UiContextMenuA6240
        Me.UiContextMenuA6240.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA6240.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandA62402, Me.CommandA56003, Me.CommandA52301, Me.Separator13, Me.CommandNewCut2, Me.CommandNewContract2, Me.Separator14, Me.CommandNewOrder2, Me.CommandEditOrder4, Me.CommandEditOrderDet4, Me.CommandAddLine4, Me.Separator16, Me.CommandViewOrder2, Me.Separator36, Me.CommandExportExcel9})
        Me.UiContextMenuA6240.Key = "ContextMenuA6240"
        'CommandA62402
        Me.CommandA62402.Key = "CommandA6240"
        Me.CommandA62402.Name = "CommandA62402"
        Me.CommandA62402.Text = "Allocate Fabric to Cut to Orders"
        'CommandA56003
        Me.CommandA56003.Key = "CommandA5600"
        Me.CommandA56003.Name = "CommandA56003"
        'CommandA52301
        Me.CommandA52301.Key = "CommandA5230"
        Me.CommandA52301.Name = "CommandA52301"
        'Separator13
        Me.Separator13.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator13.Key = "Separator"
        Me.Separator13.Name = "Separator13"
        'CommandNewCut2
        Me.CommandNewCut2.Key = "CommandNewCut"
        Me.CommandNewCut2.Name = "CommandNewCut2"
        'CommandNewContract2
        Me.CommandNewContract2.Key = "CommandNewContract"
        Me.CommandNewContract2.Name = "CommandNewContract2"
        'Separator14
        Me.Separator14.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator14.Key = "Separator"
        Me.Separator14.Name = "Separator14"
        'CommandNewOrder2
        Me.CommandNewOrder2.Key = "CommandNewOrder"
        Me.CommandNewOrder2.Name = "CommandNewOrder2"
        'CommandEditOrder4
        Me.CommandEditOrder4.Key = "CommandEditOrder"
        Me.CommandEditOrder4.Name = "CommandEditOrder4"
        'CommandEditOrderDet4
        Me.CommandEditOrderDet4.Key = "CommandEditOrderDet"
        Me.CommandEditOrderDet4.Name = "CommandEditOrderDet4"
        'CommandAddLine4
        Me.CommandAddLine4.Key = "CommandAddLine"
        Me.CommandAddLine4.Name = "CommandAddLine4"
        'Separator16
        Me.Separator16.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator16.Key = "Separator"
        Me.Separator16.Name = "Separator16"
        'CommandViewOrder2
        Me.CommandViewOrder2.Key = "CommandViewOrder"
        Me.CommandViewOrder2.Name = "CommandViewOrder2"
        'Separator36
        Me.Separator36.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator36.Key = "Separator"
        Me.Separator36.Name = "Separator36"
        'CommandExportExcel9
        Me.CommandExportExcel9.Key = "CommandExportExcel"
        Me.CommandExportExcel9.Name = "CommandExportExcel9"
        'UiContextMenuA3700
        Me.UiContextMenuA3700.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA3700.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewCut3, Me.CommandEditCut3, Me.CommandDeleteCut3, Me.Separator15, Me.CommandViewCut3, Me.Separator19, Me.CommandEditOrder6, Me.CommandEditOrderDet6, Me.Separator20, Me.CommandViewOrder4, Me.Separator37, Me.CommandExportExcel10})
        Me.UiContextMenuA3700.Key = "ContextMenuA3700"
        'CommandNewCut3
        Me.CommandNewCut3.Key = "CommandNewCut"
        Me.CommandNewCut3.Name = "CommandNewCut3"
        'CommandEditCut3
        Me.CommandEditCut3.Key = "CommandEditCut"
        Me.CommandEditCut3.Name = "CommandEditCut3"
        'CommandDeleteCut3
        Me.CommandDeleteCut3.Key = "CommandDeleteCut"
        Me.CommandDeleteCut3.Name = "CommandDeleteCut3"
        'Separator15
        Me.Separator15.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator15.Key = "Separator"
        Me.Separator15.Name = "Separator15"
        'CommandViewCut3
        Me.CommandViewCut3.Key = "CommandViewCut"
        Me.CommandViewCut3.Name = "CommandViewCut3"
        'Separator19
        Me.Separator19.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator19.Key = "Separator"
        Me.Separator19.Name = "Separator19"
        'CommandEditOrder6
        Me.CommandEditOrder6.Key = "CommandEditOrder"
        Me.CommandEditOrder6.Name = "CommandEditOrder6"
        'CommandEditOrderDet6
        Me.CommandEditOrderDet6.Key = "CommandEditOrderDet"
        Me.CommandEditOrderDet6.Name = "CommandEditOrderDet6"
        'Separator20
        Me.Separator20.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator20.Key = "Separator"
        Me.Separator20.Name = "Separator20"
        'CommandViewOrder4
        Me.CommandViewOrder4.Key = "CommandViewOrder"
        Me.CommandViewOrder4.Name = "CommandViewOrder4"
        'Separator37
        Me.Separator37.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator37.Key = "Separator"
        Me.Separator37.Name = "Separator37"
        'CommandExportExcel10
        Me.CommandExportExcel10.Key = "CommandExportExcel"
        Me.CommandExportExcel10.Name = "CommandExportExcel10"
        'UiContextMenuA8900
        Me.UiContextMenuA8900.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA8900.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewRA1, Me.CommandEditRA1, Me.CommandDeleteRA1, Me.Separator21, Me.CommandViewRA1, Me.Separator38, Me.CommandExportExcel11})
        Me.UiContextMenuA8900.Key = "ContextMenuA8900"
        'CommandNewRA1
        Me.CommandNewRA1.Key = "CommandNewRA"
        Me.CommandNewRA1.Name = "CommandNewRA1"
        'CommandEditRA1
        Me.CommandEditRA1.Key = "CommandEditRA"
        Me.CommandEditRA1.Name = "CommandEditRA1"
        'CommandDeleteRA1
        Me.CommandDeleteRA1.Key = "CommandDeleteRA"
        Me.CommandDeleteRA1.Name = "CommandDeleteRA1"
        'Separator21
        Me.Separator21.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator21.Key = "Separator"
        Me.Separator21.Name = "Separator21"
        'CommandViewRA1
        Me.CommandViewRA1.Key = "CommandViewRA"
        Me.CommandViewRA1.Name = "CommandViewRA1"
        'Separator38
        Me.Separator38.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator38.Key = "Separator"
        Me.Separator38.Name = "Separator38"
        'CommandExportExcel11
        Me.CommandExportExcel11.Key = "CommandExportExcel"
        Me.CommandExportExcel11.Name = "CommandExportExcel11"
        'UiContextMenuA1750
        Me.UiContextMenuA1750.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuA1750.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandNewCostSheet2, Me.CommandEditCostSheet2, Me.CommandCopyCostSheet2, Me.CommandViewCostSheet2, Me.CommandPrintCostSheet2, Me.Separator22, Me.CommandInovis1, Me.Separator23, Me.CommandUpdateImage3, Me.Separator39, Me.CommandExportExcel12})
        Me.UiContextMenuA1750.Key = "ContextMenuA1750"
        'CommandNewCostSheet2
        Me.CommandNewCostSheet2.Key = "CommandNewCostSheet"
        Me.CommandNewCostSheet2.Name = "CommandNewCostSheet2"
        'CommandEditCostSheet2
        Me.CommandEditCostSheet2.Key = "CommandEditCostSheet"
        Me.CommandEditCostSheet2.Name = "CommandEditCostSheet2"
        'CommandCopyCostSheet2
        Me.CommandCopyCostSheet2.Key = "CommandCopyCostSheet"
        Me.CommandCopyCostSheet2.Name = "CommandCopyCostSheet2"
        'CommandViewCostSheet2
        Me.CommandViewCostSheet2.Key = "CommandViewCostSheet"
        Me.CommandViewCostSheet2.Name = "CommandViewCostSheet2"
        'CommandPrintCostSheet2
        Me.CommandPrintCostSheet2.Key = "CommandPrintCostSheet"
        Me.CommandPrintCostSheet2.Name = "CommandPrintCostSheet2"
        'Separator22
        Me.Separator22.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator22.Key = "Separator"
        Me.Separator22.Name = "Separator22"
        'CommandInovis1
        Me.CommandInovis1.Key = "CommandInovis"
        Me.CommandInovis1.Name = "CommandInovis1"
        'Separator23
        Me.Separator23.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator23.Key = "Separator"
        Me.Separator23.Name = "Separator23"
        'CommandUpdateImage3
        Me.CommandUpdateImage3.Key = "CommandUpdateImage"
        Me.CommandUpdateImage3.Name = "CommandUpdateImage3"
        'Separator39
        Me.Separator39.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator39.Key = "Separator"
        Me.Separator39.Name = "Separator39"
        'CommandExportExcel12
        Me.CommandExportExcel12.Key = "CommandExportExcel"
        Me.CommandExportExcel12.Name = "CommandExportExcel12"
        'UiContextMenuI3080
        Me.UiContextMenuI3080.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuI3080.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandRecImport1, Me.Separator25, Me.CommandNewContract1, Me.CommandEditContract1, Me.CommandDeleteContract1, Me.Separator26, Me.CommandViewContract1, Me.Separator27, Me.CommandA56002, Me.Separator40, Me.CommandUpdateImage4, Me.Separator43, Me.CommandExportExcel13})
        Me.UiContextMenuI3080.Key = "ContextMenuI3080"
        'CommandRecImport1
        Me.CommandRecImport1.Key = "CommandRecImport"
        Me.CommandRecImport1.Name = "CommandRecImport1"
        'Separator25
        Me.Separator25.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator25.Key = "Separator"
        Me.Separator25.Name = "Separator25"
        'CommandNewContract1
        Me.CommandNewContract1.Key = "CommandNewContract"
        Me.CommandNewContract1.Name = "CommandNewContract1"
        'CommandEditContract1
        Me.CommandEditContract1.Key = "CommandEditContract"
        Me.CommandEditContract1.Name = "CommandEditContract1"
        'CommandDeleteContract1
        Me.CommandDeleteContract1.Key = "CommandDeleteContract"
        Me.CommandDeleteContract1.Name = "CommandDeleteContract1"
        'Separator26
        Me.Separator26.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator26.Key = "Separator"
        Me.Separator26.Name = "Separator26"
        'CommandViewContract1
        Me.CommandViewContract1.Key = "CommandViewContract"
        Me.CommandViewContract1.Name = "CommandViewContract1"
        'Separator27
        Me.Separator27.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator27.Key = "Separator"
        Me.Separator27.Name = "Separator27"
        'CommandA56002
        Me.CommandA56002.Key = "CommandA5600"
        Me.CommandA56002.Name = "CommandA56002"
        'Separator40
        Me.Separator40.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator40.Key = "Separator"
        Me.Separator40.Name = "Separator40"
        'CommandUpdateImage4
        Me.CommandUpdateImage4.Key = "CommandUpdateImage"
        Me.CommandUpdateImage4.Name = "CommandUpdateImage4"
        'Separator43
        Me.Separator43.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator43.Key = "Separator"
        Me.Separator43.Name = "Separator43"
        'CommandExportExcel13
        Me.CommandExportExcel13.Key = "CommandExportExcel"
        Me.CommandExportExcel13.Name = "CommandExportExcel13"
        'UiContextMenuMCP242
        Me.UiContextMenuMCP242.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuMCP242.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandReleaseOrder1, Me.Separator41, Me.CommandExportExcel14})
        Me.UiContextMenuMCP242.Key = "ContextMenuMCP242"
        'CommandReleaseOrder1
        Me.CommandReleaseOrder1.Key = "CommandReleaseOrder"
        Me.CommandReleaseOrder1.Name = "CommandReleaseOrder1"
        'Separator41
        Me.Separator41.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator41.Key = "Separator"
        Me.Separator41.Name = "Separator41"
        'CommandExportExcel14
        Me.CommandExportExcel14.Key = "CommandExportExcel"
        Me.CommandExportExcel14.Name = "CommandExportExcel14"
        'UiContextMenuI3200
        Me.UiContextMenuI3200.CommandManager = Me.UiCommandManager1
        Me.UiContextMenuI3200.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.CommandViewContract2, Me.CommandImportCost1, Me.Separator42, Me.CommandExportExcel15})
        Me.UiContextMenuI3200.Key = "ContextMenuI3200"
        'CommandViewContract2
        Me.CommandViewContract2.Key = "CommandViewContract"
        Me.CommandViewContract2.Name = "CommandViewContract2"
        'CommandImportCost1
        Me.CommandImportCost1.Key = "CommandImportCost"
        Me.CommandImportCost1.Name = "CommandImportCost1"
        'Separator42
        Me.Separator42.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator42.Key = "Separator"
        Me.Separator42.Name = "Separator42"
        'CommandExportExcel15
        Me.CommandExportExcel15.Key = "CommandExportExcel"
        Me.CommandExportExcel15.Name = "CommandExportExcel15"
        'LeftRebar1
        Me.LeftRebar1.CommandManager = Me.UiCommandManager1
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 296)
        'RightRebar1
        Me.RightRebar1.CommandManager = Me.UiCommandManager1
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(400, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 296)
        'TopRebar1
        Me.TopRebar1.CommandManager = Me.UiCommandManager1
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(656, 0)
        'PanelWait
        Me.PanelWait.Controls.Add(Me.LabelWait)
        Me.PanelWait.Controls.Add(Me.GridEXMain)
        Me.PanelWait.Controls.Add(Me.UiProgressBar1)
        Me.PanelWait.Cursor = System.Windows.Forms.Cursors.Default
        Me.PanelWait.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelWait.EndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PanelWait.Location = New System.Drawing.Point(0, 45)
        Me.PanelWait.Name = "PanelWait"
        Me.PanelWait.Size = New System.Drawing.Size(656, 331)
        Me.PanelWait.StartColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PanelWait.TabIndex = 9
        'LabelWait
        Me.LabelWait.BackColor = System.Drawing.Color.Transparent
        Me.LabelWait.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWait.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelWait.Location = New System.Drawing.Point(0, 0)
        Me.LabelWait.Name = "LabelWait"
        Me.LabelWait.Size = New System.Drawing.Size(656, 48)
        Me.LabelWait.TabIndex = 11
        Me.LabelWait.Text = "One moment Please..."
        'UiProgressBar1
        Me.UiProgressBar1.BackgroundFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.UiProgressBar1.BackgroundFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.UiProgressBar1.BackgroundFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Diagonal
        Me.UiProgressBar1.BorderStyle = Janus.Windows.UI.BorderStyle.Rounded
        Me.UiProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UiProgressBar1.FlatBorderColor = System.Drawing.Color.LightSteelBlue
        Me.UiProgressBar1.Location = New System.Drawing.Point(0, 308)
        Me.UiProgressBar1.Name = "UiProgressBar1"
        Me.UiProgressBar1.ProgressFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UiProgressBar1.ProgressFormatStyle.BackColorGradient = System.Drawing.Color.Yellow
        Me.UiProgressBar1.ProgressFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.UiProgressBar1.ProgressFormatStyle.ForeColor = System.Drawing.Color.White
        Me.UiProgressBar1.Size = New System.Drawing.Size(656, 23)
        Me.UiProgressBar1.StringAlignment = System.Drawing.StringAlignment.Near
        Me.UiProgressBar1.TabIndex = 13
        Me.UiProgressBar1.TabStop = False
        Me.UiProgressBar1.UseThemes = False
        Me.UiProgressBar1.Value = 50
        Me.UiProgressBar1.Visible = False
        Me.UiProgressBar1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        'Separator17
        Me.Separator17.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator17.Key = "Separator"
        Me.Separator17.Name = "Separator17"
        'CommandEditOrder5
        Me.CommandEditOrder5.Key = "CommandEditOrder"
        Me.CommandEditOrder5.Name = "CommandEditOrder5"
        'CommandEditOrderDet5
        Me.CommandEditOrderDet5.Key = "CommandEditOrderDet"
        Me.CommandEditOrderDet5.Name = "CommandEditOrderDet5"
        'Separator18
        Me.Separator18.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator18.Key = "Separator"
        Me.Separator18.Name = "Separator18"
        'CommandViewOrder3
        Me.CommandViewOrder3.Key = "CommandViewOrder"
        Me.CommandViewOrder3.Name = "CommandViewOrder3"
        'GridEXExporter1
        Me.GridEXExporter1.GridEX = Me.GridEXMain
        Me.GridEXExporter1.IncludeChildTables = True
        'SaveFileDialog1
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "Excel Files|*.xls"
        Me.SaveFileDialog1.Title = "Export Grid to Excel"
        'FilterEditor1
        Me.FilterEditor1.AutoApply = True
        Me.FilterEditor1.AutomaticHeightResize = True
        Me.FilterEditor1.BackColor = System.Drawing.Color.Transparent
        Me.FilterEditor1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterEditor1.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseFormatStyle
        Me.FilterEditor1.Location = New System.Drawing.Point(0, 0)
        Me.FilterEditor1.MinSize = New System.Drawing.Size(16, 45)
        Me.FilterEditor1.Name = "FilterEditor1"
        Me.FilterEditor1.ScrollMode = Janus.Windows.UI.Dock.ScrollMode.Auto
        Me.FilterEditor1.ScrollStep = 15
        Me.FilterEditor1.Size = New System.Drawing.Size(656, 45)
        Me.FilterEditor1.SortFieldList = False
        Me.FilterEditor1.SourceControl = Me.GridEXMain
        'UCGridMain
        Me.Controls.Add(Me.PanelWait)
        Me.Controls.Add(Me.FilterEditor1)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "UCGridMain"
        Me.Size = New System.Drawing.Size(656, 376)
        CType(Me.GridEXMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA6170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA1400, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuB0000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA3070, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA8400, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA6150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA2000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA7100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuTELRENOR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA6240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA3700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA8900, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuA1750, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuI3080, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuMCP242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenuI3200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWait.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
