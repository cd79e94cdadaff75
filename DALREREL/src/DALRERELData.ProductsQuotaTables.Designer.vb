Option Strict Off
Option Explicit On

Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductsViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As ProductsViewRow
            Get
                Return CType(Me.Rows(index),ProductsViewRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProductsViewRow(ByVal row As ProductsViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProductsViewRow( _
                    ByVal Product_ID As String,  _
                    ByVal Color As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal Sketch() As Byte,  _
                    ByVal Price As Decimal,  _
                    ByVal Season As String,  _
                    ByVal Division As String,  _
                    ByVal Group As String,  _
                    ByVal Descr__One As String,  _
                    ByVal Descr__Two As String,  _
                    ByVal Description As String,  _
                    ByVal Status As String,  _
                    ByVal Out_Of_Stock As String,  _
                    ByVal Available_Date As Date,  _
                    ByVal Category As String,  _
                    ByVal Type As String,  _
                    ByVal Size_ID As String,  _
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
                    ByVal Size_12 As String) As ProductsViewRow
            Dim rowProductsViewRow As ProductsViewRow = CType(Me.NewRow,ProductsViewRow)
            Dim columnValuesArray() As Object = New Object() {Product_ID, Color, Picture, Sketch, Price, Season, Division, Group, Descr__One, Descr__Two, Description, Status, Out_Of_Stock, Available_Date, Category, Type, Size_ID, Size_1, Size_2, Size_3, Size_4, Size_5, Size_6, Size_7, Size_8, Size_9, Size_10, Size_11, Size_12}
            rowProductsViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductsViewRow)
            Return rowProductsViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductsViewDataTable = CType(MyBase.Clone,ProductsViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductsViewDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProduct_ID = MyBase.Columns("Product ID")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnSketch = MyBase.Columns("Sketch")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnSeason = MyBase.Columns("Season")
            Me.columnDivision = MyBase.Columns("Division")
            Me.columnGroup = MyBase.Columns("Group")
            Me.columnDescr__One = MyBase.Columns("Descr_ One")
            Me.columnDescr__Two = MyBase.Columns("Descr_ Two")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnOut_Of_Stock = MyBase.Columns("Out Of Stock")
            Me.columnAvailable_Date = MyBase.Columns("Available Date")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnType = MyBase.Columns("Type")
            Me.columnSize_ID = MyBase.Columns("Size ID")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProduct_ID = New Global.System.Data.DataColumn("Product ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnProduct_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Product_ID")
            Me.columnProduct_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Product_IDColumn")
            Me.columnProduct_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnProduct_ID")
            Me.columnProduct_ID.ExtendedProperties.Add("Generator_UserColumnName", "Product ID")
            MyBase.Columns.Add(Me.columnProduct_ID)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnSketch = New Global.System.Data.DataColumn("Sketch", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSketch)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnSeason = New Global.System.Data.DataColumn("Season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeason)
            Me.columnDivision = New Global.System.Data.DataColumn("Division", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivision)
            Me.columnGroup = New Global.System.Data.DataColumn("Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup)
            Me.columnDescr__One = New Global.System.Data.DataColumn("Descr_ One", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDescr__One.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Descr__One")
            Me.columnDescr__One.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Descr__OneColumn")
            Me.columnDescr__One.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDescr__One")
            Me.columnDescr__One.ExtendedProperties.Add("Generator_UserColumnName", "Descr_ One")
            MyBase.Columns.Add(Me.columnDescr__One)
            Me.columnDescr__Two = New Global.System.Data.DataColumn("Descr_ Two", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDescr__Two.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Descr__Two")
            Me.columnDescr__Two.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Descr__TwoColumn")
            Me.columnDescr__Two.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDescr__Two")
            Me.columnDescr__Two.ExtendedProperties.Add("Generator_UserColumnName", "Descr_ Two")
            MyBase.Columns.Add(Me.columnDescr__Two)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnOut_Of_Stock = New Global.System.Data.DataColumn("Out Of Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOut_Of_Stock.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Out_Of_Stock")
            Me.columnOut_Of_Stock.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Out_Of_StockColumn")
            Me.columnOut_Of_Stock.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOut_Of_Stock")
            Me.columnOut_Of_Stock.ExtendedProperties.Add("Generator_UserColumnName", "Out Of Stock")
            MyBase.Columns.Add(Me.columnOut_Of_Stock)
            Me.columnAvailable_Date = New Global.System.Data.DataColumn("Available Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnAvailable_Date.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Available_Date")
            Me.columnAvailable_Date.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Available_DateColumn")
            Me.columnAvailable_Date.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAvailable_Date")
            Me.columnAvailable_Date.ExtendedProperties.Add("Generator_UserColumnName", "Available Date")
            MyBase.Columns.Add(Me.columnAvailable_Date)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnSize_ID = New Global.System.Data.DataColumn("Size ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSize_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Size_ID")
            Me.columnSize_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Size_IDColumn")
            Me.columnSize_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnSize_ID")
            Me.columnSize_ID.ExtendedProperties.Add("Generator_UserColumnName", "Size ID")
            MyBase.Columns.Add(Me.columnSize_ID)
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
            Me.columnProduct_ID.ReadOnly = true
            Me.columnProduct_ID.MaxLength = 8
            Me.columnColor.ReadOnly = true
            Me.columnColor.MaxLength = 4
            Me.columnPrice.ReadOnly = true
            Me.columnSeason.AllowDBNull = false
            Me.columnSeason.MaxLength = 2
            Me.columnDivision.AllowDBNull = false
            Me.columnDivision.MaxLength = 2
            Me.columnGroup.AllowDBNull = false
            Me.columnGroup.MaxLength = 2
            Me.columnDescr__One.AllowDBNull = false
            Me.columnDescr__One.Caption = "Descr. One"
            Me.columnDescr__One.MaxLength = 8
            Me.columnDescr__Two.AllowDBNull = false
            Me.columnDescr__Two.Caption = "Descr. Two"
            Me.columnDescr__Two.MaxLength = 8
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 30
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnOut_Of_Stock.AllowDBNull = false
            Me.columnOut_Of_Stock.MaxLength = 2
            Me.columnAvailable_Date.ReadOnly = true
            Me.columnCategory.AllowDBNull = false
            Me.columnCategory.MaxLength = 2
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 2
            Me.columnSize_ID.AllowDBNull = false
            Me.columnSize_ID.MaxLength = 2
            Me.columnSize_1.ReadOnly = true
            Me.columnSize_1.MaxLength = 4
            Me.columnSize_2.ReadOnly = true
            Me.columnSize_2.MaxLength = 4
            Me.columnSize_3.ReadOnly = true
            Me.columnSize_3.MaxLength = 4
            Me.columnSize_4.ReadOnly = true
            Me.columnSize_4.MaxLength = 4
            Me.columnSize_5.ReadOnly = true
            Me.columnSize_5.MaxLength = 4
            Me.columnSize_6.ReadOnly = true
            Me.columnSize_6.MaxLength = 4
            Me.columnSize_7.ReadOnly = true
            Me.columnSize_7.MaxLength = 4
            Me.columnSize_8.ReadOnly = true
            Me.columnSize_8.MaxLength = 4
            Me.columnSize_9.ReadOnly = true
            Me.columnSize_9.MaxLength = 4
            Me.columnSize_10.ReadOnly = true
            Me.columnSize_10.MaxLength = 4
            Me.columnSize_11.ReadOnly = true
            Me.columnSize_11.MaxLength = 4
            Me.columnSize_12.ReadOnly = true
            Me.columnSize_12.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProductsViewRow() As ProductsViewRow
            Return CType(Me.NewRow,ProductsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductsViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProductsViewRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductsViewRowChanged(Me, New ProductsViewRowChangeEvent(CType(e.Row,ProductsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductsViewRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductsViewRowChanging(Me, New ProductsViewRowChangeEvent(CType(e.Row,ProductsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductsViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductsViewRowDeleted(Me, New ProductsViewRowChangeEvent(CType(e.Row,ProductsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductsViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductsViewRowDeleting(Me, New ProductsViewRowChangeEvent(CType(e.Row,ProductsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProductsViewRow(ByVal row As ProductsViewRow)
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
            attribute2.FixedValue = "ProductsViewDataTable"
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
    Partial Public Class DALREREL_Import_QuotaGroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnQUOTAID As Global.System.Data.DataColumn
        
        Private columnMATERIAL_QUALITY As Global.System.Data.DataColumn
        
        Private columnGARMENT As Global.System.Data.DataColumn
        
        Private columnCLASS As Global.System.Data.DataColumn
        
        Private columnCATEGORY As Global.System.Data.DataColumn
        
        Private columnRATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DALREREL_Import_QuotaGroups"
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
        Public ReadOnly Property QUOTAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUOTAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATERIAL_QUALITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATERIAL_QUALITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GARMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGARMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DALREREL_Import_QuotaGroupsRow
            Get
                Return CType(Me.Rows(index),DALREREL_Import_QuotaGroupsRow)
            End Get
        End Property
        
    End Class
    
End Class
