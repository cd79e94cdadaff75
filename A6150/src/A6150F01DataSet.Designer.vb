'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("A6150F01DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class A6150F01DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableGetA6150F01 As GetA6150F01DataTable
    
    Private tableAMS2_FAB_NET As AMS2_FAB_NETDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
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
            If (Not (ds.Tables("GetA6150F01")) Is Nothing) Then
                MyBase.Tables.Add(New GetA6150F01DataTable(ds.Tables("GetA6150F01")))
            End If
            If (Not (ds.Tables("AMS2_FAB_NET")) Is Nothing) Then
                MyBase.Tables.Add(New AMS2_FAB_NETDataTable(ds.Tables("AMS2_FAB_NET")))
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
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetA6150F01() As GetA6150F01DataTable
        Get
            Return Me.tableGetA6150F01
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AMS2_FAB_NET() As AMS2_FAB_NETDataTable
        Get
            Return Me.tableAMS2_FAB_NET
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
        Dim cln As A6150F01DataSet = CType(MyBase.Clone,A6150F01DataSet)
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
            If (Not (ds.Tables("GetA6150F01")) Is Nothing) Then
                MyBase.Tables.Add(New GetA6150F01DataTable(ds.Tables("GetA6150F01")))
            End If
            If (Not (ds.Tables("AMS2_FAB_NET")) Is Nothing) Then
                MyBase.Tables.Add(New AMS2_FAB_NETDataTable(ds.Tables("AMS2_FAB_NET")))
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
        Me.tableGetA6150F01 = CType(MyBase.Tables("GetA6150F01"),GetA6150F01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetA6150F01) Is Nothing) Then
                Me.tableGetA6150F01.InitVars
            End If
        End If
        Me.tableAMS2_FAB_NET = CType(MyBase.Tables("AMS2_FAB_NET"),AMS2_FAB_NETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAMS2_FAB_NET) Is Nothing) Then
                Me.tableAMS2_FAB_NET.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "A6150F01DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/A6150F01DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetA6150F01 = New GetA6150F01DataTable()
        MyBase.Tables.Add(Me.tableGetA6150F01)
        Me.tableAMS2_FAB_NET = New AMS2_FAB_NETDataTable()
        MyBase.Tables.Add(Me.tableAMS2_FAB_NET)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetA6150F01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAMS2_FAB_NET() As Boolean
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
        Dim ds As A6150F01DataSet = New A6150F01DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub GetA6150F01RowChangeEventHandler(ByVal sender As Object, ByVal e As GetA6150F01RowChangeEvent)
    
    Public Delegate Sub AMS2_FAB_NETRowChangeEventHandler(ByVal sender As Object, ByVal e As AMS2_FAB_NETRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetA6150F01DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMaterial As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnUnitOfMeasure As Global.System.Data.DataColumn
        
        Private columnConversionFactor As Global.System.Data.DataColumn
        
        Private columnLeadTime As Global.System.Data.DataColumn
        
        Private columnStandardCost As Global.System.Data.DataColumn
        
        Private columnActualCost As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnStatusLit As Global.System.Data.DataColumn
        
        Private columnLongDescription As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnPattern As Global.System.Data.DataColumn
        
        Private columnVendor As Global.System.Data.DataColumn
        
        Private columnVendorName As Global.System.Data.DataColumn
        
        Private columnLocationLit As Global.System.Data.DataColumn
        
        Private columnOrigin As Global.System.Data.DataColumn
        
        Private columnOriginLit As Global.System.Data.DataColumn
        
        Private columnInventory As Global.System.Data.DataColumn
        
        Private columnSeason As Global.System.Data.DataColumn
        
        Private columnSeasonLit As Global.System.Data.DataColumn
        
        Private columnOpenPO As Global.System.Data.DataColumn
        
        Private columnDivision As Global.System.Data.DataColumn
        
        Private columnDivisionLit As Global.System.Data.DataColumn
        
        Private columnReceipts As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnTypeLit As Global.System.Data.DataColumn
        
        Private columnIssuedYDS As Global.System.Data.DataColumn
        
        Private columnGroup As Global.System.Data.DataColumn
        
        Private columnGroupLit As Global.System.Data.DataColumn
        
        Private columnActualCUT As Global.System.Data.DataColumn
        
        Private columnContent As Global.System.Data.DataColumn
        
        Private columnContentLit As Global.System.Data.DataColumn
        
        Private columnTranferedIn As Global.System.Data.DataColumn
        
        Private columnCare As Global.System.Data.DataColumn
        
        Private columnCareLit As Global.System.Data.DataColumn
        
        Private columnTransferedOut As Global.System.Data.DataColumn
        
        Private columnFlameRes As Global.System.Data.DataColumn
        
        Private columnVendorItem As Global.System.Data.DataColumn
        
        Private columnHouse As Global.System.Data.DataColumn
        
        Private columnRecordLoc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetA6150F01"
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
        Public ReadOnly Property MaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitOfMeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitOfMeasure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConversionFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConversionFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeadTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeadTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StandardCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandardCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActualCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LongDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPattern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OriginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OriginLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeasonLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeasonLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpenPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DivisionLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReceiptsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceipts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IssuedYDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedYDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActualCUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualCUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TranferedInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranferedIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CareLitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCareLit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransferedOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferedOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlameResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlameRes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendorItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecordLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordLoc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetA6150F01Row
            Get
                Return CType(Me.Rows(index),GetA6150F01Row)
            End Get
        End Property
        
        Public Event GetA6150F01RowChanging As GetA6150F01RowChangeEventHandler
        
        Public Event GetA6150F01RowChanged As GetA6150F01RowChangeEventHandler
        
        Public Event GetA6150F01RowDeleting As GetA6150F01RowChangeEventHandler
        
        Public Event GetA6150F01RowDeleted As GetA6150F01RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetA6150F01Row(ByVal row As GetA6150F01Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetA6150F01Row( _
                    ByVal Material As String,  _
                    ByVal Color As String,  _
                    ByVal Location As String,  _
                    ByVal Width As String,  _
                    ByVal UnitOfMeasure As String,  _
                    ByVal ConversionFactor As Decimal,  _
                    ByVal LeadTime As String,  _
                    ByVal StandardCost As Decimal,  _
                    ByVal ActualCost As Decimal,  _
                    ByVal Status As String,  _
                    ByVal StatusLit As String,  _
                    ByVal LongDescription As String,  _
                    ByVal Description As String,  _
                    ByVal Pattern As String,  _
                    ByVal Vendor As String,  _
                    ByVal VendorName As String,  _
                    ByVal LocationLit As String,  _
                    ByVal Origin As String,  _
                    ByVal OriginLit As String,  _
                    ByVal Inventory As String,  _
                    ByVal Season As String,  _
                    ByVal SeasonLit As String,  _
                    ByVal OpenPO As String,  _
                    ByVal Division As String,  _
                    ByVal DivisionLit As String,  _
                    ByVal Receipts As String,  _
                    ByVal Type As String,  _
                    ByVal TypeLit As String,  _
                    ByVal IssuedYDS As String,  _
                    ByVal Group As String,  _
                    ByVal GroupLit As String,  _
                    ByVal ActualCUT As String,  _
                    ByVal Content As String,  _
                    ByVal ContentLit As String,  _
                    ByVal TranferedIn As String,  _
                    ByVal Care As String,  _
                    ByVal CareLit As String,  _
                    ByVal TransferedOut As String,  _
                    ByVal FlameRes As String,  _
                    ByVal VendorItem As String,  _
                    ByVal House As String,  _
                    ByVal RecordLoc As Long) As GetA6150F01Row
            Dim rowGetA6150F01Row As GetA6150F01Row = CType(Me.NewRow,GetA6150F01Row)
            Dim columnValuesArray() As Object = New Object() {Material, Color, Location, Width, UnitOfMeasure, ConversionFactor, LeadTime, StandardCost, ActualCost, Status, StatusLit, LongDescription, Description, Pattern, Vendor, VendorName, LocationLit, Origin, OriginLit, Inventory, Season, SeasonLit, OpenPO, Division, DivisionLit, Receipts, Type, TypeLit, IssuedYDS, Group, GroupLit, ActualCUT, Content, ContentLit, TranferedIn, Care, CareLit, TransferedOut, FlameRes, VendorItem, House, RecordLoc}
            rowGetA6150F01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetA6150F01Row)
            Return rowGetA6150F01Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetA6150F01DataTable = CType(MyBase.Clone,GetA6150F01DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetA6150F01DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMaterial = MyBase.Columns("Material")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnUnitOfMeasure = MyBase.Columns("UnitOfMeasure")
            Me.columnConversionFactor = MyBase.Columns("ConversionFactor")
            Me.columnLeadTime = MyBase.Columns("LeadTime")
            Me.columnStandardCost = MyBase.Columns("StandardCost")
            Me.columnActualCost = MyBase.Columns("ActualCost")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnStatusLit = MyBase.Columns("StatusLit")
            Me.columnLongDescription = MyBase.Columns("LongDescription")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnPattern = MyBase.Columns("Pattern")
            Me.columnVendor = MyBase.Columns("Vendor")
            Me.columnVendorName = MyBase.Columns("VendorName")
            Me.columnLocationLit = MyBase.Columns("LocationLit")
            Me.columnOrigin = MyBase.Columns("Origin")
            Me.columnOriginLit = MyBase.Columns("OriginLit")
            Me.columnInventory = MyBase.Columns("Inventory")
            Me.columnSeason = MyBase.Columns("Season")
            Me.columnSeasonLit = MyBase.Columns("SeasonLit")
            Me.columnOpenPO = MyBase.Columns("OpenPO")
            Me.columnDivision = MyBase.Columns("Division")
            Me.columnDivisionLit = MyBase.Columns("DivisionLit")
            Me.columnReceipts = MyBase.Columns("Receipts")
            Me.columnType = MyBase.Columns("Type")
            Me.columnTypeLit = MyBase.Columns("TypeLit")
            Me.columnIssuedYDS = MyBase.Columns("IssuedYDS")
            Me.columnGroup = MyBase.Columns("Group")
            Me.columnGroupLit = MyBase.Columns("GroupLit")
            Me.columnActualCUT = MyBase.Columns("ActualCUT")
            Me.columnContent = MyBase.Columns("Content")
            Me.columnContentLit = MyBase.Columns("ContentLit")
            Me.columnTranferedIn = MyBase.Columns("TranferedIn")
            Me.columnCare = MyBase.Columns("Care")
            Me.columnCareLit = MyBase.Columns("CareLit")
            Me.columnTransferedOut = MyBase.Columns("TransferedOut")
            Me.columnFlameRes = MyBase.Columns("FlameRes")
            Me.columnVendorItem = MyBase.Columns("VendorItem")
            Me.columnHouse = MyBase.Columns("House")
            Me.columnRecordLoc = MyBase.Columns("RecordLoc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMaterial = New Global.System.Data.DataColumn("Material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnUnitOfMeasure = New Global.System.Data.DataColumn("UnitOfMeasure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitOfMeasure)
            Me.columnConversionFactor = New Global.System.Data.DataColumn("ConversionFactor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConversionFactor)
            Me.columnLeadTime = New Global.System.Data.DataColumn("LeadTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeadTime)
            Me.columnStandardCost = New Global.System.Data.DataColumn("StandardCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandardCost)
            Me.columnActualCost = New Global.System.Data.DataColumn("ActualCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualCost)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStatusLit = New Global.System.Data.DataColumn("StatusLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusLit)
            Me.columnLongDescription = New Global.System.Data.DataColumn("LongDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongDescription)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnPattern = New Global.System.Data.DataColumn("Pattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPattern)
            Me.columnVendor = New Global.System.Data.DataColumn("Vendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor)
            Me.columnVendorName = New Global.System.Data.DataColumn("VendorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorName)
            Me.columnLocationLit = New Global.System.Data.DataColumn("LocationLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationLit)
            Me.columnOrigin = New Global.System.Data.DataColumn("Origin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigin)
            Me.columnOriginLit = New Global.System.Data.DataColumn("OriginLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginLit)
            Me.columnInventory = New Global.System.Data.DataColumn("Inventory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventory)
            Me.columnSeason = New Global.System.Data.DataColumn("Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeason)
            Me.columnSeasonLit = New Global.System.Data.DataColumn("SeasonLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeasonLit)
            Me.columnOpenPO = New Global.System.Data.DataColumn("OpenPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenPO)
            Me.columnDivision = New Global.System.Data.DataColumn("Division", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivision)
            Me.columnDivisionLit = New Global.System.Data.DataColumn("DivisionLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionLit)
            Me.columnReceipts = New Global.System.Data.DataColumn("Receipts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipts)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnTypeLit = New Global.System.Data.DataColumn("TypeLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeLit)
            Me.columnIssuedYDS = New Global.System.Data.DataColumn("IssuedYDS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedYDS)
            Me.columnGroup = New Global.System.Data.DataColumn("Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnGroupLit = New Global.System.Data.DataColumn("GroupLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupLit)
            Me.columnActualCUT = New Global.System.Data.DataColumn("ActualCUT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualCUT)
            Me.columnContent = New Global.System.Data.DataColumn("Content", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContent)
            Me.columnContentLit = New Global.System.Data.DataColumn("ContentLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentLit)
            Me.columnTranferedIn = New Global.System.Data.DataColumn("TranferedIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranferedIn)
            Me.columnCare = New Global.System.Data.DataColumn("Care", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCare)
            Me.columnCareLit = New Global.System.Data.DataColumn("CareLit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCareLit)
            Me.columnTransferedOut = New Global.System.Data.DataColumn("TransferedOut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferedOut)
            Me.columnFlameRes = New Global.System.Data.DataColumn("FlameRes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlameRes)
            Me.columnVendorItem = New Global.System.Data.DataColumn("VendorItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorItem)
            Me.columnHouse = New Global.System.Data.DataColumn("House", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouse)
            Me.columnRecordLoc = New Global.System.Data.DataColumn("RecordLoc", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordLoc)
            Me.columnMaterial.ReadOnly = false
            Me.columnMaterial.MaxLength = 8
            Me.columnColor.ReadOnly = false
            Me.columnColor.MaxLength = 4
            Me.columnLocation.ReadOnly = false
            Me.columnLocation.MaxLength = 2
            Me.columnWidth.ReadOnly = false
            Me.columnWidth.MaxLength = 2
            Me.columnUnitOfMeasure.ReadOnly = false
            Me.columnUnitOfMeasure.MaxLength = 2
            Me.columnConversionFactor.ReadOnly = false
            Me.columnLeadTime.ReadOnly = false
            Me.columnLeadTime.MaxLength = 2
            Me.columnStandardCost.ReadOnly = false
            Me.columnActualCost.ReadOnly = false
            Me.columnStatus.ReadOnly = false
            Me.columnStatus.MaxLength = 2
            Me.columnStatusLit.ReadOnly = false
            Me.columnStatusLit.MaxLength = 8
            Me.columnLongDescription.ReadOnly = false
            Me.columnLongDescription.MaxLength = 30
            Me.columnDescription.ReadOnly = false
            Me.columnDescription.MaxLength = 8
            Me.columnPattern.ReadOnly = false
            Me.columnPattern.MaxLength = 8
            Me.columnVendor.ReadOnly = false
            Me.columnVendor.MaxLength = 6
            Me.columnVendorName.ReadOnly = false
            Me.columnVendorName.MaxLength = 30
            Me.columnLocationLit.ReadOnly = false
            Me.columnLocationLit.MaxLength = 16
            Me.columnOrigin.ReadOnly = false
            Me.columnOrigin.MaxLength = 2
            Me.columnOriginLit.ReadOnly = false
            Me.columnOriginLit.MaxLength = 30
            Me.columnInventory.ReadOnly = false
            Me.columnInventory.MaxLength = 11
            Me.columnSeason.ReadOnly = false
            Me.columnSeason.MaxLength = 2
            Me.columnSeasonLit.ReadOnly = false
            Me.columnSeasonLit.MaxLength = 30
            Me.columnOpenPO.ReadOnly = false
            Me.columnOpenPO.MaxLength = 11
            Me.columnDivision.ReadOnly = false
            Me.columnDivision.MaxLength = 2
            Me.columnDivisionLit.ReadOnly = false
            Me.columnDivisionLit.MaxLength = 30
            Me.columnReceipts.ReadOnly = false
            Me.columnReceipts.MaxLength = 11
            Me.columnType.ReadOnly = false
            Me.columnType.MaxLength = 2
            Me.columnTypeLit.ReadOnly = false
            Me.columnTypeLit.MaxLength = 30
            Me.columnIssuedYDS.ReadOnly = false
            Me.columnIssuedYDS.MaxLength = 11
            Me.columnGroup.ReadOnly = false
            Me.columnGroup.MaxLength = 2
            Me.columnGroupLit.ReadOnly = false
            Me.columnGroupLit.MaxLength = 30
            Me.columnActualCUT.ReadOnly = false
            Me.columnActualCUT.MaxLength = 11
            Me.columnContent.ReadOnly = false
            Me.columnContent.MaxLength = 2
            Me.columnContentLit.ReadOnly = false
            Me.columnContentLit.MaxLength = 30
            Me.columnTranferedIn.ReadOnly = false
            Me.columnTranferedIn.MaxLength = 11
            Me.columnCare.ReadOnly = false
            Me.columnCare.MaxLength = 2
            Me.columnCareLit.ReadOnly = false
            Me.columnCareLit.MaxLength = 30
            Me.columnTransferedOut.ReadOnly = false
            Me.columnTransferedOut.MaxLength = 11
            Me.columnFlameRes.ReadOnly = false
            Me.columnFlameRes.MaxLength = 2
            Me.columnVendorItem.ReadOnly = false
            Me.columnVendorItem.MaxLength = 16
            Me.columnHouse.ReadOnly = false
            Me.columnHouse.MaxLength = 2
            Me.columnRecordLoc.ReadOnly = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetA6150F01Row() As GetA6150F01Row
            Return CType(Me.NewRow,GetA6150F01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetA6150F01Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetA6150F01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetA6150F01RowChangedEvent) Is Nothing) Then
                RaiseEvent GetA6150F01RowChanged(Me, New GetA6150F01RowChangeEvent(CType(e.Row,GetA6150F01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetA6150F01RowChangingEvent) Is Nothing) Then
                RaiseEvent GetA6150F01RowChanging(Me, New GetA6150F01RowChangeEvent(CType(e.Row,GetA6150F01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetA6150F01RowDeletedEvent) Is Nothing) Then
                RaiseEvent GetA6150F01RowDeleted(Me, New GetA6150F01RowChangeEvent(CType(e.Row,GetA6150F01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetA6150F01RowDeletingEvent) Is Nothing) Then
                RaiseEvent GetA6150F01RowDeleting(Me, New GetA6150F01RowChangeEvent(CType(e.Row,GetA6150F01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetA6150F01Row(ByVal row As GetA6150F01Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A6150F01DataSet = New A6150F01DataSet()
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
            attribute2.FixedValue = "GetA6150F01DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub GetA6150F01DataTable_GetA6150F01RowChanging(ByVal sender As Object, ByVal e As GetA6150F01RowChangeEvent) Handles Me.GetA6150F01RowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AMS2_FAB_NETDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPICTURE As Global.System.Data.DataColumn
        
        Private columnFABRIC_CLR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AMS2_FAB_NET"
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
        Public ReadOnly Property PICTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPICTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FABRIC_CLRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFABRIC_CLR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AMS2_FAB_NETRow
            Get
                Return CType(Me.Rows(index),AMS2_FAB_NETRow)
            End Get
        End Property
        
        Public Event AMS2_FAB_NETRowChanging As AMS2_FAB_NETRowChangeEventHandler
        
        Public Event AMS2_FAB_NETRowChanged As AMS2_FAB_NETRowChangeEventHandler
        
        Public Event AMS2_FAB_NETRowDeleting As AMS2_FAB_NETRowChangeEventHandler
        
        Public Event AMS2_FAB_NETRowDeleted As AMS2_FAB_NETRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAMS2_FAB_NETRow(ByVal row As AMS2_FAB_NETRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAMS2_FAB_NETRow(ByVal PICTURE() As Byte, ByVal FABRIC_CLR As String) As AMS2_FAB_NETRow
            Dim rowAMS2_FAB_NETRow As AMS2_FAB_NETRow = CType(Me.NewRow,AMS2_FAB_NETRow)
            Dim columnValuesArray() As Object = New Object() {PICTURE, FABRIC_CLR}
            rowAMS2_FAB_NETRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAMS2_FAB_NETRow)
            Return rowAMS2_FAB_NETRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFABRIC_CLR(ByVal FABRIC_CLR As String) As AMS2_FAB_NETRow
            Return CType(Me.Rows.Find(New Object() {FABRIC_CLR}),AMS2_FAB_NETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AMS2_FAB_NETDataTable = CType(MyBase.Clone,AMS2_FAB_NETDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AMS2_FAB_NETDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPICTURE = MyBase.Columns("PICTURE")
            Me.columnFABRIC_CLR = MyBase.Columns("FABRIC_CLR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPICTURE = New Global.System.Data.DataColumn("PICTURE", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPICTURE)
            Me.columnFABRIC_CLR = New Global.System.Data.DataColumn("FABRIC_CLR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFABRIC_CLR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFABRIC_CLR}, true))
            Me.columnFABRIC_CLR.AllowDBNull = false
            Me.columnFABRIC_CLR.Unique = true
            Me.columnFABRIC_CLR.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAMS2_FAB_NETRow() As AMS2_FAB_NETRow
            Return CType(Me.NewRow,AMS2_FAB_NETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AMS2_FAB_NETRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AMS2_FAB_NETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AMS2_FAB_NETRowChangedEvent) Is Nothing) Then
                RaiseEvent AMS2_FAB_NETRowChanged(Me, New AMS2_FAB_NETRowChangeEvent(CType(e.Row,AMS2_FAB_NETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AMS2_FAB_NETRowChangingEvent) Is Nothing) Then
                RaiseEvent AMS2_FAB_NETRowChanging(Me, New AMS2_FAB_NETRowChangeEvent(CType(e.Row,AMS2_FAB_NETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AMS2_FAB_NETRowDeletedEvent) Is Nothing) Then
                RaiseEvent AMS2_FAB_NETRowDeleted(Me, New AMS2_FAB_NETRowChangeEvent(CType(e.Row,AMS2_FAB_NETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AMS2_FAB_NETRowDeletingEvent) Is Nothing) Then
                RaiseEvent AMS2_FAB_NETRowDeleting(Me, New AMS2_FAB_NETRowChangeEvent(CType(e.Row,AMS2_FAB_NETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAMS2_FAB_NETRow(ByVal row As AMS2_FAB_NETRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As A6150F01DataSet = New A6150F01DataSet()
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
            attribute2.FixedValue = "AMS2_FAB_NETDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetA6150F01Row
        Inherits Global.System.Data.DataRow
        
        Private tableGetA6150F01 As GetA6150F01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetA6150F01 = CType(Me.Table,GetA6150F01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Material() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.MaterialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Material' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.MaterialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Width() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.WidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Width' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitOfMeasure() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.UnitOfMeasureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitOfMeasure' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.UnitOfMeasureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConversionFactor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.ConversionFactorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConversionFactor' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.ConversionFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeadTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.LeadTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeadTime' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.LeadTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StandardCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.StandardCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StandardCost' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.StandardCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.ActualCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualCost' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.ActualCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.StatusLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.StatusLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LongDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.LongDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongDescription' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.LongDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pattern() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.PatternColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pattern' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.PatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendor() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.VendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendor' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.VendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.VendorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorName' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.VendorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.LocationLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.LocationLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Origin() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.OriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Origin' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.OriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OriginLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.OriginLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.OriginLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inventory() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.InventoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventory' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.InventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Season() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.SeasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Season' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.SeasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SeasonLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.SeasonLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeasonLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.SeasonLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpenPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.OpenPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenPO' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.OpenPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Division() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.DivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Division' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.DivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DivisionLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.DivisionLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.DivisionLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Receipts() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.ReceiptsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receipts' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.ReceiptsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.TypeLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.TypeLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IssuedYDS() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.IssuedYDSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedYDS' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.IssuedYDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.GroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.GroupLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.GroupLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualCUT() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.ActualCUTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualCUT' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.ActualCUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.ContentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Content' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.ContentLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContentLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.ContentLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranferedIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.TranferedInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranferedIn' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.TranferedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Care() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.CareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Care' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.CareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CareLit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.CareLitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CareLit' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.CareLitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransferedOut() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.TransferedOutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransferedOut' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.TransferedOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlameRes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.FlameResColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlameRes' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.FlameResColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendorItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.VendorItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorItem' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.VendorItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property House() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.HouseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'House' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.HouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecordLoc() As Long
            Get
                Try 
                    Return CType(Me(Me.tableGetA6150F01.RecordLocColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecordLoc' in table 'GetA6150F01' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetA6150F01.RecordLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.MaterialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialNull()
            Me(Me.tableGetA6150F01.MaterialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tableGetA6150F01.ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNull()
            Me(Me.tableGetA6150F01.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWidthNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWidthNull()
            Me(Me.tableGetA6150F01.WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitOfMeasureNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.UnitOfMeasureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitOfMeasureNull()
            Me(Me.tableGetA6150F01.UnitOfMeasureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConversionFactorNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.ConversionFactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConversionFactorNull()
            Me(Me.tableGetA6150F01.ConversionFactorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeadTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.LeadTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeadTimeNull()
            Me(Me.tableGetA6150F01.LeadTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStandardCostNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.StandardCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStandardCostNull()
            Me(Me.tableGetA6150F01.StandardCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualCostNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.ActualCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualCostNull()
            Me(Me.tableGetA6150F01.ActualCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableGetA6150F01.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.StatusLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusLitNull()
            Me(Me.tableGetA6150F01.StatusLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLongDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.LongDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLongDescriptionNull()
            Me(Me.tableGetA6150F01.LongDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGetA6150F01.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatternNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.PatternColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatternNull()
            Me(Me.tableGetA6150F01.PatternColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.VendorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorNull()
            Me(Me.tableGetA6150F01.VendorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorNameNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.VendorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorNameNull()
            Me(Me.tableGetA6150F01.VendorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.LocationLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationLitNull()
            Me(Me.tableGetA6150F01.LocationLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.OriginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginNull()
            Me(Me.tableGetA6150F01.OriginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.OriginLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginLitNull()
            Me(Me.tableGetA6150F01.OriginLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.InventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInventoryNull()
            Me(Me.tableGetA6150F01.InventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeasonNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.SeasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeasonNull()
            Me(Me.tableGetA6150F01.SeasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeasonLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.SeasonLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeasonLitNull()
            Me(Me.tableGetA6150F01.SeasonLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpenPONull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.OpenPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpenPONull()
            Me(Me.tableGetA6150F01.OpenPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDivisionNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.DivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDivisionNull()
            Me(Me.tableGetA6150F01.DivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDivisionLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.DivisionLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDivisionLitNull()
            Me(Me.tableGetA6150F01.DivisionLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiptsNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.ReceiptsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptsNull()
            Me(Me.tableGetA6150F01.ReceiptsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableGetA6150F01.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.TypeLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeLitNull()
            Me(Me.tableGetA6150F01.TypeLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssuedYDSNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.IssuedYDSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssuedYDSNull()
            Me(Me.tableGetA6150F01.IssuedYDSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.GroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupNull()
            Me(Me.tableGetA6150F01.GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.GroupLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupLitNull()
            Me(Me.tableGetA6150F01.GroupLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualCUTNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.ActualCUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualCUTNull()
            Me(Me.tableGetA6150F01.ActualCUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContentNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.ContentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContentNull()
            Me(Me.tableGetA6150F01.ContentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContentLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.ContentLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContentLitNull()
            Me(Me.tableGetA6150F01.ContentLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranferedInNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.TranferedInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranferedInNull()
            Me(Me.tableGetA6150F01.TranferedInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.CareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareNull()
            Me(Me.tableGetA6150F01.CareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCareLitNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.CareLitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCareLitNull()
            Me(Me.tableGetA6150F01.CareLitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransferedOutNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.TransferedOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransferedOutNull()
            Me(Me.tableGetA6150F01.TransferedOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlameResNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.FlameResColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlameResNull()
            Me(Me.tableGetA6150F01.FlameResColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendorItemNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.VendorItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendorItemNull()
            Me(Me.tableGetA6150F01.VendorItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHouseNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.HouseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHouseNull()
            Me(Me.tableGetA6150F01.HouseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecordLocNull() As Boolean
            Return Me.IsNull(Me.tableGetA6150F01.RecordLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecordLocNull()
            Me(Me.tableGetA6150F01.RecordLocColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AMS2_FAB_NETRow
        Inherits Global.System.Data.DataRow
        
        Private tableAMS2_FAB_NET As AMS2_FAB_NETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAMS2_FAB_NET = CType(Me.Table,AMS2_FAB_NETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PICTURE() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAMS2_FAB_NET.PICTUREColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PICTURE' in table 'AMS2_FAB_NET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAMS2_FAB_NET.PICTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FABRIC_CLR() As String
            Get
                Return CType(Me(Me.tableAMS2_FAB_NET.FABRIC_CLRColumn),String)
            End Get
            Set
                Me(Me.tableAMS2_FAB_NET.FABRIC_CLRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPICTURENull() As Boolean
            Return Me.IsNull(Me.tableAMS2_FAB_NET.PICTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPICTURENull()
            Me(Me.tableAMS2_FAB_NET.PICTUREColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetA6150F01RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetA6150F01Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetA6150F01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetA6150F01Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AMS2_FAB_NETRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AMS2_FAB_NETRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AMS2_FAB_NETRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AMS2_FAB_NETRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
