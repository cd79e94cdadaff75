'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<System.Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("StyleInfoDataSet"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class StyleInfoDataSet
    Inherits Global.System.Data.DataSet

    Private tableShowStyleInfo As ShowStyleInfoDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ShowStyleInfo() As ShowStyleInfoDataTable
        Get
            Return Me.tableShowStyleInfo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
   Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As StyleInfoDataSet = CType(MyBase.Clone, StyleInfoDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableShowStyleInfo = CType(MyBase.Tables("ShowStyleInfo"), ShowStyleInfoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableShowStyleInfo) Is Nothing) Then
                Me.tableShowStyleInfo.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "StyleInfoDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StyleInfoDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableShowStyleInfo = New ShowStyleInfoDataTable()
        MyBase.Tables.Add(Me.tableShowStyleInfo)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeShowStyleInfo() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Delegate Sub ShowStyleInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As ShowStyleInfoRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class ShowStyleInfoDataTable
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

        Private columnPrice As Global.System.Data.DataColumn

        Private columnCost As Global.System.Data.DataColumn

        Private _columnWeight As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ShowStyleInfo"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HOUSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOUSE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _STYLE_CLRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSTYLE_CLR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _DESCR_1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDESCR_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _DESCR_2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDESCR_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _LONG_DESCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnLONG_DESCR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _NRMA_COLORColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnNRMA_COLOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SEASONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEASON
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SeasonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeasonName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DIVISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVISION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DivisionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _COOR_GRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOOR_GRP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _PROJ_SALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPROJ_SALES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property INV12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINV12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _CURR_ORDERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCURR_ORDERS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROUP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _CURR_CUTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCURR_CUTS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _COST_ACTUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOST_ACTUAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property STYLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTYLE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _PLAN_CUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPLAN_CUT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _SIZE_SCALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSIZE_SCALE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _PRICE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPRICE_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _LABOR_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnLABOR_COST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _PROJ_SCALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPROJ_SCALE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _PROJ_UNITSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPROJ_UNITS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _HOLD_FROM_ALLOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHOLD_FROM_ALLOC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _OUT_OF_STOCKColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOUT_OF_STOCK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _VALID_SIZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnVALID_SIZES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _KEY_SIZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKEY_SIZES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _NEXT_DATE_AVAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnNEXT_DATE_AVAIL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _COMM_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_RATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _ACCUM_CUTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnACCUM_CUTS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _ACCUM_ORDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnACCUM_ORDS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _INV_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnINV_QTY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _RESTART_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnRESTART_FLAG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _ORIG_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnORIG_QTY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _CONTR_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCONTR_NO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _OVERSELL_PCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnOVERSELL_PCT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _LEAD_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnLEAD_TIME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _IMPORT_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIMPORT_FLAG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _STYLE_GRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSTYLE_GRP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _COMM_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_CODE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _WIP_TRACK_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWIP_TRACK_FLAG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _ACCUM_RCTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnACCUM_RCTS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _SPEC_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPEC_PRICE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _FAB_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnFAB_COST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _CURR_SHIPPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCURR_SHIPPED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RETURNSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETURNS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FILLER20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILLER20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _RECORD_LOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnRECORD_LOC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SKETCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKETCH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PICTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPICTURE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DOLLARSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOLLARS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Size_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SIZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIZES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TotalWIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MaterialSelfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterialSelf
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWeight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShowStyleInfoRow
            Get
                Return CType(Me.Rows(index), ShowStyleInfoRow)
            End Get
        End Property

        Public Event ShowStyleInfoRowChanging As ShowStyleInfoRowChangeEventHandler

        Public Event ShowStyleInfoRowChanged As ShowStyleInfoRowChangeEventHandler

        Public Event ShowStyleInfoRowDeleting As ShowStyleInfoRowChangeEventHandler

        Public Event ShowStyleInfoRowDeleted As ShowStyleInfoRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddShowStyleInfoRow(ByVal row As ShowStyleInfoRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddShowStyleInfoRow( _
                    ByVal HOUSE As String, _
                    ByVal _STYLE_CLR As String, _
                    ByVal TP As String, _
                    ByVal _DESCR_1 As String, _
                    ByVal _DESCR_2 As String, _
                    ByVal _LONG_DESCR As String, _
                    ByVal _NRMA_COLOR As String, _
                    ByVal SEASON As String, _
                    ByVal SeasonName As String, _
                    ByVal DIVISION As String, _
                    ByVal DivisionName As String, _
                    ByVal _COOR_GRP As String, _
                    ByVal _PROJ_SALES As Integer, _
                    ByVal CATEGORY As String, _
                    ByVal INV1 As Integer, _
                    ByVal INV2 As Integer, _
                    ByVal INV3 As Integer, _
                    ByVal INV4 As Integer, _
                    ByVal INV5 As Integer, _
                    ByVal INV6 As Integer, _
                    ByVal INV7 As Integer, _
                    ByVal INV8 As Integer, _
                    ByVal INV9 As Integer, _
                    ByVal INV10 As Integer, _
                    ByVal INV11 As Integer, _
                    ByVal INV12 As Integer, _
                    ByVal _CURR_ORDERS As Integer, _
                    ByVal GROUP As String, _
                    ByVal GroupName As String, _
                    ByVal _CURR_CUTS As Integer, _
                    ByVal _COST_ACTUAL As Integer, _
                    ByVal STATUS As String, _
                    ByVal STYLE As String, _
                    ByVal _PLAN_CUT As Integer, _
                    ByVal _SIZE_SCALE As String, _
                    ByVal _PRICE_1 As Integer, _
                    ByVal _LABOR_COST As Integer, _
                    ByVal _PROJ_SCALE As String, _
                    ByVal _PROJ_UNITS As Integer, _
                    ByVal _HOLD_FROM_ALLOC As String, _
                    ByVal _OUT_OF_STOCK As String, _
                    ByVal _VALID_SIZES As String, _
                    ByVal _KEY_SIZES As String, _
                    ByVal _NEXT_DATE_AVAIL As String, _
                    ByVal _COMM_RATE As Integer, _
                    ByVal _ACCUM_CUTS As Integer, _
                    ByVal _ACCUM_ORDS As Integer, _
                    ByVal _INV_QTY As Integer, _
                    ByVal _RESTART_FLAG As Integer, _
                    ByVal CODE As String, _
                    ByVal _ORIG_QTY As Integer, _
                    ByVal _CONTR_NO As String, _
                    ByVal _OVERSELL_PCT As Short, _
                    ByVal _LEAD_TIME As String, _
                    ByVal _IMPORT_FLAG As String, _
                    ByVal _STYLE_GRP As String, _
                    ByVal _COMM_CODE As String, _
                    ByVal _WIP_TRACK_FLAG As String, _
                    ByVal _ACCUM_RCTS As Integer, _
                    ByVal _SPEC_PRICE As Integer, _
                    ByVal _FAB_COST As Integer, _
                    ByVal _CURR_SHIPPED As Integer, _
                    ByVal RETURNS As Integer, _
                    ByVal FILLER20 As String, _
                    ByVal _RECORD_LOC As Long, _
                    ByVal SKETCH() As Byte, _
                    ByVal PICTURE() As Byte, _
                    ByVal NOTES As String, _
                    ByVal Units As Integer, _
                    ByVal DOLLARS As Decimal, _
                    ByVal Size_1 As String, _
                    ByVal Size_2 As String, _
                    ByVal Size_3 As String, _
                    ByVal Size_4 As String, _
                    ByVal Size_5 As String, _
                    ByVal Size_6 As String, _
                    ByVal Size_7 As String, _
                    ByVal Size_8 As String, _
                    ByVal Size_9 As String, _
                    ByVal Size_10 As String, _
                    ByVal Size_11 As String, _
                    ByVal Size_12 As String, _
                    ByVal SIZES As String, _
                    ByVal TotalWIP As Integer, _
                    ByVal MaterialSelf As String, _
                    ByVal Price As Decimal, _
                    ByVal Cost As Decimal, _
                    ByVal _Weight As Decimal) As ShowStyleInfoRow
            Dim rowShowStyleInfoRow As ShowStyleInfoRow = CType(Me.NewRow, ShowStyleInfoRow)
            Dim columnValuesArray() As Object = New Object() {HOUSE, _STYLE_CLR, TP, _DESCR_1, _DESCR_2, _LONG_DESCR, _NRMA_COLOR, SEASON, SeasonName, DIVISION, DivisionName, _COOR_GRP, _PROJ_SALES, CATEGORY, INV1, INV2, INV3, INV4, INV5, INV6, INV7, INV8, INV9, INV10, INV11, INV12, _CURR_ORDERS, GROUP, GroupName, _CURR_CUTS, _COST_ACTUAL, STATUS, STYLE, _PLAN_CUT, _SIZE_SCALE, _PRICE_1, _LABOR_COST, _PROJ_SCALE, _PROJ_UNITS, _HOLD_FROM_ALLOC, _OUT_OF_STOCK, _VALID_SIZES, _KEY_SIZES, _NEXT_DATE_AVAIL, _COMM_RATE, _ACCUM_CUTS, _ACCUM_ORDS, _INV_QTY, _RESTART_FLAG, CODE, _ORIG_QTY, _CONTR_NO, _OVERSELL_PCT, _LEAD_TIME, _IMPORT_FLAG, _STYLE_GRP, _COMM_CODE, _WIP_TRACK_FLAG, _ACCUM_RCTS, _SPEC_PRICE, _FAB_COST, _CURR_SHIPPED, RETURNS, FILLER20, _RECORD_LOC, SKETCH, PICTURE, NOTES, Units, DOLLARS, Size_1, Size_2, Size_3, Size_4, Size_5, Size_6, Size_7, Size_8, Size_9, Size_10, Size_11, Size_12, SIZES, TotalWIP, MaterialSelf, Price, Cost, _Weight}
            rowShowStyleInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShowStyleInfoRow)
            Return rowShowStyleInfoRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy_RECORD_LOC(ByVal _RECORD_LOC As Long) As ShowStyleInfoRow
            Return CType(Me.Rows.Find(New Object() {_RECORD_LOC}), ShowStyleInfoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShowStyleInfoDataTable = CType(MyBase.Clone, ShowStyleInfoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShowStyleInfoDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnCost = MyBase.Columns("Cost")
            Me._columnWeight = MyBase.Columns("Weight")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me._columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columnWeight.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Weight")
            Me._columnWeight.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_WeightColumn")
            Me._columnWeight.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnWeight")
            Me._columnWeight.ExtendedProperties.Add("Generator_UserColumnName", "Weight")
            MyBase.Columns.Add(Me._columnWeight)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnRECORD_LOC}, True))
            Me.columnHOUSE.AllowDBNull = False
            Me.columnHOUSE.MaxLength = 2
            Me._columnSTYLE_CLR.AllowDBNull = False
            Me._columnSTYLE_CLR.MaxLength = 12
            Me.columnTP.AllowDBNull = False
            Me.columnTP.MaxLength = 2
            Me._columnDESCR_1.AllowDBNull = False
            Me._columnDESCR_1.MaxLength = 8
            Me._columnDESCR_2.AllowDBNull = False
            Me._columnDESCR_2.MaxLength = 8
            Me._columnLONG_DESCR.AllowDBNull = False
            Me._columnLONG_DESCR.MaxLength = 30
            Me._columnNRMA_COLOR.AllowDBNull = False
            Me._columnNRMA_COLOR.MaxLength = 4
            Me.columnSEASON.AllowDBNull = False
            Me.columnSEASON.MaxLength = 2
            Me.columnSeasonName.ReadOnly = True
            Me.columnSeasonName.MaxLength = 30
            Me.columnDIVISION.AllowDBNull = False
            Me.columnDIVISION.MaxLength = 2
            Me.columnDivisionName.ReadOnly = True
            Me.columnDivisionName.MaxLength = 30
            Me._columnCOOR_GRP.AllowDBNull = False
            Me._columnCOOR_GRP.MaxLength = 2
            Me._columnPROJ_SALES.AllowDBNull = False
            Me.columnCATEGORY.AllowDBNull = False
            Me.columnCATEGORY.MaxLength = 2
            Me.columnINV1.AllowDBNull = False
            Me.columnINV2.AllowDBNull = False
            Me.columnINV3.AllowDBNull = False
            Me.columnINV4.AllowDBNull = False
            Me.columnINV5.AllowDBNull = False
            Me.columnINV6.AllowDBNull = False
            Me.columnINV7.AllowDBNull = False
            Me.columnINV8.AllowDBNull = False
            Me.columnINV9.AllowDBNull = False
            Me.columnINV10.AllowDBNull = False
            Me.columnINV11.AllowDBNull = False
            Me.columnINV12.AllowDBNull = False
            Me._columnCURR_ORDERS.AllowDBNull = False
            Me.columnGROUP.AllowDBNull = False
            Me.columnGROUP.MaxLength = 2
            Me.columnGroupName.ReadOnly = True
            Me.columnGroupName.MaxLength = 30
            Me._columnCURR_CUTS.AllowDBNull = False
            Me._columnCOST_ACTUAL.AllowDBNull = False
            Me.columnSTATUS.AllowDBNull = False
            Me.columnSTATUS.MaxLength = 2
            Me.columnSTYLE.AllowDBNull = False
            Me.columnSTYLE.MaxLength = 8
            Me._columnPLAN_CUT.AllowDBNull = False
            Me._columnSIZE_SCALE.AllowDBNull = False
            Me._columnSIZE_SCALE.MaxLength = 2
            Me._columnPRICE_1.AllowDBNull = False
            Me._columnLABOR_COST.AllowDBNull = False
            Me._columnPROJ_SCALE.AllowDBNull = False
            Me._columnPROJ_SCALE.MaxLength = 2
            Me._columnPROJ_UNITS.AllowDBNull = False
            Me._columnHOLD_FROM_ALLOC.AllowDBNull = False
            Me._columnHOLD_FROM_ALLOC.MaxLength = 2
            Me._columnOUT_OF_STOCK.AllowDBNull = False
            Me._columnOUT_OF_STOCK.MaxLength = 2
            Me._columnVALID_SIZES.AllowDBNull = False
            Me._columnVALID_SIZES.MaxLength = 12
            Me._columnKEY_SIZES.AllowDBNull = False
            Me._columnKEY_SIZES.MaxLength = 12
            Me._columnNEXT_DATE_AVAIL.AllowDBNull = False
            Me._columnNEXT_DATE_AVAIL.MaxLength = 8
            Me._columnCOMM_RATE.AllowDBNull = False
            Me._columnACCUM_CUTS.AllowDBNull = False
            Me._columnACCUM_ORDS.AllowDBNull = False
            Me._columnINV_QTY.AllowDBNull = False
            Me._columnRESTART_FLAG.AllowDBNull = False
            Me.columnCODE.AllowDBNull = False
            Me.columnCODE.MaxLength = 2
            Me._columnORIG_QTY.AllowDBNull = False
            Me._columnCONTR_NO.AllowDBNull = False
            Me._columnCONTR_NO.MaxLength = 6
            Me._columnOVERSELL_PCT.AllowDBNull = False
            Me._columnLEAD_TIME.AllowDBNull = False
            Me._columnLEAD_TIME.MaxLength = 2
            Me._columnIMPORT_FLAG.AllowDBNull = False
            Me._columnIMPORT_FLAG.MaxLength = 2
            Me._columnSTYLE_GRP.AllowDBNull = False
            Me._columnSTYLE_GRP.MaxLength = 2
            Me._columnCOMM_CODE.AllowDBNull = False
            Me._columnCOMM_CODE.MaxLength = 2
            Me._columnWIP_TRACK_FLAG.AllowDBNull = False
            Me._columnWIP_TRACK_FLAG.MaxLength = 2
            Me._columnACCUM_RCTS.AllowDBNull = False
            Me._columnSPEC_PRICE.AllowDBNull = False
            Me._columnFAB_COST.AllowDBNull = False
            Me._columnCURR_SHIPPED.AllowDBNull = False
            Me.columnRETURNS.AllowDBNull = False
            Me.columnFILLER20.AllowDBNull = False
            Me.columnFILLER20.MaxLength = 20
            Me._columnRECORD_LOC.AllowDBNull = False
            Me._columnRECORD_LOC.Unique = True
            Me.columnNOTES.MaxLength = 2147483647
            Me.columnUnits.ReadOnly = True
            Me.columnDOLLARS.ReadOnly = True
            Me.columnSize_1.ReadOnly = True
            Me.columnSize_1.MaxLength = 4
            Me.columnSize_2.ReadOnly = True
            Me.columnSize_2.MaxLength = 4
            Me.columnSize_3.ReadOnly = True
            Me.columnSize_3.MaxLength = 4
            Me.columnSize_4.ReadOnly = True
            Me.columnSize_4.MaxLength = 4
            Me.columnSize_5.ReadOnly = True
            Me.columnSize_5.MaxLength = 4
            Me.columnSize_6.ReadOnly = True
            Me.columnSize_6.MaxLength = 4
            Me.columnSize_7.ReadOnly = True
            Me.columnSize_7.MaxLength = 4
            Me.columnSize_8.ReadOnly = True
            Me.columnSize_8.MaxLength = 4
            Me.columnSize_9.ReadOnly = True
            Me.columnSize_9.MaxLength = 4
            Me.columnSize_10.ReadOnly = True
            Me.columnSize_10.MaxLength = 4
            Me.columnSize_11.ReadOnly = True
            Me.columnSize_11.MaxLength = 4
            Me.columnSize_12.ReadOnly = True
            Me.columnSize_12.MaxLength = 4
            Me.columnSIZES.MaxLength = 48
            Me.columnTotalWIP.ReadOnly = True
            Me.columnMaterialSelf.ReadOnly = True
            Me.columnMaterialSelf.MaxLength = 12
            Me.columnPrice.ReadOnly = True
            Me.columnCost.ReadOnly = True
            Me._columnWeight.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewShowStyleInfoRow() As ShowStyleInfoRow
            Return CType(Me.NewRow, ShowStyleInfoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShowStyleInfoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShowStyleInfoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShowStyleInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent ShowStyleInfoRowChanged(Me, New ShowStyleInfoRowChangeEvent(CType(e.Row, ShowStyleInfoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShowStyleInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent ShowStyleInfoRowChanging(Me, New ShowStyleInfoRowChangeEvent(CType(e.Row, ShowStyleInfoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShowStyleInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShowStyleInfoRowDeleted(Me, New ShowStyleInfoRowChangeEvent(CType(e.Row, ShowStyleInfoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShowStyleInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShowStyleInfoRowDeleting(Me, New ShowStyleInfoRowChangeEvent(CType(e.Row, ShowStyleInfoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveShowStyleInfoRow(ByVal row As ShowStyleInfoRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ShowStyleInfoRow
        Inherits Global.System.Data.DataRow

        Private tableShowStyleInfo As ShowStyleInfoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShowStyleInfo = CType(Me.Table, ShowStyleInfoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HOUSE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.HOUSEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.HOUSEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _STYLE_CLR() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._STYLE_CLRColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._STYLE_CLRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TP() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.TPColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.TPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _DESCR_1() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._DESCR_1Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._DESCR_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _DESCR_2() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._DESCR_2Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._DESCR_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _LONG_DESCR() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._LONG_DESCRColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._LONG_DESCRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _NRMA_COLOR() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._NRMA_COLORColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._NRMA_COLORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SEASON() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.SEASONColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.SEASONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SeasonName() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.SeasonNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeasonName' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.SeasonNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DIVISION() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.DIVISIONColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.DIVISIONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DivisionName() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.DivisionNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionName' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.DivisionNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _COOR_GRP() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._COOR_GRPColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._COOR_GRPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _PROJ_SALES() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._PROJ_SALESColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._PROJ_SALESColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CATEGORY() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.CATEGORYColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.CATEGORYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV1() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV1Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV2() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV2Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV3() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV3Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV4() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV4Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV5() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV5Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV6() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV6Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV7() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV7Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV8() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV8Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV9() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV9Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV10() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV10Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV11() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV11Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property INV12() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.INV12Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.INV12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _CURR_ORDERS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._CURR_ORDERSColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._CURR_ORDERSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GROUP() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.GROUPColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.GROUPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GroupName() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.GroupNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.GroupNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _CURR_CUTS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._CURR_CUTSColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._CURR_CUTSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _COST_ACTUAL() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._COST_ACTUALColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._COST_ACTUALColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property STATUS() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.STATUSColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.STATUSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property STYLE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.STYLEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.STYLEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _PLAN_CUT() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._PLAN_CUTColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._PLAN_CUTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _SIZE_SCALE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._SIZE_SCALEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._SIZE_SCALEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _PRICE_1() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._PRICE_1Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._PRICE_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _LABOR_COST() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._LABOR_COSTColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._LABOR_COSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _PROJ_SCALE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._PROJ_SCALEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._PROJ_SCALEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _PROJ_UNITS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._PROJ_UNITSColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._PROJ_UNITSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _HOLD_FROM_ALLOC() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._HOLD_FROM_ALLOCColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._HOLD_FROM_ALLOCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _OUT_OF_STOCK() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._OUT_OF_STOCKColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._OUT_OF_STOCKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _VALID_SIZES() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._VALID_SIZESColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._VALID_SIZESColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _KEY_SIZES() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._KEY_SIZESColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._KEY_SIZESColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _NEXT_DATE_AVAIL() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._NEXT_DATE_AVAILColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._NEXT_DATE_AVAILColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _COMM_RATE() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._COMM_RATEColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._COMM_RATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _ACCUM_CUTS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._ACCUM_CUTSColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._ACCUM_CUTSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _ACCUM_ORDS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._ACCUM_ORDSColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._ACCUM_ORDSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _INV_QTY() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._INV_QTYColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._INV_QTYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _RESTART_FLAG() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._RESTART_FLAGColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._RESTART_FLAGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.CODEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _ORIG_QTY() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._ORIG_QTYColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._ORIG_QTYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _CONTR_NO() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._CONTR_NOColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._CONTR_NOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _OVERSELL_PCT() As Short
            Get
                Return CType(Me(Me.tableShowStyleInfo._OVERSELL_PCTColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableShowStyleInfo._OVERSELL_PCTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _LEAD_TIME() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._LEAD_TIMEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._LEAD_TIMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _IMPORT_FLAG() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._IMPORT_FLAGColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._IMPORT_FLAGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _STYLE_GRP() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._STYLE_GRPColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._STYLE_GRPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _COMM_CODE() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._COMM_CODEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._COMM_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _WIP_TRACK_FLAG() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo._WIP_TRACK_FLAGColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo._WIP_TRACK_FLAGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _ACCUM_RCTS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._ACCUM_RCTSColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._ACCUM_RCTSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _SPEC_PRICE() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._SPEC_PRICEColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._SPEC_PRICEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _FAB_COST() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._FAB_COSTColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._FAB_COSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _CURR_SHIPPED() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo._CURR_SHIPPEDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo._CURR_SHIPPEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RETURNS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.RETURNSColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.RETURNSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FILLER20() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.FILLER20Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.FILLER20Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _RECORD_LOC() As Long
            Get
                Return CType(Me(Me.tableShowStyleInfo._RECORD_LOCColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.tableShowStyleInfo._RECORD_LOCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SKETCH() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.SKETCHColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SKETCH' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value() As Byte)
                Me(Me.tableShowStyleInfo.SKETCHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PICTURE() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.PICTUREColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PICTURE' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value() As Byte)
                Me(Me.tableShowStyleInfo.PICTUREColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOTES() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.NOTESColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.NOTESColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Units() As Integer
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.UnitsColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.UnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DOLLARS() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.DOLLARSColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOLLARS' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableShowStyleInfo.DOLLARSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_1() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 1' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_2() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 2' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_3() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 3' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_4() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 4' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_5() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 5' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_6() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 6' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_7() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 7' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_8() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 8' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_9() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 9' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_10() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 10' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_11() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_11Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 11' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Size_12() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.Size_12Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 12' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.Size_12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SIZES() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.SIZESColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZES' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.SIZESColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotalWIP() As Integer
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.TotalWIPColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWIP' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShowStyleInfo.TotalWIPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MaterialSelf() As String
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.MaterialSelfColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaterialSelf' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableShowStyleInfo.MaterialSelfColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.PriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableShowStyleInfo.PriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cost() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo.CostColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableShowStyleInfo.CostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Weight() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableShowStyleInfo._WeightColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableShowStyleInfo._WeightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSeasonNameNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.SeasonNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSeasonNameNull()
            Me(Me.tableShowStyleInfo.SeasonNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDivisionNameNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.DivisionNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDivisionNameNull()
            Me(Me.tableShowStyleInfo.DivisionNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.GroupNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGroupNameNull()
            Me(Me.tableShowStyleInfo.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSKETCHNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.SKETCHColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSKETCHNull()
            Me(Me.tableShowStyleInfo.SKETCHColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPICTURENull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.PICTUREColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPICTURENull()
            Me(Me.tableShowStyleInfo.PICTUREColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNOTESNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.NOTESColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNOTESNull()
            Me(Me.tableShowStyleInfo.NOTESColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnitsNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.UnitsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnitsNull()
            Me(Me.tableShowStyleInfo.UnitsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDOLLARSNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.DOLLARSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDOLLARSNull()
            Me(Me.tableShowStyleInfo.DOLLARSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_1Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_1Null()
            Me(Me.tableShowStyleInfo.Size_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_2Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_2Null()
            Me(Me.tableShowStyleInfo.Size_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_3Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_3Null()
            Me(Me.tableShowStyleInfo.Size_3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_4Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_4Null()
            Me(Me.tableShowStyleInfo.Size_4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_5Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_5Null()
            Me(Me.tableShowStyleInfo.Size_5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_6Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_6Null()
            Me(Me.tableShowStyleInfo.Size_6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_7Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_7Null()
            Me(Me.tableShowStyleInfo.Size_7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_8Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_8Null()
            Me(Me.tableShowStyleInfo.Size_8Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_9Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_9Null()
            Me(Me.tableShowStyleInfo.Size_9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_10Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_10Null()
            Me(Me.tableShowStyleInfo.Size_10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_11Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_11Null()
            Me(Me.tableShowStyleInfo.Size_11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSize_12Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSize_12Null()
            Me(Me.tableShowStyleInfo.Size_12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSIZESNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.SIZESColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSIZESNull()
            Me(Me.tableShowStyleInfo.SIZESColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalWIPNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.TotalWIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalWIPNull()
            Me(Me.tableShowStyleInfo.TotalWIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMaterialSelfNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.MaterialSelfColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMaterialSelfNull()
            Me(Me.tableShowStyleInfo.MaterialSelfColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.PriceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPriceNull()
            Me(Me.tableShowStyleInfo.PriceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.CostColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCostNull()
            Me(Me.tableShowStyleInfo.CostColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_WeightNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo._WeightColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_WeightNull()
            Me(Me.tableShowStyleInfo._WeightColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ShowStyleInfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ShowStyleInfoRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As ShowStyleInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As ShowStyleInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
