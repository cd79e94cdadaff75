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
 Global.System.Xml.Serialization.XmlRootAttribute("DALRERELData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet
    
    Private tableGetCustomerList As GetCustomerListDataTable

    Private tableGetFabricList As GetFabricListDataTable

    Private tableGetProduction As GetProductionDataTable

    Private tableProductsView As ProductsViewDataTable

    Private tableDALREREL_Import_QuotaGroups As DALREREL_Import_QuotaGroupsDataTable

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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("GetCustomerList")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerListDataTable(ds.Tables("GetCustomerList")))
            End If
            If (Not (ds.Tables("GetFabricList")) Is Nothing) Then
                MyBase.Tables.Add(New GetFabricListDataTable(ds.Tables("GetFabricList")))
            End If
            If (Not (ds.Tables("GetProduction")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductionDataTable(ds.Tables("GetProduction")))
            End If
            If (Not (ds.Tables("ProductsView")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsViewDataTable(ds.Tables("ProductsView")))
            End If
            If (Not (ds.Tables("DALREREL_Import_QuotaGroups")) Is Nothing) Then
                MyBase.Tables.Add(New DALREREL_Import_QuotaGroupsDataTable(ds.Tables("DALREREL_Import_QuotaGroups")))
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
    Public ReadOnly Property GetCustomerList() As GetCustomerListDataTable
        Get
            Return Me.tableGetCustomerList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFabricList() As GetFabricListDataTable
        Get
            Return Me.tableGetFabricList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetProduction() As GetProductionDataTable
        Get
            Return Me.tableGetProduction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductsView() As ProductsViewDataTable
        Get
            Return Me.tableProductsView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DALREREL_Import_QuotaGroups() As DALREREL_Import_QuotaGroupsDataTable
        Get
            Return Me.tableDALREREL_Import_QuotaGroups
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
        Dim cln As DALRERELData = CType(MyBase.Clone,DALRERELData)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("GetCustomerList")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerListDataTable(ds.Tables("GetCustomerList")))
            End If
            If (Not (ds.Tables("GetFabricList")) Is Nothing) Then
                MyBase.Tables.Add(New GetFabricListDataTable(ds.Tables("GetFabricList")))
            End If
            If (Not (ds.Tables("GetProduction")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductionDataTable(ds.Tables("GetProduction")))
            End If
            If (Not (ds.Tables("ProductsView")) Is Nothing) Then
                MyBase.Tables.Add(New ProductsViewDataTable(ds.Tables("ProductsView")))
            End If
            If (Not (ds.Tables("DALREREL_Import_QuotaGroups")) Is Nothing) Then
                MyBase.Tables.Add(New DALREREL_Import_QuotaGroupsDataTable(ds.Tables("DALREREL_Import_QuotaGroups")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableGetCustomerList = CType(MyBase.Tables("GetCustomerList"),GetCustomerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerList) Is Nothing) Then
                Me.tableGetCustomerList.InitVars
            End If
        End If
        Me.tableGetFabricList = CType(MyBase.Tables("GetFabricList"),GetFabricListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFabricList) Is Nothing) Then
                Me.tableGetFabricList.InitVars
            End If
        End If
        Me.tableGetProduction = CType(MyBase.Tables("GetProduction"),GetProductionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetProduction) Is Nothing) Then
                Me.tableGetProduction.InitVars
            End If
        End If
        Me.tableProductsView = CType(MyBase.Tables("ProductsView"),ProductsViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductsView) Is Nothing) Then
                Me.tableProductsView.InitVars
            End If
        End If
        Me.tableDALREREL_Import_QuotaGroups = CType(MyBase.Tables("DALREREL_Import_QuotaGroups"),DALREREL_Import_QuotaGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDALREREL_Import_QuotaGroups) Is Nothing) Then
                Me.tableDALREREL_Import_QuotaGroups.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DALRERELData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DALRERELData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetCustomerList = New GetCustomerListDataTable
        MyBase.Tables.Add(Me.tableGetCustomerList)
        Me.tableGetFabricList = New GetFabricListDataTable
        MyBase.Tables.Add(Me.tableGetFabricList)
        Me.tableGetProduction = New GetProductionDataTable
        MyBase.Tables.Add(Me.tableGetProduction)
        Me.tableProductsView = New ProductsViewDataTable
        MyBase.Tables.Add(Me.tableProductsView)
        Me.tableDALREREL_Import_QuotaGroups = New DALREREL_Import_QuotaGroupsDataTable
        MyBase.Tables.Add(Me.tableDALREREL_Import_QuotaGroups)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetCustomerList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetFabricList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGetProduction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProductsView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDALREREL_Import_QuotaGroups() As Boolean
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
        Dim ds As DALRERELData = New DALRERELData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GetCustomerListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnContact_ID As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnAddress As Global.System.Data.DataColumn

        Private columnAddress_Cont As Global.System.Data.DataColumn

        Private columnCity As Global.System.Data.DataColumn

        Private columnState As Global.System.Data.DataColumn

        Private columnZip_Code As Global.System.Data.DataColumn

        Private columnCountry As Global.System.Data.DataColumn

        Private columnPhone As Global.System.Data.DataColumn

        Private columnBill_To_ID As Global.System.Data.DataColumn

        Private columnPay_From_ID As Global.System.Data.DataColumn

        Private columnShip_To_ID As Global.System.Data.DataColumn

        Private columnCorporate_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetCustomerList"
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
        Public ReadOnly Property Contact_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address_ContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress_Cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Zip_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bill_To_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBill_To_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pay_From_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPay_From_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ship_To_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShip_To_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Corporate_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporate_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetCustomerListRow
            Get
                Return CType(Me.Rows(index),GetCustomerListRow)
            End Get
        End Property
        
        Public Event GetCustomerListRowChanging As GetCustomerListRowChangeEventHandler
        
        Public Event GetCustomerListRowChanged As GetCustomerListRowChangeEventHandler
        
        Public Event GetCustomerListRowDeleting As GetCustomerListRowChangeEventHandler
        
        Public Event GetCustomerListRowDeleted As GetCustomerListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetCustomerListRow(ByVal row As GetCustomerListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetCustomerListRow(ByVal Contact_ID As String, ByVal Name As String, ByVal Address As String, ByVal Address_Cont As String, ByVal City As String, ByVal State As String, ByVal Zip_Code As String, ByVal Country As String, ByVal Phone As Decimal, ByVal Bill_To_ID As String, ByVal Pay_From_ID As String, ByVal Ship_To_ID As String, ByVal Corporate_ID As String) As GetCustomerListRow
            Dim rowGetCustomerListRow As GetCustomerListRow = CType(Me.NewRow,GetCustomerListRow)
            Dim columnValuesArray() As Object = New Object() {Contact_ID, Name, Address, Address_Cont, City, State, Zip_Code, Country, Phone, Bill_To_ID, Pay_From_ID, Ship_To_ID, Corporate_ID}
            rowGetCustomerListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetCustomerListRow)
            Return rowGetCustomerListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetCustomerListDataTable = CType(MyBase.Clone,GetCustomerListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetCustomerListDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContact_ID = MyBase.Columns("Contact ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnAddress_Cont = MyBase.Columns("Address Cont")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip_Code = MyBase.Columns("Zip Code")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnBill_To_ID = MyBase.Columns("Bill To ID")
            Me.columnPay_From_ID = MyBase.Columns("Pay From ID")
            Me.columnShip_To_ID = MyBase.Columns("Ship To ID")
            Me.columnCorporate_ID = MyBase.Columns("Corporate ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContact_ID = New Global.System.Data.DataColumn("Contact ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnContact_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Contact_ID")
            Me.columnContact_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Contact_IDColumn")
            Me.columnContact_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnContact_ID")
            Me.columnContact_ID.ExtendedProperties.Add("Generator_UserColumnName", "Contact ID")
            MyBase.Columns.Add(Me.columnContact_ID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnAddress_Cont = New Global.System.Data.DataColumn("Address Cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnAddress_Cont.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Address_Cont")
            Me.columnAddress_Cont.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Address_ContColumn")
            Me.columnAddress_Cont.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAddress_Cont")
            Me.columnAddress_Cont.ExtendedProperties.Add("Generator_UserColumnName", "Address Cont")
            MyBase.Columns.Add(Me.columnAddress_Cont)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip_Code = New Global.System.Data.DataColumn("Zip Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnZip_Code.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Zip_Code")
            Me.columnZip_Code.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Zip_CodeColumn")
            Me.columnZip_Code.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnZip_Code")
            Me.columnZip_Code.ExtendedProperties.Add("Generator_UserColumnName", "Zip Code")
            MyBase.Columns.Add(Me.columnZip_Code)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnBill_To_ID = New Global.System.Data.DataColumn("Bill To ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBill_To_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Bill_To_ID")
            Me.columnBill_To_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Bill_To_IDColumn")
            Me.columnBill_To_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnBill_To_ID")
            Me.columnBill_To_ID.ExtendedProperties.Add("Generator_UserColumnName", "Bill To ID")
            MyBase.Columns.Add(Me.columnBill_To_ID)
            Me.columnPay_From_ID = New Global.System.Data.DataColumn("Pay From ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPay_From_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Pay_From_ID")
            Me.columnPay_From_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Pay_From_IDColumn")
            Me.columnPay_From_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPay_From_ID")
            Me.columnPay_From_ID.ExtendedProperties.Add("Generator_UserColumnName", "Pay From ID")
            MyBase.Columns.Add(Me.columnPay_From_ID)
            Me.columnShip_To_ID = New Global.System.Data.DataColumn("Ship To ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnShip_To_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Ship_To_ID")
            Me.columnShip_To_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Ship_To_IDColumn")
            Me.columnShip_To_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnShip_To_ID")
            Me.columnShip_To_ID.ExtendedProperties.Add("Generator_UserColumnName", "Ship To ID")
            MyBase.Columns.Add(Me.columnShip_To_ID)
            Me.columnCorporate_ID = New Global.System.Data.DataColumn("Corporate ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCorporate_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Corporate_ID")
            Me.columnCorporate_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Corporate_IDColumn")
            Me.columnCorporate_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCorporate_ID")
            Me.columnCorporate_ID.ExtendedProperties.Add("Generator_UserColumnName", "Corporate ID")
            MyBase.Columns.Add(Me.columnCorporate_ID)
            Me.columnContact_ID.AllowDBNull = false
            Me.columnContact_ID.MaxLength = 6
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 20
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 20
            Me.columnAddress_Cont.AllowDBNull = false
            Me.columnAddress_Cont.MaxLength = 20
            Me.columnCity.AllowDBNull = false
            Me.columnCity.MaxLength = 18
            Me.columnState.AllowDBNull = false
            Me.columnState.MaxLength = 4
            Me.columnZip_Code.AllowDBNull = false
            Me.columnZip_Code.MaxLength = 10
            Me.columnCountry.AllowDBNull = false
            Me.columnCountry.MaxLength = 2
            Me.columnPhone.ReadOnly = true
            Me.columnBill_To_ID.AllowDBNull = false
            Me.columnBill_To_ID.MaxLength = 6
            Me.columnPay_From_ID.AllowDBNull = false
            Me.columnPay_From_ID.MaxLength = 6
            Me.columnShip_To_ID.AllowDBNull = false
            Me.columnShip_To_ID.MaxLength = 6
            Me.columnCorporate_ID.AllowDBNull = false
            Me.columnCorporate_ID.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetCustomerListRow() As GetCustomerListRow
            Return CType(Me.NewRow,GetCustomerListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetCustomerListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetCustomerListRow)
        End Function
        
    End Class
    
End Class
