Option Strict Off
Option Explicit On

Partial Public Class StyleInfoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShowStyleInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShowStyleInfoRow() As ShowStyleInfoRow
            Return CType(Me.NewRow,ShowStyleInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShowStyleInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShowStyleInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShowStyleInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent ShowStyleInfoRowChanged(Me, New ShowStyleInfoRowChangeEvent(CType(e.Row,ShowStyleInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShowStyleInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent ShowStyleInfoRowChanging(Me, New ShowStyleInfoRowChangeEvent(CType(e.Row,ShowStyleInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShowStyleInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShowStyleInfoRowDeleted(Me, New ShowStyleInfoRowChangeEvent(CType(e.Row,ShowStyleInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShowStyleInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShowStyleInfoRowDeleting(Me, New ShowStyleInfoRowChangeEvent(CType(e.Row,ShowStyleInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShowStyleInfoRow(ByVal row As ShowStyleInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StyleInfoDataSet = New StyleInfoDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ShowStyleInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub ShowStyleInfoDataTable_Initialized(ByVal sender As Object, ByVal e As Global.System.EventArgs) Handles Me.Initialized
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShowStyleInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableShowStyleInfo As ShowStyleInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShowStyleInfo = CType(Me.Table,ShowStyleInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOUSE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.HOUSEColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.HOUSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _STYLE_CLR() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._STYLE_CLRColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._STYLE_CLRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TP() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.TPColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.TPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DESCR_1() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._DESCR_1Column),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._DESCR_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DESCR_2() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._DESCR_2Column),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._DESCR_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _LONG_DESCR() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._LONG_DESCRColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._LONG_DESCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _NRMA_COLOR() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._NRMA_COLORColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._NRMA_COLORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEASON() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.SEASONColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.SEASONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeasonName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.SeasonNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeasonName' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.SeasonNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.DIVISIONColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.DIVISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DivisionName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.DivisionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionName' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.DivisionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _COOR_GRP() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._COOR_GRPColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._COOR_GRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.CostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PROJ_SALES() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._PROJ_SALESColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._PROJ_SALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.CATEGORYColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV1() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV1Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV2() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV2Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV3() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV3Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV4() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV4Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV5() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV5Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV6() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV6Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV7() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV7Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV8() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV8Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV9() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV9Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV10() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV10Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV11() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV11Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INV12() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV12Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.INV12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CURR_ORDERS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._CURR_ORDERSColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._CURR_ORDERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [GROUP]() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.GROUPColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.GroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CURR_CUTS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._CURR_CUTSColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._CURR_CUTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _COST_ACTUAL() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._COST_ACTUALColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._COST_ACTUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [STATUS]() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.STATUSColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [STYLE]() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.STYLEColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.STYLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PLAN_CUT() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._PLAN_CUTColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._PLAN_CUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SIZE_SCALE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._SIZE_SCALEColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._SIZE_SCALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PRICE_1() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._PRICE_1Column),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._PRICE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _LABOR_COST() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._LABOR_COSTColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._LABOR_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PROJ_SCALE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._PROJ_SCALEColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._PROJ_SCALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PROJ_UNITS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._PROJ_UNITSColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._PROJ_UNITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _HOLD_FROM_ALLOC() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._HOLD_FROM_ALLOCColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._HOLD_FROM_ALLOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _OUT_OF_STOCK() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._OUT_OF_STOCKColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._OUT_OF_STOCKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _VALID_SIZES() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._VALID_SIZESColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._VALID_SIZESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _KEY_SIZES() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._KEY_SIZESColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._KEY_SIZESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _NEXT_DATE_AVAIL() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._NEXT_DATE_AVAILColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._NEXT_DATE_AVAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _COMM_RATE() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._COMM_RATEColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._COMM_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ACCUM_CUTS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._ACCUM_CUTSColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._ACCUM_CUTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ACCUM_ORDS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._ACCUM_ORDSColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._ACCUM_ORDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _INV_QTY() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._INV_QTYColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._INV_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _RESTART_FLAG() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._RESTART_FLAGColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._RESTART_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.CODEColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ORIG_QTY() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._ORIG_QTYColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._ORIG_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CONTR_NO() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._CONTR_NOColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._CONTR_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _OVERSELL_PCT() As Short
            Get
                Return CType(Me(Me.tableShowStyleInfo._OVERSELL_PCTColumn),Short)
            End Get
            Set
                Me(Me.tableShowStyleInfo._OVERSELL_PCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _LEAD_TIME() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._LEAD_TIMEColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._LEAD_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _IMPORT_FLAG() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._IMPORT_FLAGColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._IMPORT_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _STYLE_GRP() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._STYLE_GRPColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._STYLE_GRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _COMM_CODE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._COMM_CODEColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._COMM_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _WIP_TRACK_FLAG() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._WIP_TRACK_FLAGColumn),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo._WIP_TRACK_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ACCUM_RCTS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._ACCUM_RCTSColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._ACCUM_RCTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SPEC_PRICE() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._SPEC_PRICEColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._SPEC_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _FAB_COST() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._FAB_COSTColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._FAB_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CURR_SHIPPED() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._CURR_SHIPPEDColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo._CURR_SHIPPEDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
