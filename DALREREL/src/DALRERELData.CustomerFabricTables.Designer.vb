Option Strict Off
Option Explicit On

Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet

    Partial Public Class GetCustomerListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetCustomerListRowChangedEvent) Is Nothing) Then
                RaiseEvent GetCustomerListRowChanged(Me, New GetCustomerListRowChangeEvent(CType(e.Row, GetCustomerListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetCustomerListRowChangingEvent) Is Nothing) Then
                RaiseEvent GetCustomerListRowChanging(Me, New GetCustomerListRowChangeEvent(CType(e.Row, GetCustomerListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetCustomerListRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetCustomerListRowDeleted(Me, New GetCustomerListRowChangeEvent(CType(e.Row, GetCustomerListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetCustomerListRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetCustomerListRowDeleting(Me, New GetCustomerListRowChangeEvent(CType(e.Row, GetCustomerListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveGetCustomerListRow(ByVal row As GetCustomerListRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DALRERELData = New DALRERELData()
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
            attribute2.FixedValue = "GetCustomerListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class GetFabricListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnMaterial_ID As Global.System.Data.DataColumn

        Private columnColor As Global.System.Data.DataColumn

        Private columnPicture As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnSupplier_ID As Global.System.Data.DataColumn

        Private columnPrice As Global.System.Data.DataColumn

        Private columnType As Global.System.Data.DataColumn

        Private columnPattern As Global.System.Data.DataColumn

        Private columnUnit_Of_Measure As Global.System.Data.DataColumn

        Private columnLocation As Global.System.Data.DataColumn

        Private columnLead_Time As Global.System.Data.DataColumn

        Private columnDivision As Global.System.Data.DataColumn

        Private columnSeason As Global.System.Data.DataColumn

        Private columnGroup As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        Private columnWidth As Global.System.Data.DataColumn

        Private columnContent_ID As Global.System.Data.DataColumn

        Private columnOrigin_ID As Global.System.Data.DataColumn

        Private columnColor_Description As Global.System.Data.DataColumn

        Private columnLong_Description As Global.System.Data.DataColumn

        Private columnContent_Description As Global.System.Data.DataColumn

        Private columnOrigin_Description As Global.System.Data.DataColumn

        Private columnSupplier As Global.System.Data.DataColumn

        Private _columnFABRIC_CLR As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "GetFabricList"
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
        Public ReadOnly Property Material_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterial_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Supplier_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPattern
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Unit_Of_MeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Of_Measure
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Lead_TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLead_Time
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivision
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeason
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Content_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContent_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Origin_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigin_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Color_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Description
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Long_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLong_Description
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Content_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContent_Description
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Origin_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigin_Description
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _FABRIC_CLRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnFABRIC_CLR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetFabricListRow
            Get
                Return CType(Me.Rows(index), GetFabricListRow)
            End Get
        End Property

        Public Event GetFabricListRowChanging As GetFabricListRowChangeEventHandler

        Public Event GetFabricListRowChanged As GetFabricListRowChangeEventHandler

        Public Event GetFabricListRowDeleting As GetFabricListRowChangeEventHandler

        Public Event GetFabricListRowDeleted As GetFabricListRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddGetFabricListRow(ByVal row As GetFabricListRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddGetFabricListRow(ByVal Material_ID As String, ByVal Color As String, ByVal Picture() As Byte, ByVal Description As String, ByVal Supplier_ID As String, ByVal Price As Decimal, ByVal Type As String, ByVal Pattern As String, ByVal Unit_Of_Measure As String, ByVal Location As String, ByVal Lead_Time As String, ByVal Division As String, ByVal Season As String, ByVal Group As String, ByVal Status As String, ByVal Width As String, ByVal Content_ID As String, ByVal Origin_ID As String, ByVal Color_Description As String, ByVal Long_Description As String, ByVal Content_Description As String, ByVal Origin_Description As String, ByVal Supplier As String, ByVal _FABRIC_CLR As String) As GetFabricListRow
            Dim rowGetFabricListRow As GetFabricListRow = CType(Me.NewRow, GetFabricListRow)
            Dim columnValuesArray() As Object = New Object() {Material_ID, Color, Picture, Description, Supplier_ID, Price, Type, Pattern, Unit_Of_Measure, Location, Lead_Time, Division, Season, Group, Status, Width, Content_ID, Origin_ID, Color_Description, Long_Description, Content_Description, Origin_Description, Supplier, _FABRIC_CLR}
            rowGetFabricListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetFabricListRow)
            Return rowGetFabricListRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetFabricListDataTable = CType(MyBase.Clone, GetFabricListDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetFabricListDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnMaterial_ID = MyBase.Columns("Material ID")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSupplier_ID = MyBase.Columns("Supplier ID")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnType = MyBase.Columns("Type")
            Me.columnPattern = MyBase.Columns("Pattern")
            Me.columnUnit_Of_Measure = MyBase.Columns("Unit Of Measure")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnLead_Time = MyBase.Columns("Lead Time")
            Me.columnDivision = MyBase.Columns("Division")
            Me.columnSeason = MyBase.Columns("Season")
            Me.columnGroup = MyBase.Columns("Group")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnContent_ID = MyBase.Columns("Content ID")
            Me.columnOrigin_ID = MyBase.Columns("Origin ID")
            Me.columnColor_Description = MyBase.Columns("Color Description")
            Me.columnLong_Description = MyBase.Columns("Long Description")
            Me.columnContent_Description = MyBase.Columns("Content Description")
            Me.columnOrigin_Description = MyBase.Columns("Origin Description")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me._columnFABRIC_CLR = MyBase.Columns("FABRIC/CLR")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnMaterial_ID = New Global.System.Data.DataColumn("Material ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnMaterial_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Material_ID")
            Me.columnMaterial_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Material_IDColumn")
            Me.columnMaterial_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnMaterial_ID")
            Me.columnMaterial_ID.ExtendedProperties.Add("Generator_UserColumnName", "Material ID")
            MyBase.Columns.Add(Me.columnMaterial_ID)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSupplier_ID = New Global.System.Data.DataColumn("Supplier ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSupplier_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Supplier_ID")
            Me.columnSupplier_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Supplier_IDColumn")
            Me.columnSupplier_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSupplier_ID")
            Me.columnSupplier_ID.ExtendedProperties.Add("Generator_UserColumnName", "Supplier ID")
            MyBase.Columns.Add(Me.columnSupplier_ID)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnPattern = New Global.System.Data.DataColumn("Pattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPattern)
            Me.columnUnit_Of_Measure = New Global.System.Data.DataColumn("Unit Of Measure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnUnit_Of_Measure.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Unit_Of_Measure")
            Me.columnUnit_Of_Measure.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Unit_Of_MeasureColumn")
            Me.columnUnit_Of_Measure.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnUnit_Of_Measure")
            Me.columnUnit_Of_Measure.ExtendedProperties.Add("Generator_UserColumnName", "Unit Of Measure")
            MyBase.Columns.Add(Me.columnUnit_Of_Measure)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnLead_Time = New Global.System.Data.DataColumn("Lead Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnLead_Time.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Lead_Time")
            Me.columnLead_Time.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Lead_TimeColumn")
            Me.columnLead_Time.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnLead_Time")
            Me.columnLead_Time.ExtendedProperties.Add("Generator_UserColumnName", "Lead Time")
            MyBase.Columns.Add(Me.columnLead_Time)
            Me.columnDivision = New Global.System.Data.DataColumn("Division", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivision)
            Me.columnSeason = New Global.System.Data.DataColumn("Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeason)
            Me.columnGroup = New Global.System.Data.DataColumn("Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnContent_ID = New Global.System.Data.DataColumn("Content ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnContent_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Content_ID")
            Me.columnContent_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Content_IDColumn")
            Me.columnContent_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnContent_ID")
            Me.columnContent_ID.ExtendedProperties.Add("Generator_UserColumnName", "Content ID")
            MyBase.Columns.Add(Me.columnContent_ID)
            Me.columnOrigin_ID = New Global.System.Data.DataColumn("Origin ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOrigin_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Origin_ID")
            Me.columnOrigin_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Origin_IDColumn")
            Me.columnOrigin_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOrigin_ID")
            Me.columnOrigin_ID.ExtendedProperties.Add("Generator_UserColumnName", "Origin ID")
            MyBase.Columns.Add(Me.columnOrigin_ID)
            Me.columnColor_Description = New Global.System.Data.DataColumn("Color Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnColor_Description.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Color_Description")
            Me.columnColor_Description.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Color_DescriptionColumn")
            Me.columnColor_Description.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnColor_Description")
            Me.columnColor_Description.ExtendedProperties.Add("Generator_UserColumnName", "Color Description")
            MyBase.Columns.Add(Me.columnColor_Description)
            Me.columnLong_Description = New Global.System.Data.DataColumn("Long Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnLong_Description.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Long_Description")
            Me.columnLong_Description.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Long_DescriptionColumn")
            Me.columnLong_Description.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnLong_Description")
            Me.columnLong_Description.ExtendedProperties.Add("Generator_UserColumnName", "Long Description")
            MyBase.Columns.Add(Me.columnLong_Description)
            Me.columnContent_Description = New Global.System.Data.DataColumn("Content Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnContent_Description.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Content_Description")
            Me.columnContent_Description.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Content_DescriptionColumn")
            Me.columnContent_Description.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnContent_Description")
            Me.columnContent_Description.ExtendedProperties.Add("Generator_UserColumnName", "Content Description")
            MyBase.Columns.Add(Me.columnContent_Description)
            Me.columnOrigin_Description = New Global.System.Data.DataColumn("Origin Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOrigin_Description.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Origin_Description")
            Me.columnOrigin_Description.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Origin_DescriptionColumn")
            Me.columnOrigin_Description.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOrigin_Description")
            Me.columnOrigin_Description.ExtendedProperties.Add("Generator_UserColumnName", "Origin Description")
            MyBase.Columns.Add(Me.columnOrigin_Description)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me._columnFABRIC_CLR = New Global.System.Data.DataColumn("FABRIC/CLR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFABRIC_CLR.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_FABRIC_CLR")
            Me._columnFABRIC_CLR.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_FABRIC_CLRColumn")
            Me._columnFABRIC_CLR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFABRIC_CLR")
            Me._columnFABRIC_CLR.ExtendedProperties.Add("Generator_UserColumnName", "FABRIC/CLR")
            MyBase.Columns.Add(Me._columnFABRIC_CLR)
            Me.columnMaterial_ID.ReadOnly = True
            Me.columnMaterial_ID.MaxLength = 8
            Me.columnColor.ReadOnly = True
            Me.columnColor.MaxLength = 4
            Me.columnDescription.AllowDBNull = False
            Me.columnDescription.MaxLength = 8
            Me.columnSupplier_ID.AllowDBNull = False
            Me.columnSupplier_ID.MaxLength = 6
            Me.columnPrice.ReadOnly = True
            Me.columnType.AllowDBNull = False
            Me.columnType.MaxLength = 2
            Me.columnPattern.AllowDBNull = False
            Me.columnPattern.MaxLength = 8
            Me.columnUnit_Of_Measure.AllowDBNull = False
            Me.columnUnit_Of_Measure.MaxLength = 2
            Me.columnLocation.AllowDBNull = False
            Me.columnLocation.MaxLength = 2
            Me.columnLead_Time.AllowDBNull = False
            Me.columnLead_Time.MaxLength = 2
            Me.columnDivision.AllowDBNull = False
            Me.columnDivision.MaxLength = 2
            Me.columnSeason.AllowDBNull = False
            Me.columnSeason.MaxLength = 2
            Me.columnGroup.AllowDBNull = False
            Me.columnGroup.MaxLength = 2
            Me.columnStatus.AllowDBNull = False
            Me.columnStatus.MaxLength = 2
            Me.columnWidth.AllowDBNull = False
            Me.columnWidth.MaxLength = 2
            Me.columnContent_ID.AllowDBNull = False
            Me.columnContent_ID.MaxLength = 2
            Me.columnOrigin_ID.AllowDBNull = False
            Me.columnOrigin_ID.MaxLength = 2
            Me.columnColor_Description.MaxLength = 30
            Me.columnLong_Description.MaxLength = 30
            Me.columnContent_Description.MaxLength = 30
            Me.columnOrigin_Description.MaxLength = 30
            Me.columnSupplier.MaxLength = 30
            Me._columnFABRIC_CLR.AllowDBNull = False
            Me._columnFABRIC_CLR.MaxLength = 12
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewGetFabricListRow() As GetFabricListRow
            Return CType(Me.NewRow, GetFabricListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetFabricListRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetFabricListRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetFabricListRowChangedEvent) Is Nothing) Then
                RaiseEvent GetFabricListRowChanged(Me, New GetFabricListRowChangeEvent(CType(e.Row, GetFabricListRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetFabricListRowChangingEvent) Is Nothing) Then
                RaiseEvent GetFabricListRowChanging(Me, New GetFabricListRowChangeEvent(CType(e.Row, GetFabricListRow), e.Action))
            End If
        End Sub

    End Class

End Class
