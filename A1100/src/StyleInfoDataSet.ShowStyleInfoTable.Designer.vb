Option Strict Off
Option Explicit On

Partial Public Class StyleInfoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShowStyleInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalWIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaterialSelfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterialSelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WIP12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWIP12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property O12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnO12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalOrdersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalOrders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShowStyleInfoRow
            Get
                Return CType(Me.Rows(index),ShowStyleInfoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShowStyleInfoRow(ByVal row As ShowStyleInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShowStyleInfoRow( _
                    ByVal HOUSE As String,  _
                    ByVal _STYLE_CLR As String,  _
                    ByVal TP As String,  _
                    ByVal _DESCR_1 As String,  _
                    ByVal _DESCR_2 As String,  _
                    ByVal _LONG_DESCR As String,  _
                    ByVal _NRMA_COLOR As String,  _
                    ByVal SEASON As String,  _
                    ByVal SeasonName As String,  _
                    ByVal DIVISION As String,  _
                    ByVal DivisionName As String,  _
                    ByVal _COOR_GRP As String,  _
                    ByVal Price As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal _PROJ_SALES As Integer,  _
                    ByVal CATEGORY As String,  _
                    ByVal INV1 As Integer,  _
                    ByVal INV2 As Integer,  _
                    ByVal INV3 As Integer,  _
                    ByVal INV4 As Integer,  _
                    ByVal INV5 As Integer,  _
                    ByVal INV6 As Integer,  _
                    ByVal INV7 As Integer,  _
                    ByVal INV8 As Integer,  _
                    ByVal INV9 As Integer,  _
                    ByVal INV10 As Integer,  _
                    ByVal INV11 As Integer,  _
                    ByVal INV12 As Integer,  _
                    ByVal _CURR_ORDERS As Integer,  _
                    ByVal GROUP As String,  _
                    ByVal GroupName As String,  _
                    ByVal _CURR_CUTS As Integer,  _
                    ByVal _COST_ACTUAL As Integer,  _
                    ByVal STATUS As String,  _
                    ByVal STYLE As String,  _
                    ByVal _PLAN_CUT As Integer,  _
                    ByVal _SIZE_SCALE As String,  _
                    ByVal _PRICE_1 As Integer,  _
                    ByVal _LABOR_COST As Integer,  _
                    ByVal _PROJ_SCALE As String,  _
                    ByVal _PROJ_UNITS As Integer,  _
                    ByVal _HOLD_FROM_ALLOC As String,  _
                    ByVal _OUT_OF_STOCK As String,  _
                    ByVal _VALID_SIZES As String,  _
                    ByVal _KEY_SIZES As String,  _
                    ByVal _NEXT_DATE_AVAIL As String,  _
                    ByVal Weight As Decimal,  _
                    ByVal _COMM_RATE As Integer,  _
                    ByVal _ACCUM_CUTS As Integer,  _
                    ByVal _ACCUM_ORDS As Integer,  _
                    ByVal _INV_QTY As Integer,  _
                    ByVal _RESTART_FLAG As Integer,  _
                    ByVal CODE As String,  _
                    ByVal _ORIG_QTY As Integer,  _
                    ByVal _CONTR_NO As String,  _
                    ByVal _OVERSELL_PCT As Short,  _
                    ByVal _LEAD_TIME As String,  _
                    ByVal _IMPORT_FLAG As String,  _
                    ByVal _STYLE_GRP As String,  _
                    ByVal _COMM_CODE As String,  _
                    ByVal _WIP_TRACK_FLAG As String,  _
                    ByVal _ACCUM_RCTS As Integer,  _
                    ByVal _SPEC_PRICE As Integer,  _
                    ByVal _FAB_COST As Integer,  _
                    ByVal _CURR_SHIPPED As Integer,  _
                    ByVal RETURNS As Integer,  _
                    ByVal FILLER20 As String,  _
                    ByVal _RECORD_LOC As Long,  _
                    ByVal SKETCH() As Byte,  _
                    ByVal PICTURE() As Byte,  _
                    ByVal NOTES As String,  _
                    ByVal Units As Integer,  _
                    ByVal DOLLARS As Decimal,  _
                    ByVal Size_1 As String,  _
                    ByVal Size_2 As String,  _
                    ByVal Size_3 As String,  _
                    ByVal Size_4 As String,  _
                    ByVal Size_5 As String,  _
                    ByVal Size_6 As String,  _
                    ByVal Size_7 As String,  _
                    ByVal Size_8 As String,  _
                    ByVal Size_9 As String,  _
                    ByVal Size_10 As String,  _
                    ByVal Size_11 As String,  _
                    ByVal Size_12 As String,  _
                    ByVal SIZES As String,  _
                    ByVal TotalWIP As Integer,  _
                    ByVal MaterialSelf As String,  _
                    ByVal COLOR As String,  _
                    ByVal ColorDescription As String,  _
                    ByVal WIP1 As Integer,  _
                    ByVal WIP2 As Integer,  _
                    ByVal WIP3 As Integer,  _
                    ByVal WIP4 As Integer,  _
                    ByVal WIP5 As Integer,  _
                    ByVal WIP6 As Integer,  _
                    ByVal WIP7 As Integer,  _
                    ByVal WIP8 As Integer,  _
                    ByVal WIP9 As Integer,  _
                    ByVal WIP10 As Integer,  _
                    ByVal WIP11 As Integer,  _
                    ByVal WIP12 As Integer,  _
                    ByVal O1 As Integer,  _
                    ByVal O2 As Integer,  _
                    ByVal O3 As Integer,  _
                    ByVal O4 As Integer,  _
                    ByVal O5 As Integer,  _
                    ByVal O6 As Integer,  _
                    ByVal O7 As Integer,  _
                    ByVal O8 As Integer,  _
                    ByVal O9 As Integer,  _
                    ByVal O10 As Integer,  _
                    ByVal O11 As Integer,  _
                    ByVal O12 As Integer,  _
                    ByVal TotalOrders As Integer) As ShowStyleInfoRow
            Dim rowShowStyleInfoRow As ShowStyleInfoRow = CType(Me.NewRow,ShowStyleInfoRow)
            Dim columnValuesArray() As Object = New Object() {HOUSE, _STYLE_CLR, TP, _DESCR_1, _DESCR_2, _LONG_DESCR, _NRMA_COLOR, SEASON, SeasonName, DIVISION, DivisionName, _COOR_GRP, Price, Cost, _PROJ_SALES, CATEGORY, INV1, INV2, INV3, INV4, INV5, INV6, INV7, INV8, INV9, INV10, INV11, INV12, _CURR_ORDERS, GROUP, _
                        GroupName, _CURR_CUTS, _COST_ACTUAL, STATUS, STYLE, _PLAN_CUT, _SIZE_SCALE, _PRICE_1, _LABOR_COST, _PROJ_SCALE, _PROJ_UNITS, _HOLD_FROM_ALLOC, _OUT_OF_STOCK, _VALID_SIZES, _KEY_SIZES, _NEXT_DATE_AVAIL, Weight, _COMM_RATE, _ACCUM_CUTS, _ACCUM_ORDS, _INV_QTY, _
                        _RESTART_FLAG, CODE, _ORIG_QTY, _CONTR_NO, _OVERSELL_PCT, _LEAD_TIME, _IMPORT_FLAG, _STYLE_GRP, _COMM_CODE, _WIP_TRACK_FLAG, _ACCUM_RCTS, _SPEC_PRICE, _FAB_COST, _CURR_SHIPPED, RETURNS, FILLER20, _RECORD_LOC, SKETCH, PICTURE, NOTES, Units, DOLLARS, _
                        Size_1, Size_2, Size_3, Size_4, Size_5, Size_6, Size_7, Size_8, Size_9, Size_10, Size_11, Size_12, SIZES, TotalWIP, MaterialSelf, COLOR, ColorDescription, WIP1, WIP2, WIP3, WIP4, WIP5, _
                        WIP6, WIP7, WIP8, WIP9, WIP10, WIP11, WIP12, O1, O2, O3, O4, O5, _
                        O6, O7, O8, O9, O10, O11, O12, TotalOrders}
            rowShowStyleInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShowStyleInfoRow)
            Return rowShowStyleInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy_RECORD_LOC(ByVal _RECORD_LOC As Long) As ShowStyleInfoRow
            Return CType(Me.Rows.Find(New Object() {_RECORD_LOC}),ShowStyleInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShowStyleInfoDataTable = CType(MyBase.Clone,ShowStyleInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShowStyleInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHOUSE = MyBase.Columns("HOUSE")
            Me._columnSTYLE_CLR = MyBase.Columns("STYLE/CLR")
            Me.columnTP = MyBase.Columns("TP")
            Me._columnDESCR_1 = MyBase.Columns("DESCR-1")
            Me._columnDESCR_2 = MyBase.Columns("DESCR-2")
            Me._columnLONG_DESCR = MyBase.Columns("LONG-DESCR")
            Me._columnNRMA_COLOR = MyBase.Columns("NRMA-COLOR")
            Me.columnSEASON = MyBase.Columns("SEASON")
            Me.columnSeasonName = MyBase.Columns("SeasonName")
            Me.columnDIVISION = MyBase.Columns("DIVISION")
            Me.columnDivisionName = MyBase.Columns("DivisionName")
            Me._columnCOOR_GRP = MyBase.Columns("COOR-GRP")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnCost = MyBase.Columns("Cost")
            Me._columnPROJ_SALES = MyBase.Columns("PROJ-SALES")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnINV1 = MyBase.Columns("INV1")
            Me.columnINV2 = MyBase.Columns("INV2")
            Me.columnINV3 = MyBase.Columns("INV3")
            Me.columnINV4 = MyBase.Columns("INV4")
            Me.columnINV5 = MyBase.Columns("INV5")
            Me.columnINV6 = MyBase.Columns("INV6")
            Me.columnINV7 = MyBase.Columns("INV7")
            Me.columnINV8 = MyBase.Columns("INV8")
            Me.columnINV9 = MyBase.Columns("INV9")
            Me.columnINV10 = MyBase.Columns("INV10")
            Me.columnINV11 = MyBase.Columns("INV11")
            Me.columnINV12 = MyBase.Columns("INV12")
            Me._columnCURR_ORDERS = MyBase.Columns("CURR-ORDERS")
            Me.columnGROUP = MyBase.Columns("GROUP")
            Me.columnGroupName = MyBase.Columns("GroupName")
            Me._columnCURR_CUTS = MyBase.Columns("CURR-CUTS")
            Me._columnCOST_ACTUAL = MyBase.Columns("COST-ACTUAL")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnSTYLE = MyBase.Columns("STYLE")
            Me._columnPLAN_CUT = MyBase.Columns("PLAN-CUT")
            Me._columnSIZE_SCALE = MyBase.Columns("SIZE-SCALE")
            Me._columnPRICE_1 = MyBase.Columns("PRICE-1")
            Me._columnLABOR_COST = MyBase.Columns("LABOR-COST")
            Me._columnPROJ_SCALE = MyBase.Columns("PROJ-SCALE")
            Me._columnPROJ_UNITS = MyBase.Columns("PROJ-UNITS")
            Me._columnHOLD_FROM_ALLOC = MyBase.Columns("HOLD-FROM-ALLOC")
            Me._columnOUT_OF_STOCK = MyBase.Columns("OUT-OF-STOCK")
            Me._columnVALID_SIZES = MyBase.Columns("VALID-SIZES")
            Me._columnKEY_SIZES = MyBase.Columns("KEY-SIZES")
            Me._columnNEXT_DATE_AVAIL = MyBase.Columns("NEXT-DATE-AVAIL")
            Me.columnWeight = MyBase.Columns("Weight")
            Me._columnCOMM_RATE = MyBase.Columns("COMM-RATE")
            Me._columnACCUM_CUTS = MyBase.Columns("ACCUM-CUTS")
            Me._columnACCUM_ORDS = MyBase.Columns("ACCUM-ORDS")
            Me._columnINV_QTY = MyBase.Columns("INV-QTY")
            Me._columnRESTART_FLAG = MyBase.Columns("RESTART-FLAG")
            Me.columnCODE = MyBase.Columns("CODE")
            Me._columnORIG_QTY = MyBase.Columns("ORIG-QTY")
            Me._columnCONTR_NO = MyBase.Columns("CONTR-NO")
            Me._columnOVERSELL_PCT = MyBase.Columns("OVERSELL-PCT")
            Me._columnLEAD_TIME = MyBase.Columns("LEAD-TIME")
            Me._columnIMPORT_FLAG = MyBase.Columns("IMPORT-FLAG")
            Me._columnSTYLE_GRP = MyBase.Columns("STYLE-GRP")
            Me._columnCOMM_CODE = MyBase.Columns("COMM-CODE")
            Me._columnWIP_TRACK_FLAG = MyBase.Columns("WIP-TRACK-FLAG")
            Me._columnACCUM_RCTS = MyBase.Columns("ACCUM-RCTS")
            Me._columnSPEC_PRICE = MyBase.Columns("SPEC-PRICE")
            Me._columnFAB_COST = MyBase.Columns("FAB-COST")
            Me._columnCURR_SHIPPED = MyBase.Columns("CURR-SHIPPED")
            Me.columnRETURNS = MyBase.Columns("RETURNS")
            Me.columnFILLER20 = MyBase.Columns("FILLER20")
            Me._columnRECORD_LOC = MyBase.Columns("RECORD-LOC")
            Me.columnSKETCH = MyBase.Columns("SKETCH")
            Me.columnPICTURE = MyBase.Columns("PICTURE")
            Me.columnNOTES = MyBase.Columns("NOTES")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnDOLLARS = MyBase.Columns("DOLLARS")
            Me.columnSize_1 = MyBase.Columns("Size 1")
            Me.columnSize_2 = MyBase.Columns("Size 2")
            Me.columnSize_3 = MyBase.Columns("Size 3")
            Me.columnSize_4 = MyBase.Columns("Size 4")
            Me.columnSize_5 = MyBase.Columns("Size 5")
            Me.columnSize_6 = MyBase.Columns("Size 6")
            Me.columnSize_7 = MyBase.Columns("Size 7")
            Me.columnSize_8 = MyBase.Columns("Size 8")
            Me.columnSize_9 = MyBase.Columns("Size 9")
            Me.columnSize_10 = MyBase.Columns("Size 10")
            Me.columnSize_11 = MyBase.Columns("Size 11")
            Me.columnSize_12 = MyBase.Columns("Size 12")
            Me.columnSIZES = MyBase.Columns("SIZES")
            Me.columnTotalWIP = MyBase.Columns("TotalWIP")
            Me.columnMaterialSelf = MyBase.Columns("MaterialSelf")
            Me.columnCOLOR = MyBase.Columns("COLOR")
            Me.columnColorDescription = MyBase.Columns("ColorDescription")
            Me.columnWIP1 = MyBase.Columns("WIP1")
            Me.columnWIP2 = MyBase.Columns("WIP2")
            Me.columnWIP3 = MyBase.Columns("WIP3")
            Me.columnWIP4 = MyBase.Columns("WIP4")
            Me.columnWIP5 = MyBase.Columns("WIP5")
            Me.columnWIP6 = MyBase.Columns("WIP6")
            Me.columnWIP7 = MyBase.Columns("WIP7")
            Me.columnWIP8 = MyBase.Columns("WIP8")
            Me.columnWIP9 = MyBase.Columns("WIP9")
            Me.columnWIP10 = MyBase.Columns("WIP10")
            Me.columnWIP11 = MyBase.Columns("WIP11")
            Me.columnWIP12 = MyBase.Columns("WIP12")
            Me.columnO1 = MyBase.Columns("O1")
            Me.columnO2 = MyBase.Columns("O2")
            Me.columnO3 = MyBase.Columns("O3")
            Me.columnO4 = MyBase.Columns("O4")
            Me.columnO5 = MyBase.Columns("O5")
            Me.columnO6 = MyBase.Columns("O6")
            Me.columnO7 = MyBase.Columns("O7")
            Me.columnO8 = MyBase.Columns("O8")
            Me.columnO9 = MyBase.Columns("O9")
            Me.columnO10 = MyBase.Columns("O10")
            Me.columnO11 = MyBase.Columns("O11")
            Me.columnO12 = MyBase.Columns("O12")
            Me.columnTotalOrders = MyBase.Columns("TotalOrders")
        End Sub
        
    End Class
    
End Class
