Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PUBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PUBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableALNETO_VENDOR As ALNETO_VENDORDataTable
    
    Private tableDALREREL_Import_BusinessContacts As DALREREL_Import_BusinessContactsDataTable
    
    Private tableCountriesFlag As CountriesFlagDataTable
    
    Private tableCompany As CompanyDataTable
    
    Private relationAMSNETtoALNETO As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("ALNETO_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New ALNETO_VENDORDataTable(ds.Tables("ALNETO_VENDOR")))
            End If
            If (Not (ds.Tables("DALREREL_Import_BusinessContacts")) Is Nothing) Then
                MyBase.Tables.Add(New DALREREL_Import_BusinessContactsDataTable(ds.Tables("DALREREL_Import_BusinessContacts")))
            End If
            If (Not (ds.Tables("CountriesFlag")) Is Nothing) Then
                MyBase.Tables.Add(New CountriesFlagDataTable(ds.Tables("CountriesFlag")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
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
    Public ReadOnly Property ALNETO_VENDOR() As ALNETO_VENDORDataTable
        Get
            Return Me.tableALNETO_VENDOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DALREREL_Import_BusinessContacts() As DALREREL_Import_BusinessContactsDataTable
        Get
            Return Me.tableDALREREL_Import_BusinessContacts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CountriesFlag() As CountriesFlagDataTable
        Get
            Return Me.tableCountriesFlag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            Return Me.tableCompany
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
        Dim cln As PUBDataSet = CType(MyBase.Clone,PUBDataSet)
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
            If (Not (ds.Tables("ALNETO_VENDOR")) Is Nothing) Then
                MyBase.Tables.Add(New ALNETO_VENDORDataTable(ds.Tables("ALNETO_VENDOR")))
            End If
            If (Not (ds.Tables("DALREREL_Import_BusinessContacts")) Is Nothing) Then
                MyBase.Tables.Add(New DALREREL_Import_BusinessContactsDataTable(ds.Tables("DALREREL_Import_BusinessContacts")))
            End If
            If (Not (ds.Tables("CountriesFlag")) Is Nothing) Then
                MyBase.Tables.Add(New CountriesFlagDataTable(ds.Tables("CountriesFlag")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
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
        Me.tableALNETO_VENDOR = CType(MyBase.Tables("ALNETO_VENDOR"),ALNETO_VENDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableALNETO_VENDOR) Is Nothing) Then
                Me.tableALNETO_VENDOR.InitVars
            End If
        End If
        Me.tableDALREREL_Import_BusinessContacts = CType(MyBase.Tables("DALREREL_Import_BusinessContacts"),DALREREL_Import_BusinessContactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDALREREL_Import_BusinessContacts) Is Nothing) Then
                Me.tableDALREREL_Import_BusinessContacts.InitVars
            End If
        End If
        Me.tableCountriesFlag = CType(MyBase.Tables("CountriesFlag"),CountriesFlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountriesFlag) Is Nothing) Then
                Me.tableCountriesFlag.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.relationAMSNETtoALNETO = Me.Relations("AMSNETtoALNETO")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PUBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PUBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableALNETO_VENDOR = New ALNETO_VENDORDataTable()
        MyBase.Tables.Add(Me.tableALNETO_VENDOR)
        Me.tableDALREREL_Import_BusinessContacts = New DALREREL_Import_BusinessContactsDataTable()
        MyBase.Tables.Add(Me.tableDALREREL_Import_BusinessContacts)
        Me.tableCountriesFlag = New CountriesFlagDataTable()
        MyBase.Tables.Add(Me.tableCountriesFlag)
        Me.tableCompany = New CompanyDataTable()
        MyBase.Tables.Add(Me.tableCompany)
        Me.relationAMSNETtoALNETO = New Global.System.Data.DataRelation("AMSNETtoALNETO", New Global.System.Data.DataColumn() {Me.tableALNETO_VENDOR._ACCOUNT_NOColumn}, New Global.System.Data.DataColumn() {Me.tableDALREREL_Import_BusinessContacts._ACCOUNT_NOColumn}, false)
        Me.Relations.Add(Me.relationAMSNETtoALNETO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeALNETO_VENDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDALREREL_Import_BusinessContacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCountriesFlag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompany() As Boolean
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
    
    Public Delegate Sub ALNETO_VENDORRowChangeEventHandler(ByVal sender As Object, ByVal e As ALNETO_VENDORRowChangeEvent)
    
    Public Delegate Sub DALREREL_Import_BusinessContactsRowChangeEventHandler(ByVal sender As Object, ByVal e As DALREREL_Import_BusinessContactsRowChangeEvent)
    
    Public Delegate Sub CountriesFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As CountriesFlagRowChangeEvent)
    
    Public Delegate Sub CompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As CompanyRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ALNETO_VENDORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _columnACCOUNT_NO As Global.System.Data.DataColumn
        
        Private _columnVENDOR_TYPE As Global.System.Data.DataColumn
        
        Private _columnFACTOR_NO As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private _columnADDRESS_1 As Global.System.Data.DataColumn
        
        Private _columnADDRESS_2 As Global.System.Data.DataColumn
        
        Private columnCITY As Global.System.Data.DataColumn
        
        Private columnSTATE As Global.System.Data.DataColumn
        
        Private _columnZIP_CODE As Global.System.Data.DataColumn
        
        Private columnCOUNTRY As Global.System.Data.DataColumn
        
        Private _columnCONTACT_NAME As Global.System.Data.DataColumn
        
        Private columnTELEPHONE As Global.System.Data.DataColumn
        
        Private columnMOBIL As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private _columnGARMENT_REG As Global.System.Data.DataColumn
        
        Private _columnGR_EXP_DATE As Global.System.Data.DataColumn
        
        Private _columnPROCESS_CODE As Global.System.Data.DataColumn
        
        Private _columnDATE_LAST_ORDER As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        Private _columnREGULAR_TERMS As Global.System.Data.DataColumn
        
        Private _columnDATE_CREATED As Global.System.Data.DataColumn
        
        Private _columnDATE_LAST_CHANGD As Global.System.Data.DataColumn
        
        Private _columnWORKERS_COMP_NO As Global.System.Data.DataColumn
        
        Private _columnPOLICY_NO As Global.System.Data.DataColumn
        
        Private _columnPOLICY_EXP_DATE As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnWEBSITE As Global.System.Data.DataColumn
        
        Private columnFILLER20 As Global.System.Data.DataColumn
        
        Private _columnRECORD_LOC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ALNETO_VENDOR"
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
        Public ReadOnly Property _ACCOUNT_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnACCOUNT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _VENDOR_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnVENDOR_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _FACTOR_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnFACTOR_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ADDRESS_1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnADDRESS_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ADDRESS_2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnADDRESS_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ZIP_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnZIP_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COUNTRYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CONTACT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCONTACT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELEPHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELEPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOBILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOBIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _GARMENT_REGColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnGARMENT_REG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _GR_EXP_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnGR_EXP_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PROCESS_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPROCESS_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DATE_LAST_ORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDATE_LAST_ORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _REGULAR_TERMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnREGULAR_TERMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DATE_CREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDATE_CREATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DATE_LAST_CHANGDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDATE_LAST_CHANGD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _WORKERS_COMP_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWORKERS_COMP_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _POLICY_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPOLICY_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _POLICY_EXP_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPOLICY_EXP_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WEBSITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEBSITE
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ALNETO_VENDORRow
            Get
                Return CType(Me.Rows(index),ALNETO_VENDORRow)
            End Get
        End Property
        
        Public Event ALNETO_VENDORRowChanging As ALNETO_VENDORRowChangeEventHandler
        
        Public Event ALNETO_VENDORRowChanged As ALNETO_VENDORRowChangeEventHandler
        
        Public Event ALNETO_VENDORRowDeleting As ALNETO_VENDORRowChangeEventHandler
        
        Public Event ALNETO_VENDORRowDeleted As ALNETO_VENDORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddALNETO_VENDORRow(ByVal row As ALNETO_VENDORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddALNETO_VENDORRow(ByVal _ACCOUNT_NO As String, ByVal _VENDOR_TYPE As String, ByVal _FACTOR_NO As String, ByVal NAME As String, ByVal _ADDRESS_1 As String, ByVal _ADDRESS_2 As String, ByVal CITY As String, ByVal STATE As String, ByVal _ZIP_CODE As String, ByVal COUNTRY As String, ByVal _CONTACT_NAME As String, ByVal TELEPHONE As String, ByVal MOBIL As String, ByVal FAX As String, ByVal _GARMENT_REG As String, ByVal _GR_EXP_DATE As String, ByVal _PROCESS_CODE As String, ByVal _DATE_LAST_ORDER As String, ByVal STATUS As String, ByVal NOTES As String, ByVal _REGULAR_TERMS As String, ByVal _DATE_CREATED As String, ByVal _DATE_LAST_CHANGD As String, ByVal _WORKERS_COMP_NO As String, ByVal _POLICY_NO As String, ByVal _POLICY_EXP_DATE As String, ByVal EMAIL As String, ByVal WEBSITE As String, ByVal FILLER20 As String, ByVal _RECORD_LOC As Long) As ALNETO_VENDORRow
            Dim rowALNETO_VENDORRow As ALNETO_VENDORRow = CType(Me.NewRow,ALNETO_VENDORRow)
            Dim columnValuesArray() As Object = New Object() {_ACCOUNT_NO, _VENDOR_TYPE, _FACTOR_NO, NAME, _ADDRESS_1, _ADDRESS_2, CITY, STATE, _ZIP_CODE, COUNTRY, _CONTACT_NAME, TELEPHONE, MOBIL, FAX, _GARMENT_REG, _GR_EXP_DATE, _PROCESS_CODE, _DATE_LAST_ORDER, STATUS, NOTES, _REGULAR_TERMS, _DATE_CREATED, _DATE_LAST_CHANGD, _WORKERS_COMP_NO, _POLICY_NO, _POLICY_EXP_DATE, EMAIL, WEBSITE, FILLER20, _RECORD_LOC}
            rowALNETO_VENDORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowALNETO_VENDORRow)
            Return rowALNETO_VENDORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy_ACCOUNT_NO_VENDOR_TYPE(ByVal _ACCOUNT_NO As String, ByVal _VENDOR_TYPE As String) As ALNETO_VENDORRow
            Return CType(Me.Rows.Find(New Object() {_ACCOUNT_NO, _VENDOR_TYPE}),ALNETO_VENDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ALNETO_VENDORDataTable = CType(MyBase.Clone,ALNETO_VENDORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ALNETO_VENDORDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._columnACCOUNT_NO = MyBase.Columns("ACCOUNT-NO")
            Me._columnVENDOR_TYPE = MyBase.Columns("VENDOR-TYPE")
            Me._columnFACTOR_NO = MyBase.Columns("FACTOR-NO")
            Me.columnNAME = MyBase.Columns("NAME")
            Me._columnADDRESS_1 = MyBase.Columns("ADDRESS-1")
            Me._columnADDRESS_2 = MyBase.Columns("ADDRESS-2")
            Me.columnCITY = MyBase.Columns("CITY")
            Me.columnSTATE = MyBase.Columns("STATE")
            Me._columnZIP_CODE = MyBase.Columns("ZIP-CODE")
            Me.columnCOUNTRY = MyBase.Columns("COUNTRY")
            Me._columnCONTACT_NAME = MyBase.Columns("CONTACT-NAME")
            Me.columnTELEPHONE = MyBase.Columns("TELEPHONE")
            Me.columnMOBIL = MyBase.Columns("MOBIL")
            Me.columnFAX = MyBase.Columns("FAX")
            Me._columnGARMENT_REG = MyBase.Columns("GARMENT-REG")
            Me._columnGR_EXP_DATE = MyBase.Columns("GR-EXP-DATE")
            Me._columnPROCESS_CODE = MyBase.Columns("PROCESS-CODE")
            Me._columnDATE_LAST_ORDER = MyBase.Columns("DATE-LAST-ORDER")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnNOTES = MyBase.Columns("NOTES")
            Me._columnREGULAR_TERMS = MyBase.Columns("REGULAR-TERMS")
            Me._columnDATE_CREATED = MyBase.Columns("DATE-CREATED")
            Me._columnDATE_LAST_CHANGD = MyBase.Columns("DATE-LAST-CHANGD")
            Me._columnWORKERS_COMP_NO = MyBase.Columns("WORKERS-COMP-NO")
            Me._columnPOLICY_NO = MyBase.Columns("POLICY-NO")
            Me._columnPOLICY_EXP_DATE = MyBase.Columns("POLICY-EXP-DATE")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnWEBSITE = MyBase.Columns("WEBSITE")
            Me.columnFILLER20 = MyBase.Columns("FILLER20")
            Me._columnRECORD_LOC = MyBase.Columns("RECORD-LOC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._columnACCOUNT_NO = New Global.System.Data.DataColumn("ACCOUNT-NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnACCOUNT_NO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ACCOUNT_NO")
            Me._columnACCOUNT_NO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ACCOUNT_NOColumn")
            Me._columnACCOUNT_NO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnACCOUNT_NO")
            Me._columnACCOUNT_NO.ExtendedProperties.Add("Generator_UserColumnName", "ACCOUNT-NO")
            MyBase.Columns.Add(Me._columnACCOUNT_NO)
            Me._columnVENDOR_TYPE = New Global.System.Data.DataColumn("VENDOR-TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnVENDOR_TYPE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_VENDOR_TYPE")
            Me._columnVENDOR_TYPE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_VENDOR_TYPEColumn")
            Me._columnVENDOR_TYPE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnVENDOR_TYPE")
            Me._columnVENDOR_TYPE.ExtendedProperties.Add("Generator_UserColumnName", "VENDOR-TYPE")
            MyBase.Columns.Add(Me._columnVENDOR_TYPE)
            Me._columnFACTOR_NO = New Global.System.Data.DataColumn("FACTOR-NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFACTOR_NO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_FACTOR_NO")
            Me._columnFACTOR_NO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_FACTOR_NOColumn")
            Me._columnFACTOR_NO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFACTOR_NO")
            Me._columnFACTOR_NO.ExtendedProperties.Add("Generator_UserColumnName", "FACTOR-NO")
            MyBase.Columns.Add(Me._columnFACTOR_NO)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me._columnADDRESS_1 = New Global.System.Data.DataColumn("ADDRESS-1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnADDRESS_1.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ADDRESS_1")
            Me._columnADDRESS_1.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ADDRESS_1Column")
            Me._columnADDRESS_1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnADDRESS_1")
            Me._columnADDRESS_1.ExtendedProperties.Add("Generator_UserColumnName", "ADDRESS-1")
            MyBase.Columns.Add(Me._columnADDRESS_1)
            Me._columnADDRESS_2 = New Global.System.Data.DataColumn("ADDRESS-2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnADDRESS_2.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ADDRESS_2")
            Me._columnADDRESS_2.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ADDRESS_2Column")
            Me._columnADDRESS_2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnADDRESS_2")
            Me._columnADDRESS_2.ExtendedProperties.Add("Generator_UserColumnName", "ADDRESS-2")
            MyBase.Columns.Add(Me._columnADDRESS_2)
            Me.columnCITY = New Global.System.Data.DataColumn("CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY)
            Me.columnSTATE = New Global.System.Data.DataColumn("STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATE)
            Me._columnZIP_CODE = New Global.System.Data.DataColumn("ZIP-CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnZIP_CODE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ZIP_CODE")
            Me._columnZIP_CODE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ZIP_CODEColumn")
            Me._columnZIP_CODE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnZIP_CODE")
            Me._columnZIP_CODE.ExtendedProperties.Add("Generator_UserColumnName", "ZIP-CODE")
            MyBase.Columns.Add(Me._columnZIP_CODE)
            Me.columnCOUNTRY = New Global.System.Data.DataColumn("COUNTRY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY)
            Me._columnCONTACT_NAME = New Global.System.Data.DataColumn("CONTACT-NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCONTACT_NAME.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_CONTACT_NAME")
            Me._columnCONTACT_NAME.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_CONTACT_NAMEColumn")
            Me._columnCONTACT_NAME.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCONTACT_NAME")
            Me._columnCONTACT_NAME.ExtendedProperties.Add("Generator_UserColumnName", "CONTACT-NAME")
            MyBase.Columns.Add(Me._columnCONTACT_NAME)
            Me.columnTELEPHONE = New Global.System.Data.DataColumn("TELEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONE)
            Me.columnMOBIL = New Global.System.Data.DataColumn("MOBIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOBIL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me._columnGARMENT_REG = New Global.System.Data.DataColumn("GARMENT-REG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGARMENT_REG.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_GARMENT_REG")
            Me._columnGARMENT_REG.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_GARMENT_REGColumn")
            Me._columnGARMENT_REG.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGARMENT_REG")
            Me._columnGARMENT_REG.ExtendedProperties.Add("Generator_UserColumnName", "GARMENT-REG")
            MyBase.Columns.Add(Me._columnGARMENT_REG)
            Me._columnGR_EXP_DATE = New Global.System.Data.DataColumn("GR-EXP-DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGR_EXP_DATE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_GR_EXP_DATE")
            Me._columnGR_EXP_DATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_GR_EXP_DATEColumn")
            Me._columnGR_EXP_DATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGR_EXP_DATE")
            Me._columnGR_EXP_DATE.ExtendedProperties.Add("Generator_UserColumnName", "GR-EXP-DATE")
            MyBase.Columns.Add(Me._columnGR_EXP_DATE)
            Me._columnPROCESS_CODE = New Global.System.Data.DataColumn("PROCESS-CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPROCESS_CODE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_PROCESS_CODE")
            Me._columnPROCESS_CODE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_PROCESS_CODEColumn")
            Me._columnPROCESS_CODE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPROCESS_CODE")
            Me._columnPROCESS_CODE.ExtendedProperties.Add("Generator_UserColumnName", "PROCESS-CODE")
            MyBase.Columns.Add(Me._columnPROCESS_CODE)
            Me._columnDATE_LAST_ORDER = New Global.System.Data.DataColumn("DATE-LAST-ORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDATE_LAST_ORDER.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DATE_LAST_ORDER")
            Me._columnDATE_LAST_ORDER.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DATE_LAST_ORDERColumn")
            Me._columnDATE_LAST_ORDER.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDATE_LAST_ORDER")
            Me._columnDATE_LAST_ORDER.ExtendedProperties.Add("Generator_UserColumnName", "DATE-LAST-ORDER")
            MyBase.Columns.Add(Me._columnDATE_LAST_ORDER)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me._columnREGULAR_TERMS = New Global.System.Data.DataColumn("REGULAR-TERMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnREGULAR_TERMS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_REGULAR_TERMS")
            Me._columnREGULAR_TERMS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_REGULAR_TERMSColumn")
            Me._columnREGULAR_TERMS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnREGULAR_TERMS")
            Me._columnREGULAR_TERMS.ExtendedProperties.Add("Generator_UserColumnName", "REGULAR-TERMS")
            MyBase.Columns.Add(Me._columnREGULAR_TERMS)
            Me._columnDATE_CREATED = New Global.System.Data.DataColumn("DATE-CREATED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDATE_CREATED.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DATE_CREATED")
            Me._columnDATE_CREATED.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DATE_CREATEDColumn")
            Me._columnDATE_CREATED.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDATE_CREATED")
            Me._columnDATE_CREATED.ExtendedProperties.Add("Generator_UserColumnName", "DATE-CREATED")
            MyBase.Columns.Add(Me._columnDATE_CREATED)
            Me._columnDATE_LAST_CHANGD = New Global.System.Data.DataColumn("DATE-LAST-CHANGD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDATE_LAST_CHANGD.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DATE_LAST_CHANGD")
            Me._columnDATE_LAST_CHANGD.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DATE_LAST_CHANGDColumn")
            Me._columnDATE_LAST_CHANGD.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDATE_LAST_CHANGD")
            Me._columnDATE_LAST_CHANGD.ExtendedProperties.Add("Generator_UserColumnName", "DATE-LAST-CHANGD")
            MyBase.Columns.Add(Me._columnDATE_LAST_CHANGD)
            Me._columnWORKERS_COMP_NO = New Global.System.Data.DataColumn("WORKERS-COMP-NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnWORKERS_COMP_NO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_WORKERS_COMP_NO")
            Me._columnWORKERS_COMP_NO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_WORKERS_COMP_NOColumn")
            Me._columnWORKERS_COMP_NO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnWORKERS_COMP_NO")
            Me._columnWORKERS_COMP_NO.ExtendedProperties.Add("Generator_UserColumnName", "WORKERS-COMP-NO")
            MyBase.Columns.Add(Me._columnWORKERS_COMP_NO)
            Me._columnPOLICY_NO = New Global.System.Data.DataColumn("POLICY-NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPOLICY_NO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_POLICY_NO")
            Me._columnPOLICY_NO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_POLICY_NOColumn")
            Me._columnPOLICY_NO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPOLICY_NO")
            Me._columnPOLICY_NO.ExtendedProperties.Add("Generator_UserColumnName", "POLICY-NO")
            MyBase.Columns.Add(Me._columnPOLICY_NO)
            Me._columnPOLICY_EXP_DATE = New Global.System.Data.DataColumn("POLICY-EXP-DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPOLICY_EXP_DATE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_POLICY_EXP_DATE")
            Me._columnPOLICY_EXP_DATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_POLICY_EXP_DATEColumn")
            Me._columnPOLICY_EXP_DATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPOLICY_EXP_DATE")
            Me._columnPOLICY_EXP_DATE.ExtendedProperties.Add("Generator_UserColumnName", "POLICY-EXP-DATE")
            MyBase.Columns.Add(Me._columnPOLICY_EXP_DATE)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnWEBSITE = New Global.System.Data.DataColumn("WEBSITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEBSITE)
            Me.columnFILLER20 = New Global.System.Data.DataColumn("FILLER20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILLER20)
            Me._columnRECORD_LOC = New Global.System.Data.DataColumn("RECORD-LOC", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRECORD_LOC.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_RECORD_LOC")
            Me._columnRECORD_LOC.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_RECORD_LOCColumn")
            Me._columnRECORD_LOC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRECORD_LOC")
            Me._columnRECORD_LOC.ExtendedProperties.Add("Generator_UserColumnName", "RECORD-LOC")
            MyBase.Columns.Add(Me._columnRECORD_LOC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me._columnRECORD_LOC}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint3", New Global.System.Data.DataColumn() {Me._columnACCOUNT_NO, Me._columnVENDOR_TYPE}, true))
            Me._columnACCOUNT_NO.AllowDBNull = false
            Me._columnACCOUNT_NO.ReadOnly = true
            Me._columnACCOUNT_NO.MaxLength = 6
            Me._columnVENDOR_TYPE.AllowDBNull = false
            Me._columnVENDOR_TYPE.MaxLength = 4
            Me._columnFACTOR_NO.AllowDBNull = false
            Me._columnFACTOR_NO.MaxLength = 6
            Me.columnNAME.AllowDBNull = false
            Me.columnNAME.MaxLength = 30
            Me._columnADDRESS_1.AllowDBNull = false
            Me._columnADDRESS_1.MaxLength = 30
            Me._columnADDRESS_2.AllowDBNull = false
            Me._columnADDRESS_2.MaxLength = 30
            Me.columnCITY.AllowDBNull = false
            Me.columnCITY.MaxLength = 18
            Me.columnSTATE.AllowDBNull = false
            Me.columnSTATE.MaxLength = 2
            Me._columnZIP_CODE.AllowDBNull = false
            Me._columnZIP_CODE.MaxLength = 10
            Me.columnCOUNTRY.AllowDBNull = false
            Me.columnCOUNTRY.MaxLength = 16
            Me._columnCONTACT_NAME.AllowDBNull = false
            Me._columnCONTACT_NAME.MaxLength = 20
            Me.columnTELEPHONE.AllowDBNull = false
            Me.columnTELEPHONE.MaxLength = 12
            Me.columnMOBIL.AllowDBNull = false
            Me.columnMOBIL.MaxLength = 12
            Me.columnFAX.AllowDBNull = false
            Me.columnFAX.MaxLength = 12
            Me._columnGARMENT_REG.AllowDBNull = false
            Me._columnGARMENT_REG.MaxLength = 10
            Me._columnGR_EXP_DATE.AllowDBNull = false
            Me._columnGR_EXP_DATE.MaxLength = 8
            Me._columnPROCESS_CODE.AllowDBNull = false
            Me._columnPROCESS_CODE.MaxLength = 2
            Me._columnDATE_LAST_ORDER.AllowDBNull = false
            Me._columnDATE_LAST_ORDER.MaxLength = 8
            Me.columnSTATUS.AllowDBNull = false
            Me.columnSTATUS.MaxLength = 2
            Me.columnNOTES.AllowDBNull = false
            Me.columnNOTES.MaxLength = 40
            Me._columnREGULAR_TERMS.AllowDBNull = false
            Me._columnREGULAR_TERMS.MaxLength = 10
            Me._columnDATE_CREATED.AllowDBNull = false
            Me._columnDATE_CREATED.MaxLength = 8
            Me._columnDATE_LAST_CHANGD.AllowDBNull = false
            Me._columnDATE_LAST_CHANGD.MaxLength = 8
            Me._columnWORKERS_COMP_NO.AllowDBNull = false
            Me._columnWORKERS_COMP_NO.MaxLength = 30
            Me._columnPOLICY_NO.AllowDBNull = false
            Me._columnPOLICY_NO.MaxLength = 20
            Me._columnPOLICY_EXP_DATE.AllowDBNull = false
            Me._columnPOLICY_EXP_DATE.MaxLength = 8
            Me.columnEMAIL.AllowDBNull = false
            Me.columnEMAIL.MaxLength = 36
            Me.columnWEBSITE.AllowDBNull = false
            Me.columnWEBSITE.MaxLength = 62
            Me.columnFILLER20.AllowDBNull = false
            Me.columnFILLER20.MaxLength = 20
            Me._columnRECORD_LOC.AllowDBNull = false
            Me._columnRECORD_LOC.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewALNETO_VENDORRow() As ALNETO_VENDORRow
            Return CType(Me.NewRow,ALNETO_VENDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ALNETO_VENDORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ALNETO_VENDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ALNETO_VENDORRowChangedEvent) Is Nothing) Then
                RaiseEvent ALNETO_VENDORRowChanged(Me, New ALNETO_VENDORRowChangeEvent(CType(e.Row,ALNETO_VENDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ALNETO_VENDORRowChangingEvent) Is Nothing) Then
                RaiseEvent ALNETO_VENDORRowChanging(Me, New ALNETO_VENDORRowChangeEvent(CType(e.Row,ALNETO_VENDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ALNETO_VENDORRowDeletedEvent) Is Nothing) Then
                RaiseEvent ALNETO_VENDORRowDeleted(Me, New ALNETO_VENDORRowChangeEvent(CType(e.Row,ALNETO_VENDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ALNETO_VENDORRowDeletingEvent) Is Nothing) Then
                RaiseEvent ALNETO_VENDORRowDeleting(Me, New ALNETO_VENDORRowChangeEvent(CType(e.Row,ALNETO_VENDORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveALNETO_VENDORRow(ByVal row As ALNETO_VENDORRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PUBDataSet = New PUBDataSet()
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
            attribute2.FixedValue = "ALNETO_VENDORDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub ALNETO_VENDORDataTable_ALNETO_VENDORRowChanging(ByVal sender As Object, ByVal e As ALNETO_VENDORRowChangeEvent) Handles Me.ALNETO_VENDORRowChanging

        End Sub
        
        Private Sub ALNETO_VENDORDataTable_TableNewRow(ByVal sender As Object, ByVal e As Global.System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow
            Try
                e.Row("ACCOUNT-NO") = "{new}"
                e.Row("VENDOR-TYPE") = "C"
                e.Row("FACTOR-NO") = " "
                e.Row("NAME") = " "
                e.Row("ADDRESS-1") = " "
                e.Row("ADDRESS-2") = " "
                e.Row("CITY") = " "
                e.Row("STATE") = " "
                e.Row("ZIP-CODE") = " "
                e.Row("COUNTRY") = " "
                e.Row("CONTACT-NAME") = " "
                e.Row("TELEPHONE") = " "
                e.Row("MOBIL") = " "
                e.Row("FAX") = " "
                e.Row("GARMENT-REG") = " "
                e.Row("GR-EXP-DATE") = Format(Today, "yyyyMMdd")
                e.Row("PROCESS-CODE") = " "
                e.Row("STATUS") = " "
                e.Row("NOTES") = " "
                e.Row("REGULAR-TERMS") = ZenvoMex.Profiler.CompanyAccount
                e.Row("WORKERS-COMP-NO") = " "
                e.Row("POLICY-NO") = " "
                e.Row("POLICY-EXP-DATE") = Format(Today, "yyyyMMdd")
                e.Row("EMAIL") = " "
                e.Row("WEBSITE") = " "

                e.Row("DATE-LAST-ORDER") = "00000000"
                e.Row("DATE-CREATED") = Format(Today, "yyyyMMdd")
                e.Row("DATE-LAST-CHANGD") = Format(Today, "yyyyMMdd")

                e.Row("FILLER20") = " "
                e.Row("RECORD-LOC") = Val(GetALNETONextRecordLoc)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "ALNETO_VENDOR New Row")
            End Try
        End Sub
    End Class
        
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ALNETO_VENDORRow
        Inherits Global.System.Data.DataRow
        
        Private tableALNETO_VENDOR As ALNETO_VENDORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableALNETO_VENDOR = CType(Me.Table,ALNETO_VENDORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ACCOUNT_NO() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._ACCOUNT_NOColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._ACCOUNT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _VENDOR_TYPE() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._VENDOR_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._VENDOR_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _FACTOR_NO() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._FACTOR_NOColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._FACTOR_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.NAMEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ADDRESS_1() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._ADDRESS_1Column),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._ADDRESS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ADDRESS_2() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._ADDRESS_2Column),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._ADDRESS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CITY() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.CITYColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATE() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.STATEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ZIP_CODE() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._ZIP_CODEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._ZIP_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUNTRY() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.COUNTRYColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.COUNTRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CONTACT_NAME() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._CONTACT_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._CONTACT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEPHONE() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.TELEPHONEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOBIL() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.MOBILColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.MOBILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.FAXColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _GARMENT_REG() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._GARMENT_REGColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._GARMENT_REGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _GR_EXP_DATE() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._GR_EXP_DATEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._GR_EXP_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PROCESS_CODE() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._PROCESS_CODEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._PROCESS_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE_LAST_ORDER() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._DATE_LAST_ORDERColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._DATE_LAST_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.STATUSColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.NOTESColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _REGULAR_TERMS() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._REGULAR_TERMSColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._REGULAR_TERMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE_CREATED() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._DATE_CREATEDColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._DATE_CREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE_LAST_CHANGD() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._DATE_LAST_CHANGDColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._DATE_LAST_CHANGDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _WORKERS_COMP_NO() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._WORKERS_COMP_NOColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._WORKERS_COMP_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POLICY_NO() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._POLICY_NOColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._POLICY_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POLICY_EXP_DATE() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._POLICY_EXP_DATEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._POLICY_EXP_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.EMAILColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEBSITE() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.WEBSITEColumn),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.WEBSITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FILLER20() As String
            Get
                Return CType(Me(Me.tableALNETO_VENDOR.FILLER20Column),String)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR.FILLER20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _RECORD_LOC() As Long
            Get
                Return CType(Me(Me.tableALNETO_VENDOR._RECORD_LOCColumn),Long)
            End Get
            Set
                Me(Me.tableALNETO_VENDOR._RECORD_LOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDALREREL_Import_BusinessContactsRows() As DALREREL_Import_BusinessContactsRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("AMSNETtoALNETO")),DALREREL_Import_BusinessContactsRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DALREREL_Import_BusinessContactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _columnACCOUNT_NO As Global.System.Data.DataColumn
        
        Private columnRating_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DALREREL_Import_BusinessContacts"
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
        Public ReadOnly Property _ACCOUNT_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnACCOUNT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rating_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRating_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DALREREL_Import_BusinessContactsRow
            Get
                Return CType(Me.Rows(index),DALREREL_Import_BusinessContactsRow)
            End Get
        End Property
        
        Public Event DALREREL_Import_BusinessContactsRowChanging As DALREREL_Import_BusinessContactsRowChangeEventHandler
        
        Public Event DALREREL_Import_BusinessContactsRowChanged As DALREREL_Import_BusinessContactsRowChangeEventHandler
        
        Public Event DALREREL_Import_BusinessContactsRowDeleting As DALREREL_Import_BusinessContactsRowChangeEventHandler
        
        Public Event DALREREL_Import_BusinessContactsRowDeleted As DALREREL_Import_BusinessContactsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDALREREL_Import_BusinessContactsRow(ByVal row As DALREREL_Import_BusinessContactsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDALREREL_Import_BusinessContactsRow(ByVal parentALNETO_VENDORRowByAMSNETtoALNETO As ALNETO_VENDORRow, ByVal Rating_ID As Integer) As DALREREL_Import_BusinessContactsRow
            Dim rowDALREREL_Import_BusinessContactsRow As DALREREL_Import_BusinessContactsRow = CType(Me.NewRow,DALREREL_Import_BusinessContactsRow)
            Dim columnValuesArray() As Object = New Object() {parentALNETO_VENDORRowByAMSNETtoALNETO(0), Rating_ID}
            rowDALREREL_Import_BusinessContactsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDALREREL_Import_BusinessContactsRow)
            Return rowDALREREL_Import_BusinessContactsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy_ACCOUNT_NO(ByVal _ACCOUNT_NO As String) As DALREREL_Import_BusinessContactsRow
            Return CType(Me.Rows.Find(New Object() {_ACCOUNT_NO}),DALREREL_Import_BusinessContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DALREREL_Import_BusinessContactsDataTable = CType(MyBase.Clone,DALREREL_Import_BusinessContactsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DALREREL_Import_BusinessContactsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._columnACCOUNT_NO = MyBase.Columns("ACCOUNT-NO")
            Me.columnRating_ID = MyBase.Columns("Rating ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._columnACCOUNT_NO = New Global.System.Data.DataColumn("ACCOUNT-NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnACCOUNT_NO.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ACCOUNT_NO")
            Me._columnACCOUNT_NO.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ACCOUNT_NOColumn")
            Me._columnACCOUNT_NO.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnACCOUNT_NO")
            Me._columnACCOUNT_NO.ExtendedProperties.Add("Generator_UserColumnName", "ACCOUNT-NO")
            MyBase.Columns.Add(Me._columnACCOUNT_NO)
            Me.columnRating_ID = New Global.System.Data.DataColumn("Rating ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnRating_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Rating_ID")
            Me.columnRating_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Rating_IDColumn")
            Me.columnRating_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnRating_ID")
            Me.columnRating_ID.ExtendedProperties.Add("Generator_UserColumnName", "Rating ID")
            MyBase.Columns.Add(Me.columnRating_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnACCOUNT_NO}, true))
            Me._columnACCOUNT_NO.AllowDBNull = false
            Me._columnACCOUNT_NO.Unique = true
            Me._columnACCOUNT_NO.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDALREREL_Import_BusinessContactsRow() As DALREREL_Import_BusinessContactsRow
            Return CType(Me.NewRow,DALREREL_Import_BusinessContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DALREREL_Import_BusinessContactsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DALREREL_Import_BusinessContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DALREREL_Import_BusinessContactsRowChangedEvent) Is Nothing) Then
                RaiseEvent DALREREL_Import_BusinessContactsRowChanged(Me, New DALREREL_Import_BusinessContactsRowChangeEvent(CType(e.Row,DALREREL_Import_BusinessContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DALREREL_Import_BusinessContactsRowChangingEvent) Is Nothing) Then
                RaiseEvent DALREREL_Import_BusinessContactsRowChanging(Me, New DALREREL_Import_BusinessContactsRowChangeEvent(CType(e.Row,DALREREL_Import_BusinessContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DALREREL_Import_BusinessContactsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DALREREL_Import_BusinessContactsRowDeleted(Me, New DALREREL_Import_BusinessContactsRowChangeEvent(CType(e.Row,DALREREL_Import_BusinessContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DALREREL_Import_BusinessContactsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DALREREL_Import_BusinessContactsRowDeleting(Me, New DALREREL_Import_BusinessContactsRowChangeEvent(CType(e.Row,DALREREL_Import_BusinessContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDALREREL_Import_BusinessContactsRow(ByVal row As DALREREL_Import_BusinessContactsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PUBDataSet = New PUBDataSet()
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
            attribute2.FixedValue = "DALREREL_Import_BusinessContactsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DALREREL_Import_BusinessContactsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDALREREL_Import_BusinessContacts As DALREREL_Import_BusinessContactsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDALREREL_Import_BusinessContacts = CType(Me.Table,DALREREL_Import_BusinessContactsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ACCOUNT_NO() As String
            Get
                Return CType(Me(Me.tableDALREREL_Import_BusinessContacts._ACCOUNT_NOColumn),String)
            End Get
            Set
                Me(Me.tableDALREREL_Import_BusinessContacts._ACCOUNT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDALREREL_Import_BusinessContacts.Rating_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rating ID' in table 'DALREREL_Import_BusinessContacts' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALREREL_Import_BusinessContacts.Rating_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALNETO_VENDORRow() As ALNETO_VENDORRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AMSNETtoALNETO")),ALNETO_VENDORRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AMSNETtoALNETO"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRating_IDNull() As Boolean
            Return Me.IsNull(Me.tableDALREREL_Import_BusinessContacts.Rating_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRating_IDNull()
            Me(Me.tableDALREREL_Import_BusinessContacts.Rating_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CountriesFlagDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnFlag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CountriesFlag"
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
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CountriesFlagRow
            Get
                Return CType(Me.Rows(index),CountriesFlagRow)
            End Get
        End Property
        
        Public Event CountriesFlagRowChanging As CountriesFlagRowChangeEventHandler
        
        Public Event CountriesFlagRowChanged As CountriesFlagRowChangeEventHandler
        
        Public Event CountriesFlagRowDeleting As CountriesFlagRowChangeEventHandler
        
        Public Event CountriesFlagRowDeleted As CountriesFlagRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCountriesFlagRow(ByVal row As CountriesFlagRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCountriesFlagRow(ByVal Country As String, ByVal Flag() As Byte) As CountriesFlagRow
            Dim rowCountriesFlagRow As CountriesFlagRow = CType(Me.NewRow,CountriesFlagRow)
            Dim columnValuesArray() As Object = New Object() {Country, Flag}
            rowCountriesFlagRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCountriesFlagRow)
            Return rowCountriesFlagRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CountriesFlagDataTable = CType(MyBase.Clone,CountriesFlagDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CountriesFlagDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnFlag = MyBase.Columns("Flag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnCountry.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCountriesFlagRow() As CountriesFlagRow
            Return CType(Me.NewRow,CountriesFlagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CountriesFlagRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CountriesFlagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CountriesFlagRowChangedEvent) Is Nothing) Then
                RaiseEvent CountriesFlagRowChanged(Me, New CountriesFlagRowChangeEvent(CType(e.Row,CountriesFlagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CountriesFlagRowChangingEvent) Is Nothing) Then
                RaiseEvent CountriesFlagRowChanging(Me, New CountriesFlagRowChangeEvent(CType(e.Row,CountriesFlagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CountriesFlagRowDeletedEvent) Is Nothing) Then
                RaiseEvent CountriesFlagRowDeleted(Me, New CountriesFlagRowChangeEvent(CType(e.Row,CountriesFlagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CountriesFlagRowDeletingEvent) Is Nothing) Then
                RaiseEvent CountriesFlagRowDeleting(Me, New CountriesFlagRowChangeEvent(CType(e.Row,CountriesFlagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCountriesFlagRow(ByVal row As CountriesFlagRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PUBDataSet = New PUBDataSet()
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
            attribute2.FixedValue = "CountriesFlagDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CountriesFlagRow
        Inherits Global.System.Data.DataRow
        
        Private tableCountriesFlag As CountriesFlagDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCountriesFlag = CType(Me.Table,CountriesFlagDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableCountriesFlag.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'CountriesFlag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCountriesFlag.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flag() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCountriesFlag.FlagColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flag' in table 'CountriesFlag' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCountriesFlag.FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableCountriesFlag.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableCountriesFlag.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableCountriesFlag.FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagNull()
            Me(Me.tableCountriesFlag.FlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CompanyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnCompany_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Company"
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
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Company_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany_Name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompanyRow
            Get
                Return CType(Me.Rows(index),CompanyRow)
            End Get
        End Property
        
        Public Event CompanyRowChanging As CompanyRowChangeEventHandler
        
        Public Event CompanyRowChanged As CompanyRowChangeEventHandler
        
        Public Event CompanyRowDeleting As CompanyRowChangeEventHandler
        
        Public Event CompanyRowDeleted As CompanyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCompanyRow(ByVal row As CompanyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCompanyRow(ByVal Account As String, ByVal Company_Name As String) As CompanyRow
            Dim rowCompanyRow As CompanyRow = CType(Me.NewRow,CompanyRow)
            Dim columnValuesArray() As Object = New Object() {Account, Company_Name}
            rowCompanyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompanyRow)
            Return rowCompanyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAccount(ByVal Account As String) As CompanyRow
            Return CType(Me.Rows.Find(New Object() {Account}),CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompanyDataTable = CType(MyBase.Clone,CompanyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompanyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnCompany_Name = MyBase.Columns("Company Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnCompany_Name = New Global.System.Data.DataColumn("Company Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCompany_Name.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Company_Name")
            Me.columnCompany_Name.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Company_NameColumn")
            Me.columnCompany_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCompany_Name")
            Me.columnCompany_Name.ExtendedProperties.Add("Generator_UserColumnName", "Company Name")
            MyBase.Columns.Add(Me.columnCompany_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccount}, true))
            Me.columnAccount.AllowDBNull = false
            Me.columnAccount.Unique = true
            Me.columnAccount.MaxLength = 10
            Me.columnCompany_Name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCompanyRow() As CompanyRow
            Return CType(Me.NewRow,CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompanyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CompanyRowChangedEvent) Is Nothing) Then
                RaiseEvent CompanyRowChanged(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CompanyRowChangingEvent) Is Nothing) Then
                RaiseEvent CompanyRowChanging(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CompanyRowDeletedEvent) Is Nothing) Then
                RaiseEvent CompanyRowDeleted(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CompanyRowDeletingEvent) Is Nothing) Then
                RaiseEvent CompanyRowDeleting(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCompanyRow(ByVal row As CompanyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PUBDataSet = New PUBDataSet()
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
            attribute2.FixedValue = "CompanyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CompanyRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompany As CompanyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompany = CType(Me.Table,CompanyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account() As String
            Get
                Return CType(Me(Me.tableCompany.AccountColumn),String)
            End Get
            Set
                Me(Me.tableCompany.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompany.Company_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company Name' in table 'Company' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.Company_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompany_NameNull() As Boolean
            Return Me.IsNull(Me.tableCompany.Company_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompany_NameNull()
            Me(Me.tableCompany.Company_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ALNETO_VENDORRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ALNETO_VENDORRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ALNETO_VENDORRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ALNETO_VENDORRow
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
    Public Class DALREREL_Import_BusinessContactsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DALREREL_Import_BusinessContactsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DALREREL_Import_BusinessContactsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DALREREL_Import_BusinessContactsRow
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
    Public Class CountriesFlagRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CountriesFlagRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CountriesFlagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CountriesFlagRow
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
    Public Class CompanyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CompanyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CompanyRow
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
