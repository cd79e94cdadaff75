Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DALREREL_Import_QuotaGroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event DALREREL_Import_QuotaGroupsRowChanging As DALREREL_Import_QuotaGroupsRowChangeEventHandler
        
        Public Event DALREREL_Import_QuotaGroupsRowChanged As DALREREL_Import_QuotaGroupsRowChangeEventHandler
        
        Public Event DALREREL_Import_QuotaGroupsRowDeleting As DALREREL_Import_QuotaGroupsRowChangeEventHandler
        
        Public Event DALREREL_Import_QuotaGroupsRowDeleted As DALREREL_Import_QuotaGroupsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDALREREL_Import_QuotaGroupsRow(ByVal row As DALREREL_Import_QuotaGroupsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDALREREL_Import_QuotaGroupsRow(ByVal MATERIAL_QUALITY As String, ByVal GARMENT As String, ByVal _CLASS As String, ByVal CATEGORY As Short, ByVal RATE As Decimal) As DALREREL_Import_QuotaGroupsRow
            Dim rowDALREREL_Import_QuotaGroupsRow As DALREREL_Import_QuotaGroupsRow = CType(Me.NewRow,DALREREL_Import_QuotaGroupsRow)
            rowDALREREL_Import_QuotaGroupsRow.ItemArray = New Object() {Nothing, MATERIAL_QUALITY, GARMENT, _CLASS, CATEGORY, RATE}
            Me.Rows.Add(rowDALREREL_Import_QuotaGroupsRow)
            Return rowDALREREL_Import_QuotaGroupsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByQUOTAID(ByVal QUOTAID As Integer) As DALREREL_Import_QuotaGroupsRow
            Return CType(Me.Rows.Find(New Object() {QUOTAID}),DALREREL_Import_QuotaGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DALREREL_Import_QuotaGroupsDataTable = CType(MyBase.Clone,DALREREL_Import_QuotaGroupsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DALREREL_Import_QuotaGroupsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnQUOTAID = MyBase.Columns("QUOTAID")
            Me.columnMATERIAL_QUALITY = MyBase.Columns("MATERIAL QUALITY")
            Me.columnGARMENT = MyBase.Columns("GARMENT")
            Me.columnCLASS = MyBase.Columns("CLASS")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnRATE = MyBase.Columns("RATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnQUOTAID = New Global.System.Data.DataColumn("QUOTAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUOTAID)
            Me.columnMATERIAL_QUALITY = New Global.System.Data.DataColumn("MATERIAL QUALITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnMATERIAL_QUALITY.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "MATERIAL_QUALITY")
            Me.columnMATERIAL_QUALITY.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "MATERIAL_QUALITYColumn")
            Me.columnMATERIAL_QUALITY.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnMATERIAL_QUALITY")
            Me.columnMATERIAL_QUALITY.ExtendedProperties.Add("Generator_UserColumnName", "MATERIAL QUALITY")
            MyBase.Columns.Add(Me.columnMATERIAL_QUALITY)
            Me.columnGARMENT = New Global.System.Data.DataColumn("GARMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGARMENT)
            Me.columnCLASS = New Global.System.Data.DataColumn("CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCLASS.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_CLASS")
            Me.columnCLASS.ExtendedProperties.Add("Generator_UserColumnName", "CLASS")
            MyBase.Columns.Add(Me.columnCLASS)
            Me.columnCATEGORY = New Global.System.Data.DataColumn("CATEGORY", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY)
            Me.columnRATE = New Global.System.Data.DataColumn("RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnQUOTAID}, true))
            Me.columnQUOTAID.AutoIncrement = true
            Me.columnQUOTAID.AllowDBNull = false
            Me.columnQUOTAID.ReadOnly = true
            Me.columnQUOTAID.Unique = true
            Me.columnMATERIAL_QUALITY.MaxLength = 20
            Me.columnGARMENT.MaxLength = 20
            Me.columnCLASS.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDALREREL_Import_QuotaGroupsRow() As DALREREL_Import_QuotaGroupsRow
            Return CType(Me.NewRow,DALREREL_Import_QuotaGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DALREREL_Import_QuotaGroupsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DALREREL_Import_QuotaGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DALREREL_Import_QuotaGroupsRowChangedEvent) Is Nothing) Then
                RaiseEvent DALREREL_Import_QuotaGroupsRowChanged(Me, New DALREREL_Import_QuotaGroupsRowChangeEvent(CType(e.Row,DALREREL_Import_QuotaGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DALREREL_Import_QuotaGroupsRowChangingEvent) Is Nothing) Then
                RaiseEvent DALREREL_Import_QuotaGroupsRowChanging(Me, New DALREREL_Import_QuotaGroupsRowChangeEvent(CType(e.Row,DALREREL_Import_QuotaGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DALREREL_Import_QuotaGroupsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DALREREL_Import_QuotaGroupsRowDeleted(Me, New DALREREL_Import_QuotaGroupsRowChangeEvent(CType(e.Row,DALREREL_Import_QuotaGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DALREREL_Import_QuotaGroupsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DALREREL_Import_QuotaGroupsRowDeleting(Me, New DALREREL_Import_QuotaGroupsRowChangeEvent(CType(e.Row,DALREREL_Import_QuotaGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDALREREL_Import_QuotaGroupsRow(ByVal row As DALREREL_Import_QuotaGroupsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DALRERELData = New DALRERELData
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DALREREL_Import_QuotaGroupsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetCustomerListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerList As GetCustomerListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerList = CType(Me.Table,GetCustomerListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact_ID() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.Contact_IDColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.Contact_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.NameColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.AddressColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_Cont() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.Address_ContColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.Address_ContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.CityColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.StateColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip_Code() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.Zip_CodeColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.Zip_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.CountryColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerList.PhoneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'GetCustomerList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerList.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bill_To_ID() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.Bill_To_IDColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.Bill_To_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pay_From_ID() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.Pay_From_IDColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.Pay_From_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ship_To_ID() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.Ship_To_IDColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.Ship_To_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corporate_ID() As String
            Get
                Return CType(Me(Me.tableGetCustomerList.Corporate_IDColumn),String)
            End Get
            Set
                Me(Me.tableGetCustomerList.Corporate_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerList.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableGetCustomerList.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GetFabricListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetFabricList As GetFabricListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetFabricList = CType(Me.Table,GetFabricListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Material_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.Material_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Material ID' in table 'GetFabricList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.Material_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'GetFabricList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.PictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture' in table 'GetFabricList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.PictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableGetFabricList.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supplier_ID() As String
            Get
                Return CType(Me(Me.tableGetFabricList.Supplier_IDColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.Supplier_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'GetFabricList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableGetFabricList.TypeColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pattern() As String
            Get
                Return CType(Me(Me.tableGetFabricList.PatternColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.PatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit_Of_Measure() As String
            Get
                Return CType(Me(Me.tableGetFabricList.Unit_Of_MeasureColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.Unit_Of_MeasureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Location() As String
            Get
                Return CType(Me(Me.tableGetFabricList.LocationColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lead_Time() As String
            Get
                Return CType(Me(Me.tableGetFabricList.Lead_TimeColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.Lead_TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Division() As String
            Get
                Return CType(Me(Me.tableGetFabricList.DivisionColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.DivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Season() As String
            Get
                Return CType(Me(Me.tableGetFabricList.SeasonColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.SeasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group() As String
            Get
                Return CType(Me(Me.tableGetFabricList.GroupColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableGetFabricList.StatusColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Width() As String
            Get
                Return CType(Me(Me.tableGetFabricList.WidthColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content_ID() As String
            Get
                Return CType(Me(Me.tableGetFabricList.Content_IDColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.Content_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Origin_ID() As String
            Get
                Return CType(Me(Me.tableGetFabricList.Origin_IDColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList.Origin_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.Color_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color Description' in table 'GetFabricList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.Color_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Long_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.Long_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Long Description' in table 'GetFabricList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.Long_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.Content_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Content Description' in table 'GetFabricList' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.Content_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Origin_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.Origin_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Origin Description' in table 'GetFabricList' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.Origin_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFabricList.SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supplier' in table 'GetFabricList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFabricList.SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _FABRIC_CLR() As String
            Get
                Return CType(Me(Me.tableGetFabricList._FABRIC_CLRColumn),String)
            End Get
            Set
                Me(Me.tableGetFabricList._FABRIC_CLRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterial_IDNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.Material_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterial_IDNull()
            Me(Me.tableGetFabricList.Material_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.ColorColumn)
        End Function
        
    End Class
    
End Class
