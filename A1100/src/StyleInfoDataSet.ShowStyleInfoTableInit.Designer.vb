Option Strict Off
Option Explicit On

Partial Public Class StyleInfoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShowStyleInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHOUSE = New Global.System.Data.DataColumn("HOUSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHOUSE)
            Me._columnSTYLE_CLR = New Global.System.Data.DataColumn("STYLE/CLR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSTYLE_CLR.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_STYLE_CLR")
            Me._columnSTYLE_CLR.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_STYLE_CLRColumn")
            Me._columnSTYLE_CLR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSTYLE_CLR")
            Me._columnSTYLE_CLR.ExtendedProperties.Add("Generator_UserColumnName", "STYLE/CLR")
            MyBase.Columns.Add(Me._columnSTYLE_CLR)
            Me.columnTP = New Global.System.Data.DataColumn("TP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP)
            Me._columnDESCR_1 = New Global.System.Data.DataColumn("DESCR-1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDESCR_1.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DESCR_1")
            Me._columnDESCR_1.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DESCR_1Column")
            Me._columnDESCR_1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDESCR_1")
            Me._columnDESCR_1.ExtendedProperties.Add("Generator_UserColumnName", "DESCR-1")
            MyBase.Columns.Add(Me._columnDESCR_1)
            Me._columnDESCR_2 = New Global.System.Data.DataColumn("DESCR-2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDESCR_2.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DESCR_2")
            Me._columnDESCR_2.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DESCR_2Column")
            Me._columnDESCR_2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDESCR_2")
            Me._columnDESCR_2.ExtendedProperties.Add("Generator_UserColumnName", "DESCR-2")
            MyBase.Columns.Add(Me._columnDESCR_2)
            Me._columnLONG_DESCR = New Global.System.Data.DataColumn("LONG-DESCR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnLONG_DESCR.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_LONG_DESCR")
            Me._columnLONG_DESCR.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_LONG_DESCRColumn")
            Me._columnLONG_DESCR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnLONG_DESCR")
            Me._columnLONG_DESCR.ExtendedProperties.Add("Generator_UserColumnName", "LONG-DESCR")
            MyBase.Columns.Add(Me._columnLONG_DESCR)
            Me._columnNRMA_COLOR = New Global.System.Data.DataColumn("NRMA-COLOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnNRMA_COLOR.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_NRMA_COLOR")
            Me._columnNRMA_COLOR.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_NRMA_COLORColumn")
            Me._columnNRMA_COLOR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnNRMA_COLOR")
            Me._columnNRMA_COLOR.ExtendedProperties.Add("Generator_UserColumnName", "NRMA-COLOR")
            MyBase.Columns.Add(Me._columnNRMA_COLOR)
            Me.columnSEASON = New Global.System.Data.DataColumn("SEASON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASON)
            Me.columnSeasonName = New Global.System.Data.DataColumn("SeasonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeasonName)
            Me.columnDIVISION = New Global.System.Data.DataColumn("DIVISION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVISION)
            Me.columnDivisionName = New Global.System.Data.DataColumn("DivisionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionName)
            Me._columnCOOR_GRP = New Global.System.Data.DataColumn("COOR-GRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOOR_GRP.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_COOR_GRP")
            Me._columnCOOR_GRP.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_COOR_GRPColumn")
            Me._columnCOOR_GRP.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOOR_GRP")
            Me._columnCOOR_GRP.ExtendedProperties.Add("Generator_UserColumnName", "COOR-GRP")
            MyBase.Columns.Add(Me._columnCOOR_GRP)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me._columnPROJ_SALES = New Global.System.Data.DataColumn("PROJ-SALES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPROJ_SALES.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_PROJ_SALES")
            Me._columnPROJ_SALES.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_PROJ_SALESColumn")
            Me._columnPROJ_SALES.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPROJ_SALES")
            Me._columnPROJ_SALES.ExtendedProperties.Add("Generator_UserColumnName", "PROJ-SALES")
            MyBase.Columns.Add(Me._columnPROJ_SALES)
            Me.columnCATEGORY = New Global.System.Data.DataColumn("CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY)
            Me.columnINV1 = New Global.System.Data.DataColumn("INV1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV1)
            Me.columnINV2 = New Global.System.Data.DataColumn("INV2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV2)
            Me.columnINV3 = New Global.System.Data.DataColumn("INV3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV3)
            Me.columnINV4 = New Global.System.Data.DataColumn("INV4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV4)
            Me.columnINV5 = New Global.System.Data.DataColumn("INV5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV5)
            Me.columnINV6 = New Global.System.Data.DataColumn("INV6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV6)
            Me.columnINV7 = New Global.System.Data.DataColumn("INV7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV7)
            Me.columnINV8 = New Global.System.Data.DataColumn("INV8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV8)
            Me.columnINV9 = New Global.System.Data.DataColumn("INV9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV9)
            Me.columnINV10 = New Global.System.Data.DataColumn("INV10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV10)
            Me.columnINV11 = New Global.System.Data.DataColumn("INV11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV11)
            Me.columnINV12 = New Global.System.Data.DataColumn("INV12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV12)
            Me._columnCURR_ORDERS = New Global.System.Data.DataColumn("CURR-ORDERS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCURR_ORDERS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_CURR_ORDERS")
            Me._columnCURR_ORDERS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_CURR_ORDERSColumn")
            Me._columnCURR_ORDERS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCURR_ORDERS")
            Me._columnCURR_ORDERS.ExtendedProperties.Add("Generator_UserColumnName", "CURR-ORDERS")
            MyBase.Columns.Add(Me._columnCURR_ORDERS)
            Me.columnGROUP = New Global.System.Data.DataColumn("GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUP)
            Me.columnGroupName = New Global.System.Data.DataColumn("GroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName)
            Me._columnCURR_CUTS = New Global.System.Data.DataColumn("CURR-CUTS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCURR_CUTS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_CURR_CUTS")
            Me._columnCURR_CUTS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_CURR_CUTSColumn")
            Me._columnCURR_CUTS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCURR_CUTS")
            Me._columnCURR_CUTS.ExtendedProperties.Add("Generator_UserColumnName", "CURR-CUTS")
            MyBase.Columns.Add(Me._columnCURR_CUTS)
            Me._columnCOST_ACTUAL = New Global.System.Data.DataColumn("COST-ACTUAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOST_ACTUAL.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_COST_ACTUAL")
            Me._columnCOST_ACTUAL.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_COST_ACTUALColumn")
            Me._columnCOST_ACTUAL.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOST_ACTUAL")
            Me._columnCOST_ACTUAL.ExtendedProperties.Add("Generator_UserColumnName", "COST-ACTUAL")
            MyBase.Columns.Add(Me._columnCOST_ACTUAL)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnSTYLE = New Global.System.Data.DataColumn("STYLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTYLE)
            Me._columnPLAN_CUT = New Global.System.Data.DataColumn("PLAN-CUT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPLAN_CUT.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_PLAN_CUT")
            Me._columnPLAN_CUT.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_PLAN_CUTColumn")
            Me._columnPLAN_CUT.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPLAN_CUT")
            Me._columnPLAN_CUT.ExtendedProperties.Add("Generator_UserColumnName", "PLAN-CUT")
            MyBase.Columns.Add(Me._columnPLAN_CUT)
            Me._columnSIZE_SCALE = New Global.System.Data.DataColumn("SIZE-SCALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSIZE_SCALE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_SIZE_SCALE")
            Me._columnSIZE_SCALE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_SIZE_SCALEColumn")
            Me._columnSIZE_SCALE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSIZE_SCALE")
            Me._columnSIZE_SCALE.ExtendedProperties.Add("Generator_UserColumnName", "SIZE-SCALE")
            MyBase.Columns.Add(Me._columnSIZE_SCALE)
            Me._columnPRICE_1 = New Global.System.Data.DataColumn("PRICE-1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPRICE_1.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_PRICE_1")
            Me._columnPRICE_1.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_PRICE_1Column")
            Me._columnPRICE_1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPRICE_1")
            Me._columnPRICE_1.ExtendedProperties.Add("Generator_UserColumnName", "PRICE-1")
            MyBase.Columns.Add(Me._columnPRICE_1)
            Me._columnLABOR_COST = New Global.System.Data.DataColumn("LABOR-COST", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnLABOR_COST.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_LABOR_COST")
            Me._columnLABOR_COST.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_LABOR_COSTColumn")
            Me._columnLABOR_COST.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnLABOR_COST")
            Me._columnLABOR_COST.ExtendedProperties.Add("Generator_UserColumnName", "LABOR-COST")
            MyBase.Columns.Add(Me._columnLABOR_COST)
            Me._columnPROJ_SCALE = New Global.System.Data.DataColumn("PROJ-SCALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPROJ_SCALE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_PROJ_SCALE")
            Me._columnPROJ_SCALE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_PROJ_SCALEColumn")
            Me._columnPROJ_SCALE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPROJ_SCALE")
            Me._columnPROJ_SCALE.ExtendedProperties.Add("Generator_UserColumnName", "PROJ-SCALE")
            MyBase.Columns.Add(Me._columnPROJ_SCALE)
            Me._columnPROJ_UNITS = New Global.System.Data.DataColumn("PROJ-UNITS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPROJ_UNITS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_PROJ_UNITS")
            Me._columnPROJ_UNITS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_PROJ_UNITSColumn")
            Me._columnPROJ_UNITS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPROJ_UNITS")
            Me._columnPROJ_UNITS.ExtendedProperties.Add("Generator_UserColumnName", "PROJ-UNITS")
            MyBase.Columns.Add(Me._columnPROJ_UNITS)
            Me._columnHOLD_FROM_ALLOC = New Global.System.Data.DataColumn("HOLD-FROM-ALLOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHOLD_FROM_ALLOC.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_HOLD_FROM_ALLOC")
            Me._columnHOLD_FROM_ALLOC.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_HOLD_FROM_ALLOCColumn")
            Me._columnHOLD_FROM_ALLOC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHOLD_FROM_ALLOC")
            Me._columnHOLD_FROM_ALLOC.ExtendedProperties.Add("Generator_UserColumnName", "HOLD-FROM-ALLOC")
            MyBase.Columns.Add(Me._columnHOLD_FROM_ALLOC)
            Me._columnOUT_OF_STOCK = New Global.System.Data.DataColumn("OUT-OF-STOCK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOUT_OF_STOCK.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_OUT_OF_STOCK")
            Me._columnOUT_OF_STOCK.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_OUT_OF_STOCKColumn")
            Me._columnOUT_OF_STOCK.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOUT_OF_STOCK")
            Me._columnOUT_OF_STOCK.ExtendedProperties.Add("Generator_UserColumnName", "OUT-OF-STOCK")
            MyBase.Columns.Add(Me._columnOUT_OF_STOCK)
            Me._columnVALID_SIZES = New Global.System.Data.DataColumn("VALID-SIZES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnVALID_SIZES.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_VALID_SIZES")
            Me._columnVALID_SIZES.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_VALID_SIZESColumn")
            Me._columnVALID_SIZES.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnVALID_SIZES")
            Me._columnVALID_SIZES.ExtendedProperties.Add("Generator_UserColumnName", "VALID-SIZES")
            MyBase.Columns.Add(Me._columnVALID_SIZES)
            Me._columnKEY_SIZES = New Global.System.Data.DataColumn("KEY-SIZES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnKEY_SIZES.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_KEY_SIZES")
            Me._columnKEY_SIZES.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_KEY_SIZESColumn")
            Me._columnKEY_SIZES.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnKEY_SIZES")
            Me._columnKEY_SIZES.ExtendedProperties.Add("Generator_UserColumnName", "KEY-SIZES")
            MyBase.Columns.Add(Me._columnKEY_SIZES)
            Me._columnNEXT_DATE_AVAIL = New Global.System.Data.DataColumn("NEXT-DATE-AVAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnNEXT_DATE_AVAIL.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_NEXT_DATE_AVAIL")
            Me._columnNEXT_DATE_AVAIL.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_NEXT_DATE_AVAILColumn")
            Me._columnNEXT_DATE_AVAIL.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnNEXT_DATE_AVAIL")
            Me._columnNEXT_DATE_AVAIL.ExtendedProperties.Add("Generator_UserColumnName", "NEXT-DATE-AVAIL")
            MyBase.Columns.Add(Me._columnNEXT_DATE_AVAIL)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me._columnCOMM_RATE = New Global.System.Data.DataColumn("COMM-RATE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOMM_RATE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_COMM_RATE")
            Me._columnCOMM_RATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_COMM_RATEColumn")
            Me._columnCOMM_RATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOMM_RATE")
            Me._columnCOMM_RATE.ExtendedProperties.Add("Generator_UserColumnName", "COMM-RATE")
            MyBase.Columns.Add(Me._columnCOMM_RATE)
            Me._columnACCUM_CUTS = New Global.System.Data.DataColumn("ACCUM-CUTS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnACCUM_CUTS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ACCUM_CUTS")
            Me._columnACCUM_CUTS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ACCUM_CUTSColumn")
            Me._columnACCUM_CUTS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnACCUM_CUTS")
            Me._columnACCUM_CUTS.ExtendedProperties.Add("Generator_UserColumnName", "ACCUM-CUTS")
            MyBase.Columns.Add(Me._columnACCUM_CUTS)
            Me._columnACCUM_ORDS = New Global.System.Data.DataColumn("ACCUM-ORDS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnACCUM_ORDS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ACCUM_ORDS")
            Me._columnACCUM_ORDS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ACCUM_ORDSColumn")
            Me._columnACCUM_ORDS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnACCUM_ORDS")
            Me._columnACCUM_ORDS.ExtendedProperties.Add("Generator_UserColumnName", "ACCUM-ORDS")
            MyBase.Columns.Add(Me._columnACCUM_ORDS)
            Me._columnINV_QTY = New Global.System.Data.DataColumn("INV-QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnINV_QTY.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_INV_QTY")
            Me._columnINV_QTY.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_INV_QTYColumn")
            Me._columnINV_QTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnINV_QTY")
            Me._columnINV_QTY.ExtendedProperties.Add("Generator_UserColumnName", "INV-QTY")
            MyBase.Columns.Add(Me._columnINV_QTY)
            Me._columnRESTART_FLAG = New Global.System.Data.DataColumn("RESTART-FLAG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRESTART_FLAG.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_RESTART_FLAG")
            Me._columnRESTART_FLAG.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_RESTART_FLAGColumn")
            Me._columnRESTART_FLAG.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRESTART_FLAG")
            Me._columnRESTART_FLAG.ExtendedProperties.Add("Generator_UserColumnName", "RESTART-FLAG")
            MyBase.Columns.Add(Me._columnRESTART_FLAG)
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me._columnORIG_QTY = New Global.System.Data.DataColumn("ORIG-QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnORIG_QTY.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ORIG_QTY")
            Me._columnORIG_QTY.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ORIG_QTYColumn")
            Me._columnORIG_QTY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnORIG_QTY")
            Me._columnORIG_QTY.ExtendedProperties.Add("Generator_UserColumnName", "ORIG-QTY")
            MyBase.Columns.Add(Me._columnORIG_QTY)
            Me._columnCONTR_NO = New Global.System.Data.DataColumn("CONTR-NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCONTR_NO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_CONTR_NO")
            Me._columnCONTR_NO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_CONTR_NOColumn")
            Me._columnCONTR_NO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCONTR_NO")
            Me._columnCONTR_NO.ExtendedProperties.Add("Generator_UserColumnName", "CONTR-NO")
            MyBase.Columns.Add(Me._columnCONTR_NO)
            Me._columnOVERSELL_PCT = New Global.System.Data.DataColumn("OVERSELL-PCT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOVERSELL_PCT.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_OVERSELL_PCT")
            Me._columnOVERSELL_PCT.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_OVERSELL_PCTColumn")
            Me._columnOVERSELL_PCT.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOVERSELL_PCT")
            Me._columnOVERSELL_PCT.ExtendedProperties.Add("Generator_UserColumnName", "OVERSELL-PCT")
            MyBase.Columns.Add(Me._columnOVERSELL_PCT)
            Me._columnLEAD_TIME = New Global.System.Data.DataColumn("LEAD-TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnLEAD_TIME.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_LEAD_TIME")
            Me._columnLEAD_TIME.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_LEAD_TIMEColumn")
            Me._columnLEAD_TIME.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnLEAD_TIME")
            Me._columnLEAD_TIME.ExtendedProperties.Add("Generator_UserColumnName", "LEAD-TIME")
            MyBase.Columns.Add(Me._columnLEAD_TIME)
            Me._columnIMPORT_FLAG = New Global.System.Data.DataColumn("IMPORT-FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIMPORT_FLAG.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_IMPORT_FLAG")
            Me._columnIMPORT_FLAG.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_IMPORT_FLAGColumn")
            Me._columnIMPORT_FLAG.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIMPORT_FLAG")
            Me._columnIMPORT_FLAG.ExtendedProperties.Add("Generator_UserColumnName", "IMPORT-FLAG")
            MyBase.Columns.Add(Me._columnIMPORT_FLAG)
            Me._columnSTYLE_GRP = New Global.System.Data.DataColumn("STYLE-GRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSTYLE_GRP.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_STYLE_GRP")
            Me._columnSTYLE_GRP.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_STYLE_GRPColumn")
            Me._columnSTYLE_GRP.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSTYLE_GRP")
            Me._columnSTYLE_GRP.ExtendedProperties.Add("Generator_UserColumnName", "STYLE-GRP")
            MyBase.Columns.Add(Me._columnSTYLE_GRP)
            Me._columnCOMM_CODE = New Global.System.Data.DataColumn("COMM-CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOMM_CODE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_COMM_CODE")
            Me._columnCOMM_CODE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_COMM_CODEColumn")
            Me._columnCOMM_CODE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOMM_CODE")
            Me._columnCOMM_CODE.ExtendedProperties.Add("Generator_UserColumnName", "COMM-CODE")
            MyBase.Columns.Add(Me._columnCOMM_CODE)
            Me._columnWIP_TRACK_FLAG = New Global.System.Data.DataColumn("WIP-TRACK-FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnWIP_TRACK_FLAG.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_WIP_TRACK_FLAG")
            Me._columnWIP_TRACK_FLAG.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_WIP_TRACK_FLAGColumn")
            Me._columnWIP_TRACK_FLAG.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnWIP_TRACK_FLAG")
            Me._columnWIP_TRACK_FLAG.ExtendedProperties.Add("Generator_UserColumnName", "WIP-TRACK-FLAG")
            MyBase.Columns.Add(Me._columnWIP_TRACK_FLAG)
            Me._columnACCUM_RCTS = New Global.System.Data.DataColumn("ACCUM-RCTS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnACCUM_RCTS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ACCUM_RCTS")
            Me._columnACCUM_RCTS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ACCUM_RCTSColumn")
            Me._columnACCUM_RCTS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnACCUM_RCTS")
            Me._columnACCUM_RCTS.ExtendedProperties.Add("Generator_UserColumnName", "ACCUM-RCTS")
            MyBase.Columns.Add(Me._columnACCUM_RCTS)
            Me._columnSPEC_PRICE = New Global.System.Data.DataColumn("SPEC-PRICE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPEC_PRICE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_SPEC_PRICE")
            Me._columnSPEC_PRICE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_SPEC_PRICEColumn")
            Me._columnSPEC_PRICE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPEC_PRICE")
            Me._columnSPEC_PRICE.ExtendedProperties.Add("Generator_UserColumnName", "SPEC-PRICE")
            MyBase.Columns.Add(Me._columnSPEC_PRICE)
            Me._columnFAB_COST = New Global.System.Data.DataColumn("FAB-COST", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFAB_COST.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_FAB_COST")
            Me._columnFAB_COST.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_FAB_COSTColumn")
            Me._columnFAB_COST.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFAB_COST")
            Me._columnFAB_COST.ExtendedProperties.Add("Generator_UserColumnName", "FAB-COST")
            MyBase.Columns.Add(Me._columnFAB_COST)
            Me._columnCURR_SHIPPED = New Global.System.Data.DataColumn("CURR-SHIPPED", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCURR_SHIPPED.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_CURR_SHIPPED")
            Me._columnCURR_SHIPPED.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_CURR_SHIPPEDColumn")
            Me._columnCURR_SHIPPED.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCURR_SHIPPED")
            Me._columnCURR_SHIPPED.ExtendedProperties.Add("Generator_UserColumnName", "CURR-SHIPPED")
            MyBase.Columns.Add(Me._columnCURR_SHIPPED)
            Me.columnRETURNS = New Global.System.Data.DataColumn("RETURNS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURNS)
            Me.columnFILLER20 = New Global.System.Data.DataColumn("FILLER20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILLER20)
            Me._columnRECORD_LOC = New Global.System.Data.DataColumn("RECORD-LOC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRECORD_LOC.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_RECORD_LOC")
            Me._columnRECORD_LOC.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_RECORD_LOCColumn")
            Me._columnRECORD_LOC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRECORD_LOC")
            Me._columnRECORD_LOC.ExtendedProperties.Add("Generator_UserColumnName", "RECORD-LOC")
            MyBase.Columns.Add(Me._columnRECORD_LOC)
            Me.columnSKETCH = New Global.System.Data.DataColumn("SKETCH", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKETCH)
            Me.columnPICTURE = New Global.System.Data.DataColumn("PICTURE", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPICTURE)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnDOLLARS = New Global.System.Data.DataColumn("DOLLARS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOLLARS)
            Me.columnSize_1 = New Global.System.Data.DataColumn("Size 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_1.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_1")
            Me.columnSize_1.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_1Column")
            Me.columnSize_1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_1")
            Me.columnSize_1.ExtendedProperties.Add("Generator_UserColumnName", "Size 1")
            MyBase.Columns.Add(Me.columnSize_1)
            Me.columnSize_2 = New Global.System.Data.DataColumn("Size 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_2.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_2")
            Me.columnSize_2.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_2Column")
            Me.columnSize_2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_2")
            Me.columnSize_2.ExtendedProperties.Add("Generator_UserColumnName", "Size 2")
            MyBase.Columns.Add(Me.columnSize_2)
            Me.columnSize_3 = New Global.System.Data.DataColumn("Size 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_3.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_3")
            Me.columnSize_3.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_3Column")
            Me.columnSize_3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_3")
            Me.columnSize_3.ExtendedProperties.Add("Generator_UserColumnName", "Size 3")
            MyBase.Columns.Add(Me.columnSize_3)
            Me.columnSize_4 = New Global.System.Data.DataColumn("Size 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_4.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_4")
            Me.columnSize_4.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_4Column")
            Me.columnSize_4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_4")
            Me.columnSize_4.ExtendedProperties.Add("Generator_UserColumnName", "Size 4")
            MyBase.Columns.Add(Me.columnSize_4)
            Me.columnSize_5 = New Global.System.Data.DataColumn("Size 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_5.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_5")
            Me.columnSize_5.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_5Column")
            Me.columnSize_5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_5")
            Me.columnSize_5.ExtendedProperties.Add("Generator_UserColumnName", "Size 5")
            MyBase.Columns.Add(Me.columnSize_5)
            Me.columnSize_6 = New Global.System.Data.DataColumn("Size 6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_6.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_6")
            Me.columnSize_6.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_6Column")
            Me.columnSize_6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_6")
            Me.columnSize_6.ExtendedProperties.Add("Generator_UserColumnName", "Size 6")
            MyBase.Columns.Add(Me.columnSize_6)
            Me.columnSize_7 = New Global.System.Data.DataColumn("Size 7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_7.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_7")
            Me.columnSize_7.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_7Column")
            Me.columnSize_7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_7")
            Me.columnSize_7.ExtendedProperties.Add("Generator_UserColumnName", "Size 7")
            MyBase.Columns.Add(Me.columnSize_7)
            Me.columnSize_8 = New Global.System.Data.DataColumn("Size 8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_8.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_8")
            Me.columnSize_8.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_8Column")
            Me.columnSize_8.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_8")
            Me.columnSize_8.ExtendedProperties.Add("Generator_UserColumnName", "Size 8")
            MyBase.Columns.Add(Me.columnSize_8)
            Me.columnSize_9 = New Global.System.Data.DataColumn("Size 9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_9.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_9")
            Me.columnSize_9.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_9Column")
            Me.columnSize_9.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_9")
            Me.columnSize_9.ExtendedProperties.Add("Generator_UserColumnName", "Size 9")
            MyBase.Columns.Add(Me.columnSize_9)
            Me.columnSize_10 = New Global.System.Data.DataColumn("Size 10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_10.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_10")
            Me.columnSize_10.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_10Column")
            Me.columnSize_10.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_10")
            Me.columnSize_10.ExtendedProperties.Add("Generator_UserColumnName", "Size 10")
            MyBase.Columns.Add(Me.columnSize_10)
            Me.columnSize_11 = New Global.System.Data.DataColumn("Size 11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_11.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_11")
            Me.columnSize_11.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_11Column")
            Me.columnSize_11.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_11")
            Me.columnSize_11.ExtendedProperties.Add("Generator_UserColumnName", "Size 11")
            MyBase.Columns.Add(Me.columnSize_11)
            Me.columnSize_12 = New Global.System.Data.DataColumn("Size 12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_12.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_12")
            Me.columnSize_12.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_12Column")
            Me.columnSize_12.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_12")
            Me.columnSize_12.ExtendedProperties.Add("Generator_UserColumnName", "Size 12")
            MyBase.Columns.Add(Me.columnSize_12)
            Me.columnSIZES = New Global.System.Data.DataColumn("SIZES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIZES)
            Me.columnTotalWIP = New Global.System.Data.DataColumn("TotalWIP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalWIP)
            Me.columnMaterialSelf = New Global.System.Data.DataColumn("MaterialSelf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialSelf)
            Me.columnCOLOR = New Global.System.Data.DataColumn("COLOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR)
            Me.columnColorDescription = New Global.System.Data.DataColumn("ColorDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorDescription)
            Me.columnWIP1 = New Global.System.Data.DataColumn("WIP1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP1)
            Me.columnWIP2 = New Global.System.Data.DataColumn("WIP2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP2)
            Me.columnWIP3 = New Global.System.Data.DataColumn("WIP3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP3)
            Me.columnWIP4 = New Global.System.Data.DataColumn("WIP4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP4)
            Me.columnWIP5 = New Global.System.Data.DataColumn("WIP5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP5)
            Me.columnWIP6 = New Global.System.Data.DataColumn("WIP6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP6)
            Me.columnWIP7 = New Global.System.Data.DataColumn("WIP7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP7)
            Me.columnWIP8 = New Global.System.Data.DataColumn("WIP8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP8)
            Me.columnWIP9 = New Global.System.Data.DataColumn("WIP9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP9)
            Me.columnWIP10 = New Global.System.Data.DataColumn("WIP10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP10)
            Me.columnWIP11 = New Global.System.Data.DataColumn("WIP11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP11)
            Me.columnWIP12 = New Global.System.Data.DataColumn("WIP12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWIP12)
            Me.columnO1 = New Global.System.Data.DataColumn("O1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO1)
            Me.columnO2 = New Global.System.Data.DataColumn("O2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2)
            Me.columnO3 = New Global.System.Data.DataColumn("O3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO3)
            Me.columnO4 = New Global.System.Data.DataColumn("O4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO4)
            Me.columnO5 = New Global.System.Data.DataColumn("O5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO5)
            Me.columnO6 = New Global.System.Data.DataColumn("O6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO6)
            Me.columnO7 = New Global.System.Data.DataColumn("O7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO7)
            Me.columnO8 = New Global.System.Data.DataColumn("O8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO8)
            Me.columnO9 = New Global.System.Data.DataColumn("O9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO9)
            Me.columnO10 = New Global.System.Data.DataColumn("O10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO10)
            Me.columnO11 = New Global.System.Data.DataColumn("O11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO11)
            Me.columnO12 = New Global.System.Data.DataColumn("O12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO12)
            Me.columnTotalOrders = New Global.System.Data.DataColumn("TotalOrders", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalOrders)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnRECORD_LOC}, true))
            Me.columnHOUSE.AllowDBNull = false
            Me.columnHOUSE.MaxLength = 2
            Me._columnSTYLE_CLR.AllowDBNull = false
            Me._columnSTYLE_CLR.MaxLength = 12
            Me.columnTP.AllowDBNull = false
            Me.columnTP.MaxLength = 2
            Me._columnDESCR_1.AllowDBNull = false
            Me._columnDESCR_1.MaxLength = 8
            Me._columnDESCR_2.AllowDBNull = false
            Me._columnDESCR_2.MaxLength = 8
            Me._columnLONG_DESCR.AllowDBNull = false
            Me._columnLONG_DESCR.MaxLength = 30
            Me._columnNRMA_COLOR.AllowDBNull = false
            Me._columnNRMA_COLOR.MaxLength = 4
            Me.columnSEASON.AllowDBNull = false
            Me.columnSEASON.MaxLength = 2
            Me.columnSeasonName.ReadOnly = true
            Me.columnSeasonName.MaxLength = 30
            Me.columnDIVISION.AllowDBNull = false
            Me.columnDIVISION.MaxLength = 2
            Me.columnDivisionName.ReadOnly = true
            Me.columnDivisionName.MaxLength = 30
            Me._columnCOOR_GRP.AllowDBNull = false
            Me._columnCOOR_GRP.MaxLength = 2
            Me.columnPrice.ReadOnly = true
            Me.columnCost.ReadOnly = true
            Me._columnPROJ_SALES.AllowDBNull = false
            Me.columnCATEGORY.AllowDBNull = false
            Me.columnCATEGORY.MaxLength = 2
            Me.columnINV1.AllowDBNull = false
            Me.columnINV2.AllowDBNull = false
            Me.columnINV3.AllowDBNull = false
            Me.columnINV4.AllowDBNull = false
            Me.columnINV5.AllowDBNull = false
            Me.columnINV6.AllowDBNull = false
            Me.columnINV7.AllowDBNull = false
            Me.columnINV8.AllowDBNull = false
            Me.columnINV9.AllowDBNull = false
            Me.columnINV10.AllowDBNull = false
            Me.columnINV11.AllowDBNull = false
            Me.columnINV12.AllowDBNull = false
            Me._columnCURR_ORDERS.AllowDBNull = false
            Me.columnGROUP.AllowDBNull = false
            Me.columnGROUP.MaxLength = 2
            Me.columnGroupName.ReadOnly = true
            Me.columnGroupName.MaxLength = 30
            Me._columnCURR_CUTS.AllowDBNull = false
            Me._columnCOST_ACTUAL.AllowDBNull = false
            Me.columnSTATUS.AllowDBNull = false
            Me.columnSTATUS.MaxLength = 2
            Me.columnSTYLE.AllowDBNull = false
            Me.columnSTYLE.MaxLength = 8
            Me._columnPLAN_CUT.AllowDBNull = false
            Me._columnSIZE_SCALE.AllowDBNull = false
            Me._columnSIZE_SCALE.MaxLength = 2
            Me._columnPRICE_1.AllowDBNull = false
            Me._columnLABOR_COST.AllowDBNull = false
            Me._columnPROJ_SCALE.AllowDBNull = false
            Me._columnPROJ_SCALE.MaxLength = 2
            Me._columnPROJ_UNITS.AllowDBNull = false
            Me._columnHOLD_FROM_ALLOC.AllowDBNull = false
            Me._columnHOLD_FROM_ALLOC.MaxLength = 2
            Me._columnOUT_OF_STOCK.AllowDBNull = false
            Me._columnOUT_OF_STOCK.MaxLength = 2
            Me._columnVALID_SIZES.AllowDBNull = false
            Me._columnVALID_SIZES.MaxLength = 12
            Me._columnKEY_SIZES.AllowDBNull = false
            Me._columnKEY_SIZES.MaxLength = 12
            Me._columnNEXT_DATE_AVAIL.AllowDBNull = false
            Me._columnNEXT_DATE_AVAIL.MaxLength = 8
            Me.columnWeight.ReadOnly = true
            Me._columnCOMM_RATE.AllowDBNull = false
            Me._columnACCUM_CUTS.AllowDBNull = false
            Me._columnACCUM_ORDS.AllowDBNull = false
            Me._columnINV_QTY.AllowDBNull = false
            Me._columnRESTART_FLAG.AllowDBNull = false
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.MaxLength = 2
            Me._columnORIG_QTY.AllowDBNull = false
            Me._columnCONTR_NO.AllowDBNull = false
            Me._columnCONTR_NO.MaxLength = 6
            Me._columnOVERSELL_PCT.AllowDBNull = false
            Me._columnLEAD_TIME.AllowDBNull = false
            Me._columnLEAD_TIME.MaxLength = 2
            Me._columnIMPORT_FLAG.AllowDBNull = false
            Me._columnIMPORT_FLAG.MaxLength = 2
            Me._columnSTYLE_GRP.AllowDBNull = false
            Me._columnSTYLE_GRP.MaxLength = 2
            Me._columnCOMM_CODE.AllowDBNull = false
            Me._columnCOMM_CODE.MaxLength = 2
            Me._columnWIP_TRACK_FLAG.AllowDBNull = false
            Me._columnWIP_TRACK_FLAG.MaxLength = 2
            Me._columnACCUM_RCTS.AllowDBNull = false
            Me._columnSPEC_PRICE.AllowDBNull = false
            Me._columnFAB_COST.AllowDBNull = false
            Me._columnCURR_SHIPPED.AllowDBNull = false
            Me.columnRETURNS.AllowDBNull = false
            Me.columnFILLER20.AllowDBNull = false
            Me.columnFILLER20.MaxLength = 20
            Me._columnRECORD_LOC.AllowDBNull = false
            Me._columnRECORD_LOC.Unique = true
            Me.columnNOTES.MaxLength = 2147483647
            Me.columnUnits.ReadOnly = true
            Me.columnDOLLARS.ReadOnly = true
            Me.columnSize_1.ReadOnly = true
            Me.columnSize_1.MaxLength = 4
            Me.columnSize_2.ReadOnly = true
            Me.columnSize_2.MaxLength = 4
            Me.columnSize_3.ReadOnly = true
            Me.columnSize_3.MaxLength = 4
            Me.columnSize_4.ReadOnly = true
            Me.columnSize_4.MaxLength = 4
            Me.columnSize_5.ReadOnly = true
            Me.columnSize_5.MaxLength = 4
            Me.columnSize_6.ReadOnly = true
            Me.columnSize_6.MaxLength = 4
            Me.columnSize_7.ReadOnly = true
            Me.columnSize_7.MaxLength = 4
            Me.columnSize_8.ReadOnly = true
            Me.columnSize_8.MaxLength = 4
            Me.columnSize_9.ReadOnly = true
            Me.columnSize_9.MaxLength = 4
            Me.columnSize_10.ReadOnly = true
            Me.columnSize_10.MaxLength = 4
            Me.columnSize_11.ReadOnly = true
            Me.columnSize_11.MaxLength = 4
            Me.columnSize_12.ReadOnly = true
            Me.columnSize_12.MaxLength = 4
            Me.columnSIZES.MaxLength = 48
            Me.columnTotalWIP.ReadOnly = true
            Me.columnMaterialSelf.ReadOnly = true
            Me.columnMaterialSelf.MaxLength = 12
            Me.columnCOLOR.ReadOnly = true
            Me.columnCOLOR.MaxLength = 4
            Me.columnColorDescription.ReadOnly = true
            Me.columnColorDescription.MaxLength = 30
            Me.columnWIP1.ReadOnly = true
            Me.columnWIP2.ReadOnly = true
            Me.columnWIP3.ReadOnly = true
            Me.columnWIP4.ReadOnly = true
            Me.columnWIP5.ReadOnly = true
            Me.columnWIP6.ReadOnly = true
            Me.columnWIP7.ReadOnly = true
            Me.columnWIP8.ReadOnly = true
            Me.columnWIP9.ReadOnly = true
            Me.columnWIP10.ReadOnly = true
            Me.columnWIP11.ReadOnly = true
            Me.columnWIP12.ReadOnly = true
            Me.columnO1.ReadOnly = true
            Me.columnO2.ReadOnly = true
            Me.columnO3.ReadOnly = true
            Me.columnO4.ReadOnly = true
            Me.columnO5.ReadOnly = true
            Me.columnO6.ReadOnly = true
            Me.columnO7.ReadOnly = true
            Me.columnO8.ReadOnly = true
            Me.columnO9.ReadOnly = true
            Me.columnO10.ReadOnly = true
            Me.columnO11.ReadOnly = true
            Me.columnO12.ReadOnly = true
            Me.columnTotalOrders.ReadOnly = true
        End Sub
        
    End Class
    
End Class
