' Holds two small lookup tables, priorities and statuses, in one strongly typed DataSet. Each
' table has an auto-incrementing integer key, which is also its primary key, and a required text
' column of at most 50 characters. Constructors either build the schema with InitClass or rebuild
' it from serialized or XML input. They then call InitVars, which points the cached table and
' column fields at whatever tables and columns the base collections now hold. Each table's
' NewRowFromBuilder makes the base NewRow hand out typed rows, so the casts in the indexers and
' row events hold. The row event overrides run the base handlers first and then raise the typed
' events with those rows.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PUBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class PUBDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table named "GetPriorities" in the base Tables collection.
    ''' InitClass sets it and InitVars rebinds it; it is Nothing whenever no table by that name is
    ''' present, for example after input that lacked it.
    ''' </summary>
    Private tableGetPriorities As GetPrioritiesDataTable
    
    ''' <summary>
    ''' Cached typed reference to the "GetStatuses" table, kept in step with the base collection the
    ''' same way as tableGetPriorities.
    ''' </summary>
    Private tableGetStatuses As GetStatusesDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It lives only in this field, which
    ''' is why Clone copies it across by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset holding both tables. The collection handlers are attached only after
    ''' InitClass has added the tables. SchemaChanged reacts only to removals, so building the
    ''' schema never triggers a rebind.
    ''' </summary>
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
    
    ''' <summary>
    ''' Deserialization constructor. The base is passed false so that it leaves the schema alone,
    ''' and this constructor then chooses between the binary path and the XML-schema path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the typed tables. Each typed table's own
        ' deserialization constructor already binds its columns, so InitVars(False) only rebinds
        ' the two table fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path needs the schema text stored under the "XmlSchema" key. GetValue throws
        ' when that key is absent.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a scratch DataSet first. Each known table
        ' is then wrapped in its typed class, and the typed tables take over the table-level
        ' settings from the parsed schema.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table missing from the parsed schema is simply not added, so InitVars later leaves
            ' its field Nothing.
            If (Not (ds.Tables("GetPriorities")) Is Nothing) Then
                MyBase.Tables.Add(New GetPrioritiesDataTable(ds.Tables("GetPriorities")))
            End If
            If (Not (ds.Tables("GetStatuses")) Is Nothing) Then
                MyBase.Tables.Add(New GetStatusesDataTable(ds.Tables("GetStatuses")))
            End If
            ' Dataset-level settings are copied before Merge so that the merged content lands
            ' under the same name, namespace, locale and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables added above are still empty shells. Merge with
            ' MissingSchemaAction.Add brings in the columns and constraints from the scratch
            ' dataset, and InitVars then binds the cached fields to them.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' When the schema is excluded, the schema text is read straight into this instance
            ' instead of through typed wrappers.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists on either branch, because the data has
        ' to match the columns already in place.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last so that the table additions made while rebuilding stay
        ' outside SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it is correct only while
    ''' InitVars has been run after every change to the Tables collection. Browsable(false) hides it
    ''' from the property grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetPriorities() As GetPrioritiesDataTable
        Get
            Return Me.tableGetPriorities
        End Get
    End Property
    
    ''' <summary>
    ''' Cached accessor for the statuses table. It goes stale under the same conditions as
    ''' GetPriorities.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetStatuses() As GetStatusesDataTable
        Get
            Return Me.tableGetStatuses
        End Get
    End Property
    
    ''' <summary>
    ''' Shown in the property grid, unlike the table accessors. The value is read back by the
    ''' XML-schema deserialization path and copied by Clone.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base collection only to mark it Hidden for designer serialization. It returns
    ''' the base collection itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: it hides Relations from designer serialization and returns the base
    ''' collection unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Base hook for rebuilding this type's default schema. It repeats the public constructor's
    ''' steps but attaches no collection handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance, but that instance's typed fields are
    ''' not yet bound to its own tables. InitVars fixes that, and the serialization mode is copied
    ''' because it sits in a private field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PUBDataSet = CType(MyBase.Clone,PUBDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False stops designer serialization from writing out the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False stops designer serialization from writing out the Relations collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this dataset from XML through the IXmlSerializable path. Reset clears the current
    ''' schema first, so adding the typed wrappers below cannot collide with tables of the same
    ''' names already present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("GetPriorities")) Is Nothing) Then
                MyBase.Tables.Add(New GetPrioritiesDataTable(ds.Tables("GetPriorities")))
            End If
            If (Not (ds.Tables("GetStatuses")) Is Nothing) Then
                MyBase.Tables.Add(New GetStatusesDataTable(ds.Tables("GetStatuses")))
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
    
    ''' <summary>
    ''' Writes this instance's schema into a memory stream and parses it back as an XmlSchema.
    ''' Position must be reset to 0 first, otherwise the reader would start at the end of the stream
    ''' and find nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default rebind, which also asks each present table to rebind its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks each table up by name and casts it to its typed class. A missing table yields Nothing,
    ''' and a same-named table of another class makes CType throw. Passing False skips the per-table
    ''' column rebinding for tables that have already bound their own columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGetPriorities = CType(MyBase.Tables("GetPriorities"),GetPrioritiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetPriorities) Is Nothing) Then
                Me.tableGetPriorities.InitVars
            End If
        End If
        Me.tableGetStatuses = CType(MyBase.Tables("GetStatuses"),GetStatusesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetStatuses) Is Nothing) Then
                Me.tableGetStatuses.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset name and namespace and creates both tables from scratch. The namespace set
    ''' here is the one that GetTypedDataSetSchema and both GetTypedTableSchema methods publish.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PUBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PUBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetPriorities = New GetPrioritiesDataTable()
        MyBase.Tables.Add(Me.tableGetPriorities)
        Me.tableGetStatuses = New GetStatusesDataTable()
        MyBase.Tables.Add(Me.tableGetStatuses)
    End Sub
    
    ''' <summary>
    ''' Private ShouldSerialize method for the GetPriorities property. Returning False keeps
    ''' designer serialization from writing that table out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetPriorities() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Private ShouldSerialize method for the GetStatuses property. It returns False for the same
    ''' reason as ShouldSerializeGetPriorities.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetStatuses() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Rebinds the cached fields only when a table or relation is removed. For example,
    ''' Tables.Remove("GetStatuses") leads to InitVars, which finds no table of that name, so
    ''' tableGetStatuses and the GetStatuses property become Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class attributes. It builds a throwaway instance just to add
    ''' that instance's schema to the set. It then returns a complex type whose only content is an
    ''' xs:any element in this dataset's namespace, so the contents are described by the added
    ''' schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PUBDataSet = New PUBDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed row events of the priorities table.
    ''' </summary>
    Public Delegate Sub GetPrioritiesRowChangeEventHandler(ByVal sender As Object, ByVal e As GetPrioritiesRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the four typed row events of the statuses table.
    ''' </summary>
    Public Delegate Sub GetStatusesRowChangeEventHandler(ByVal sender As Object, ByVal e As GetStatusesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GetPrioritiesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached key column. InitClass sets it, or InitVars does when the table was built some
        ''' other way.
        ''' </summary>
        Private columnPriorityID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached text column, bound the same way as columnPriorityID.
        ''' </summary>
        Private columnPriorityText As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass, so the table carries its expected name, which
        ''' InitVars lookups rely on, by the time it joins a dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetPriorities"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only, not columns, constraints or rows; the dataset's Merge
        ''' supplies those afterwards. Case sensitivity, locale and namespace are copied only when
        ''' they differ from the source's dataset, so otherwise the table inherits them from its new
        ''' dataset. The source must belong to a dataset, because table.DataSet is dereferenced.
        ''' </summary>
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
        
        ''' <summary>
        ''' InitClass does not run on this path, so InitVars binds the column fields to the columns
        ''' the base has restored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column. It is Nothing if the table lacks a "PriorityID" column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriorityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriorityTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorityText
            End Get
        End Property
        
        ''' <summary>
        ''' Count is the row count, including rows marked deleted but not yet accepted, since it
        ''' reads Rows.Count directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows directly. An index outside 0 to Count-1 throws from the collection, and the
        ''' cast is valid because this table only creates typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetPrioritiesRow
            Get
                Return CType(Me.Rows(index),GetPrioritiesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by the row-event overrides below, always after the base handlers have run.
        ''' </summary>
        Public Event GetPrioritiesRowChanging As GetPrioritiesRowChangeEventHandler
        
        Public Event GetPrioritiesRowChanged As GetPrioritiesRowChangeEventHandler
        
        Public Event GetPrioritiesRowDeleting As GetPrioritiesRowChangeEventHandler
        
        Public Event GetPrioritiesRowDeleted As GetPrioritiesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built earlier by NewGetPrioritiesRow. The row must belong to this table and
        ''' not already have been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetPrioritiesRow(ByVal row As GetPrioritiesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Nothing in the key slot keeps that column's default, which for the auto-increment key is
        ''' the next generated number. With the default seed 0 and step 1, the first call yields
        ''' PriorityID 0 and the second 1. Text that is Nothing or longer than 50 characters breaks
        ''' the column rules set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetPrioritiesRow(ByVal PriorityText As String) As GetPrioritiesRow
            Dim rowGetPrioritiesRow As GetPrioritiesRow = CType(Me.NewRow,GetPrioritiesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PriorityText}
            rowGetPrioritiesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetPrioritiesRow)
            Return rowGetPrioritiesRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key set up by the constraint in InitClass. It returns
        ''' Nothing when no row carries that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPriorityID(ByVal PriorityID As Integer) As GetPrioritiesRow
            Return CType(Me.Rows.Find(New Object() {PriorityID}),GetPrioritiesRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so a For Each loop yields every row, typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds the clone's column fields, so they refer to its own columns and not to this
        ''' table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetPrioritiesDataTable = CType(MyBase.Clone,GetPrioritiesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that create a fresh table of this kind get the typed class rather
        ''' than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetPrioritiesDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up columns by name. A missing column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPriorityID = MyBase.Columns("PriorityID")
            Me.columnPriorityText = MyBase.Columns("PriorityText")
        End Sub
        
        ''' <summary>
        ''' The key column is unique, non-null, auto-incrementing and read-only, so once a row is in
        ''' the table its ID cannot be changed. The text column requires a value of at most 50
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPriorityID = New Global.System.Data.DataColumn("PriorityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorityID)
            Me.columnPriorityText = New Global.System.Data.DataColumn("PriorityText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorityText)
            ' The last argument makes this unique constraint the table's primary key, which
            ' FindByPriorityID depends on. The name "Constraint1" recurs in the statuses table,
            ' which is allowed because constraint names only need to be unique within a table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPriorityID}, true))
            Me.columnPriorityID.AutoIncrement = true
            Me.columnPriorityID.AllowDBNull = false
            Me.columnPriorityID.ReadOnly = true
            Me.columnPriorityID.Unique = true
            Me.columnPriorityText.AllowDBNull = false
            Me.columnPriorityText.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with default values. It only joins the table once passed to
        ''' AddGetPrioritiesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetPrioritiesRow() As GetPrioritiesRow
            Return CType(Me.NewRow,GetPrioritiesRow)
        End Function
        
        ''' <summary>
        ''' This override is what makes NewRow return GetPrioritiesRow instances, so every row of
        ''' this table is typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetPrioritiesRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetPrioritiesRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first. Event arguments are only allocated when a typed handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetPrioritiesRowChangedEvent) Is Nothing) Then
                RaiseEvent GetPrioritiesRowChanged(Me, New GetPrioritiesRowChangeEvent(CType(e.Row,GetPrioritiesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed, base handlers first. A handler that throws here
        ''' aborts the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetPrioritiesRowChangingEvent) Is Nothing) Then
                RaiseEvent GetPrioritiesRowChanging(Me, New GetPrioritiesRowChangeEvent(CType(e.Row,GetPrioritiesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a deletion, with the row still available through the event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetPrioritiesRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetPrioritiesRowDeleted(Me, New GetPrioritiesRowChangeEvent(CType(e.Row,GetPrioritiesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a deletion. The base handlers see it first, then any typed handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetPrioritiesRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetPrioritiesRowDeleting(Me, New GetPrioritiesRowChangeEvent(CType(e.Row,GetPrioritiesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it deleted. No pending deletion is
        ''' left in the table's change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetPrioritiesRow(ByVal row As GetPrioritiesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table on its own. It adds the whole dataset schema to the set,
        ''' then describes the table as any number of optional inline schema elements followed by
        ''' one required diffgram element. Two fixed attributes record the namespace and the table
        ''' class name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PUBDataSet = New PUBDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Matches elements in the XML Schema namespace, so an inline schema can appear.
            ' Decimal.MaxValue is how the object model expresses an unbounded count.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram element carries the row data and must appear exactly once, since
            ' MinOccurs is 1 and MaxOccurs keeps its default.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values let a reader check that the XML targets this dataset's
            ' namespace and this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetPrioritiesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GetStatusesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached key column of the statuses table, bound by InitClass or InitVars.
        ''' </summary>
        Private columnStatusID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached text column of the statuses table, bound the same way.
        ''' </summary>
        Private columnStatusText As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass, so the InitVars lookups by name find this table
        ''' once it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetStatuses"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only. Case sensitivity, locale and namespace are copied only
        ''' when they differ from the source table's dataset, and the source must belong to a
        ''' dataset.
        ''' </summary>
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
        
        ''' <summary>
        ''' InitClass is skipped here, so InitVars binds the column fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column. It is Nothing if no "StatusID" column is present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusText
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count directly, so rows marked deleted but not yet accepted are counted too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Out-of-range indexes throw from Rows. The cast holds because NewRowFromBuilder only
        ''' creates GetStatusesRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetStatusesRow
            Get
                Return CType(Me.Rows(index),GetStatusesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised only after the matching base handlers have run.
        ''' </summary>
        Public Event GetStatusesRowChanging As GetStatusesRowChangeEventHandler
        
        Public Event GetStatusesRowChanged As GetStatusesRowChangeEventHandler
        
        Public Event GetStatusesRowDeleting As GetStatusesRowChangeEventHandler
        
        Public Event GetStatusesRowDeleted As GetStatusesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row made by NewGetStatusesRow. Adding the same row twice is rejected by
        ''' the base collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetStatusesRow(ByVal row As GetStatusesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Passing Nothing for the key keeps the auto-increment default. With seed 0 and step 1,
        ''' three calls give StatusID 0, 1 and 2. StatusText must be non-null and at most 50
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetStatusesRow(ByVal StatusText As String) As GetStatusesRow
            Dim rowGetStatusesRow As GetStatusesRow = CType(Me.NewRow,GetStatusesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, StatusText}
            rowGetStatusesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetStatusesRow)
            Return rowGetStatusesRow
        End Function
        
        ''' <summary>
        ''' Searches the primary key. For example, after the three adds above, FindByStatusID(1)
        ''' returns the second row and FindByStatusID(5) returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByStatusID(ByVal StatusID As Integer) As GetStatusesRow
            Return CType(Me.Rows.Find(New Object() {StatusID}),GetStatusesRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying row collection untyped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Without InitVars, the clone's column fields would not point at the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetStatusesDataTable = CType(MyBase.Clone,GetStatusesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures that base operations needing a fresh table of this kind produce the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetStatusesDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds the column fields by name. A missing column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStatusID = MyBase.Columns("StatusID")
            Me.columnStatusText = MyBase.Columns("StatusText")
        End Sub
        
        ''' <summary>
        ''' Same rules as the priorities table: the key is unique, non-null, auto-incrementing and
        ''' read-only once added, and the text is required and capped at 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStatusID = New Global.System.Data.DataColumn("StatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusID)
            Me.columnStatusText = New Global.System.Data.DataColumn("StatusText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusText)
            ' Marks StatusID as the primary key, which FindByStatusID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStatusID}, true))
            ' Setting Unique afterwards reuses the constraint just added for this column rather
            ' than adding a second one.
            Me.columnStatusID.AutoIncrement = true
            Me.columnStatusID.AllowDBNull = false
            Me.columnStatusID.ReadOnly = true
            Me.columnStatusID.Unique = true
            Me.columnStatusText.AllowDBNull = false
            Me.columnStatusText.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' The row stays detached until it is passed to AddGetStatusesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetStatusesRow() As GetStatusesRow
            Return CType(Me.NewRow,GetStatusesRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow create GetStatusesRow instances, so the typed casts elsewhere in this table
        ''' hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetStatusesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetStatusesRow)
        End Function
        
        ''' <summary>
        ''' Base handlers first, then the typed event, built only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetStatusesRowChangedEvent) Is Nothing) Then
                RaiseEvent GetStatusesRowChanged(Me, New GetStatusesRowChangeEvent(CType(e.Row,GetStatusesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A typed handler that throws here stops the pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetStatusesRowChangingEvent) Is Nothing) Then
                RaiseEvent GetStatusesRowChanging(Me, New GetStatusesRowChangeEvent(CType(e.Row,GetStatusesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. The typed arguments carry the affected row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetStatusesRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetStatusesRowDeleted(Me, New GetStatusesRowChangeEvent(CType(e.Row,GetStatusesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, after the base handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetStatusesRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetStatusesRowDeleting(Me, New GetStatusesRowChangeEvent(CType(e.Row,GetStatusesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetStatusesRow(ByVal row As GetStatusesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the statuses table for XML serializers. The structure matches the priorities
        ''' version; only the fixed table type name differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PUBDataSet = New PUBDataSet()
            xs.Add(ds.GetSchemaSerializable)
            ' Optional, unbounded, laxly validated elements from the XML Schema namespace, for an
            ' inline schema.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The single required diffgram element carries the table's rows.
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
            attribute2.FixedValue = "GetStatusesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetPrioritiesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cached once at construction so the property accessors can reach the typed
        ''' column objects without another cast.
        ''' </summary>
        Private tableGetPriorities As GetPrioritiesDataTable
        
        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, so Me.Table is always a
        ''' GetPrioritiesDataTable here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetPriorities = CType(Me.Table,GetPrioritiesDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter casts the stored value to Integer. Setting it on a row already in the table
        ''' is rejected because the column is read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriorityID() As Integer
            Get
                Return CType(Me(Me.tableGetPriorities.PriorityIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetPriorities.PriorityIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter casts to String. The setter enforces the table's rules, so Nothing or text
        ''' over 50 characters is refused.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriorityText() As String
            Get
                Return CType(Me(Me.tableGetPriorities.PriorityTextColumn),String)
            End Get
            Set
                Me(Me.tableGetPriorities.PriorityTextColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetStatusesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning statuses table, cached at construction for the property accessors.
        ''' </summary>
        Private tableGetStatuses As GetStatusesDataTable
        
        ''' <summary>
        ''' Reached only through the statuses table's NewRowFromBuilder, so the cast to
        ''' GetStatusesDataTable holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetStatuses = CType(Me.Table,GetStatusesDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer key of the row. It cannot be changed once the row is in the table, because the
        ''' column is read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusID() As Integer
            Get
                Return CType(Me(Me.tableGetStatuses.StatusIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetStatuses.StatusIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required status text, capped at 50 characters by the column's MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusText() As String
            Get
                Return CType(Me(Me.tableGetStatuses.StatusTextColumn),String)
            End Get
            Set
                Me(Me.tableGetStatuses.StatusTextColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetPrioritiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row that triggered the event. It is kept as given, and the deleting and deleted events
        ''' pass the row being removed.
        ''' </summary>
        Private eventRow As GetPrioritiesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built only by the priorities table's row-event overrides, which pass the row and the
        ''' base event's action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetPrioritiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetPrioritiesRow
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
    Public Class GetStatusesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row that triggered a statuses table event.
        ''' </summary>
        Private eventRow As GetStatusesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built only by the statuses table's row-event overrides, carrying the row and the action
        ''' reported by the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetStatusesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetStatusesRow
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
