'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StyleInfoDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class StyleInfoDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableShowStyleInfo As ShowStyleInfoDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ShowStyleInfo")) Is Nothing) Then
                MyBase.Tables.Add(New ShowStyleInfoDataTable(ds.Tables("ShowStyleInfo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShowStyleInfo() As ShowStyleInfoDataTable
        Get
            Return Me.tableShowStyleInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As StyleInfoDataSet = CType(MyBase.Clone,StyleInfoDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ShowStyleInfo")) Is Nothing) Then
                MyBase.Tables.Add(New ShowStyleInfoDataTable(ds.Tables("ShowStyleInfo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableShowStyleInfo = CType(MyBase.Tables("ShowStyleInfo"),ShowStyleInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShowStyleInfo) Is Nothing) Then
                Me.tableShowStyleInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "StyleInfoDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StyleInfoDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableShowStyleInfo = New ShowStyleInfoDataTable()
        MyBase.Tables.Add(Me.tableShowStyleInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShowStyleInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As StyleInfoDataSet = New StyleInfoDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShowStyleInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHOUSE As Global.System.Data.DataColumn
        
        Private _columnSTYLE_CLR As Global.System.Data.DataColumn
        
        Private columnTP As Global.System.Data.DataColumn
        
        Private _columnDESCR_1 As Global.System.Data.DataColumn
        
        Private _columnDESCR_2 As Global.System.Data.DataColumn
        
        Private _columnLONG_DESCR As Global.System.Data.DataColumn
        
        Private _columnNRMA_COLOR As Global.System.Data.DataColumn
        
        Private columnSEASON As Global.System.Data.DataColumn
        
        Private columnSeasonName As Global.System.Data.DataColumn
        
        Private columnDIVISION As Global.System.Data.DataColumn
        
        Private columnDivisionName As Global.System.Data.DataColumn
        
        Private _columnCOOR_GRP As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private _columnPROJ_SALES As Global.System.Data.DataColumn
        
        Private columnCATEGORY As Global.System.Data.DataColumn
        
        Private columnINV1 As Global.System.Data.DataColumn
        
        Private columnINV2 As Global.System.Data.DataColumn
        
        Private columnINV3 As Global.System.Data.DataColumn
        
        Private columnINV4 As Global.System.Data.DataColumn
        
        Private columnINV5 As Global.System.Data.DataColumn
        
        Private columnINV6 As Global.System.Data.DataColumn
        
        Private columnINV7 As Global.System.Data.DataColumn
        
        Private columnINV8 As Global.System.Data.DataColumn
        
        Private columnINV9 As Global.System.Data.DataColumn
        
        Private columnINV10 As Global.System.Data.DataColumn
        
        Private columnINV11 As Global.System.Data.DataColumn
        
        Private columnINV12 As Global.System.Data.DataColumn
        
        Private _columnCURR_ORDERS As Global.System.Data.DataColumn
        
        Private columnGROUP As Global.System.Data.DataColumn
        
        Private columnGroupName As Global.System.Data.DataColumn
        
        Private _columnCURR_CUTS As Global.System.Data.DataColumn
        
        Private _columnCOST_ACTUAL As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnSTYLE As Global.System.Data.DataColumn
        
        Private _columnPLAN_CUT As Global.System.Data.DataColumn
        
        Private _columnSIZE_SCALE As Global.System.Data.DataColumn
        
        Private _columnPRICE_1 As Global.System.Data.DataColumn
        
        Private _columnLABOR_COST As Global.System.Data.DataColumn
        
        Private _columnPROJ_SCALE As Global.System.Data.DataColumn
        
        Private _columnPROJ_UNITS As Global.System.Data.DataColumn
        
        Private _columnHOLD_FROM_ALLOC As Global.System.Data.DataColumn
        
        Private _columnOUT_OF_STOCK As Global.System.Data.DataColumn
        
        Private _columnVALID_SIZES As Global.System.Data.DataColumn
        
        Private _columnKEY_SIZES As Global.System.Data.DataColumn
        
        Private _columnNEXT_DATE_AVAIL As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private _columnCOMM_RATE As Global.System.Data.DataColumn
        
        Private _columnACCUM_CUTS As Global.System.Data.DataColumn
        
        Private _columnACCUM_ORDS As Global.System.Data.DataColumn
        
        Private _columnINV_QTY As Global.System.Data.DataColumn
        
        Private _columnRESTART_FLAG As Global.System.Data.DataColumn
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private _columnORIG_QTY As Global.System.Data.DataColumn
        
        Private _columnCONTR_NO As Global.System.Data.DataColumn
        
        Private _columnOVERSELL_PCT As Global.System.Data.DataColumn
        
        Private _columnLEAD_TIME As Global.System.Data.DataColumn
        
        Private _columnIMPORT_FLAG As Global.System.Data.DataColumn
        
        Private _columnSTYLE_GRP As Global.System.Data.DataColumn
        
        Private _columnCOMM_CODE As Global.System.Data.DataColumn
        
        Private _columnWIP_TRACK_FLAG As Global.System.Data.DataColumn
        
        Private _columnACCUM_RCTS As Global.System.Data.DataColumn
        
        Private _columnSPEC_PRICE As Global.System.Data.DataColumn
        
        Private _columnFAB_COST As Global.System.Data.DataColumn
        
        Private _columnCURR_SHIPPED As Global.System.Data.DataColumn
        
        Private columnRETURNS As Global.System.Data.DataColumn
        
        Private columnFILLER20 As Global.System.Data.DataColumn
        
        Private _columnRECORD_LOC As Global.System.Data.DataColumn
        
        Private columnSKETCH As Global.System.Data.DataColumn
        
        Private columnPICTURE As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        Private columnUnits As Global.System.Data.DataColumn
        
        Private columnDOLLARS As Global.System.Data.DataColumn
        
        Private columnSize_1 As Global.System.Data.DataColumn
        
        Private columnSize_2 As Global.System.Data.DataColumn
        
        Private columnSize_3 As Global.System.Data.DataColumn
        
        Private columnSize_4 As Global.System.Data.DataColumn
        
        Private columnSize_5 As Global.System.Data.DataColumn
        
        Private columnSize_6 As Global.System.Data.DataColumn
        
        Private columnSize_7 As Global.System.Data.DataColumn
        
        Private columnSize_8 As Global.System.Data.DataColumn
        
        Private columnSize_9 As Global.System.Data.DataColumn
        
        Private columnSize_10 As Global.System.Data.DataColumn
        
        Private columnSize_11 As Global.System.Data.DataColumn
        
        Private columnSize_12 As Global.System.Data.DataColumn
        
        Private columnSIZES As Global.System.Data.DataColumn
        
        Private columnTotalWIP As Global.System.Data.DataColumn
        
        Private columnMaterialSelf As Global.System.Data.DataColumn
        
        Private columnCOLOR As Global.System.Data.DataColumn
        
        Private columnColorDescription As Global.System.Data.DataColumn
        
        Private columnWIP1 As Global.System.Data.DataColumn
        
        Private columnWIP2 As Global.System.Data.DataColumn
        
        Private columnWIP3 As Global.System.Data.DataColumn
        
        Private columnWIP4 As Global.System.Data.DataColumn
        
        Private columnWIP5 As Global.System.Data.DataColumn
        
        Private columnWIP6 As Global.System.Data.DataColumn
        
        Private columnWIP7 As Global.System.Data.DataColumn
        
        Private columnWIP8 As Global.System.Data.DataColumn
        
        Private columnWIP9 As Global.System.Data.DataColumn
        
        Private columnWIP10 As Global.System.Data.DataColumn
        
        Private columnWIP11 As Global.System.Data.DataColumn
        
        Private columnWIP12 As Global.System.Data.DataColumn
        
        Private columnO1 As Global.System.Data.DataColumn
        
        Private columnO2 As Global.System.Data.DataColumn
        
        Private columnO3 As Global.System.Data.DataColumn
        
        Private columnO4 As Global.System.Data.DataColumn
        
        Private columnO5 As Global.System.Data.DataColumn
        
        Private columnO6 As Global.System.Data.DataColumn
        
        Private columnO7 As Global.System.Data.DataColumn
        
        Private columnO8 As Global.System.Data.DataColumn
        
        Private columnO9 As Global.System.Data.DataColumn
        
        Private columnO10 As Global.System.Data.DataColumn
        
        Private columnO11 As Global.System.Data.DataColumn
        
        Private columnO12 As Global.System.Data.DataColumn
        
        Private columnTotalOrders As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ShowStyleInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOUSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOUSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _STYLE_CLRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSTYLE_CLR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DESCR_1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDESCR_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DESCR_2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDESCR_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _LONG_DESCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnLONG_DESCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _NRMA_COLORColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnNRMA_COLOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEASONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEASON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeasonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeasonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVISION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DivisionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _COOR_GRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOOR_GRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PROJ_SALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPROJ_SALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INV12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CURR_ORDERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCURR_ORDERS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CURR_CUTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCURR_CUTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _COST_ACTUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOST_ACTUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STYLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTYLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PLAN_CUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPLAN_CUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SIZE_SCALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSIZE_SCALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PRICE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPRICE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _LABOR_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnLABOR_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PROJ_SCALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPROJ_SCALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PROJ_UNITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPROJ_UNITS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _HOLD_FROM_ALLOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHOLD_FROM_ALLOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _OUT_OF_STOCKColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOUT_OF_STOCK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _VALID_SIZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnVALID_SIZES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _KEY_SIZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKEY_SIZES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _NEXT_DATE_AVAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnNEXT_DATE_AVAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _COMM_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ACCUM_CUTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnACCUM_CUTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ACCUM_ORDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnACCUM_ORDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _INV_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnINV_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _RESTART_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnRESTART_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ORIG_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnORIG_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CONTR_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCONTR_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _OVERSELL_PCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOVERSELL_PCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _LEAD_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnLEAD_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _IMPORT_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIMPORT_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _STYLE_GRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSTYLE_GRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _COMM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _WIP_TRACK_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWIP_TRACK_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ACCUM_RCTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnACCUM_RCTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SPEC_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPEC_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _FAB_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnFAB_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CURR_SHIPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCURR_SHIPPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RETURNSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETURNS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FILLER20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILLER20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _RECORD_LOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnRECORD_LOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKETCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKETCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PICTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPICTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOLLARSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOLLARS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_11
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event ShowStyleInfoRowChanging As ShowStyleInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event ShowStyleInfoRowChanged As ShowStyleInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event ShowStyleInfoRowDeleting As ShowStyleInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event ShowStyleInfoRowDeleted As ShowStyleInfoRowChangeEventHandler
        
    End Class
    
End Class
