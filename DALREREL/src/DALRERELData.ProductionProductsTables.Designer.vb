Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetProductionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUT_STYLE_CLR = New Global.System.Data.DataColumn("CUT_STYLE_CLR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUT_STYLE_CLR)
            Me.columnCut_Number = New Global.System.Data.DataColumn("Cut Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCut_Number.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Cut_Number")
            Me.columnCut_Number.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Cut_NumberColumn")
            Me.columnCut_Number.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCut_Number")
            Me.columnCut_Number.ExtendedProperties.Add("Generator_UserColumnName", "Cut Number")
            MyBase.Columns.Add(Me.columnCut_Number)
            Me.columnReference_Number = New Global.System.Data.DataColumn("Reference Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnReference_Number.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Reference_Number")
            Me.columnReference_Number.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Reference_NumberColumn")
            Me.columnReference_Number.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnReference_Number")
            Me.columnReference_Number.ExtendedProperties.Add("Generator_UserColumnName", "Reference Number")
            MyBase.Columns.Add(Me.columnReference_Number)
            Me.columnStyle = New Global.System.Data.DataColumn("Style", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyle)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnStyle_Description = New Global.System.Data.DataColumn("Style Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnStyle_Description.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Style_Description")
            Me.columnStyle_Description.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Style_DescriptionColumn")
            Me.columnStyle_Description.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnStyle_Description")
            Me.columnStyle_Description.ExtendedProperties.Add("Generator_UserColumnName", "Style Description")
            MyBase.Columns.Add(Me.columnStyle_Description)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnMarker = New Global.System.Data.DataColumn("Marker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarker)
            Me.columnTotal_Cut = New Global.System.Data.DataColumn("Total Cut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTotal_Cut.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Total_Cut")
            Me.columnTotal_Cut.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Total_CutColumn")
            Me.columnTotal_Cut.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTotal_Cut")
            Me.columnTotal_Cut.ExtendedProperties.Add("Generator_UserColumnName", "Total Cut")
            MyBase.Columns.Add(Me.columnTotal_Cut)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnContractor = New Global.System.Data.DataColumn("Contractor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractor)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnMaterial_ID = New Global.System.Data.DataColumn("Material ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnMaterial_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Material_ID")
            Me.columnMaterial_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Material_IDColumn")
            Me.columnMaterial_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnMaterial_ID")
            Me.columnMaterial_ID.ExtendedProperties.Add("Generator_UserColumnName", "Material ID")
            MyBase.Columns.Add(Me.columnMaterial_ID)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnXref = New Global.System.Data.DataColumn("Xref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXref)
            Me.columnYield = New Global.System.Data.DataColumn("Yield", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYield)
            Me.columnReq = New Global.System.Data.DataColumn("Req", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReq)
            Me.columnProjected_Date = New Global.System.Data.DataColumn("Projected Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnProjected_Date.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Projected_Date")
            Me.columnProjected_Date.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Projected_DateColumn")
            Me.columnProjected_Date.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnProjected_Date")
            Me.columnProjected_Date.ExtendedProperties.Add("Generator_UserColumnName", "Projected Date")
            MyBase.Columns.Add(Me.columnProjected_Date)
            Me.columnCut_Date = New Global.System.Data.DataColumn("Cut Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCut_Date.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Cut_Date")
            Me.columnCut_Date.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Cut_DateColumn")
            Me.columnCut_Date.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCut_Date")
            Me.columnCut_Date.ExtendedProperties.Add("Generator_UserColumnName", "Cut Date")
            MyBase.Columns.Add(Me.columnCut_Date)
            Me.columnInProcess_Date = New Global.System.Data.DataColumn("InProcess Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnInProcess_Date.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "InProcess_Date")
            Me.columnInProcess_Date.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "InProcess_DateColumn")
            Me.columnInProcess_Date.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnInProcess_Date")
            Me.columnInProcess_Date.ExtendedProperties.Add("Generator_UserColumnName", "InProcess Date")
            MyBase.Columns.Add(Me.columnInProcess_Date)
            Me.columnOriginal_Complete_Date = New Global.System.Data.DataColumn("Original Complete Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOriginal_Complete_Date.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Original_Complete_Date")
            Me.columnOriginal_Complete_Date.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Original_Complete_DateColumn")
            Me.columnOriginal_Complete_Date.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOriginal_Complete_Date")
            Me.columnOriginal_Complete_Date.ExtendedProperties.Add("Generator_UserColumnName", "Original Complete Date")
            MyBase.Columns.Add(Me.columnOriginal_Complete_Date)
            Me.columnComplete_Date = New Global.System.Data.DataColumn("Complete Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnComplete_Date.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Complete_Date")
            Me.columnComplete_Date.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Complete_DateColumn")
            Me.columnComplete_Date.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnComplete_Date")
            Me.columnComplete_Date.ExtendedProperties.Add("Generator_UserColumnName", "Complete Date")
            MyBase.Columns.Add(Me.columnComplete_Date)
            Me.columnYEARMONTH = New Global.System.Data.DataColumn("YEARMONTH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYEARMONTH)
            Me.columnCU1 = New Global.System.Data.DataColumn("CU1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU1)
            Me.columnCU2 = New Global.System.Data.DataColumn("CU2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU2)
            Me.columnCU3 = New Global.System.Data.DataColumn("CU3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU3)
            Me.columnCU4 = New Global.System.Data.DataColumn("CU4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU4)
            Me.columnCU5 = New Global.System.Data.DataColumn("CU5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU5)
            Me.columnCU6 = New Global.System.Data.DataColumn("CU6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU6)
            Me.columnCU7 = New Global.System.Data.DataColumn("CU7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU7)
            Me.columnCU8 = New Global.System.Data.DataColumn("CU8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU8)
            Me.columnCU9 = New Global.System.Data.DataColumn("CU9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU9)
            Me.columnCU10 = New Global.System.Data.DataColumn("CU10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU10)
            Me.columnCU11 = New Global.System.Data.DataColumn("CU11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU11)
            Me.columnCU12 = New Global.System.Data.DataColumn("CU12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCU12)
            Me.columnS1 = New Global.System.Data.DataColumn("S1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1)
            Me.columnS2 = New Global.System.Data.DataColumn("S2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2)
            Me.columnS3 = New Global.System.Data.DataColumn("S3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3)
            Me.columnS4 = New Global.System.Data.DataColumn("S4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4)
            Me.columnS5 = New Global.System.Data.DataColumn("S5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5)
            Me.columnS6 = New Global.System.Data.DataColumn("S6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6)
            Me.columnS7 = New Global.System.Data.DataColumn("S7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7)
            Me.columnS8 = New Global.System.Data.DataColumn("S8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8)
            Me.columnS9 = New Global.System.Data.DataColumn("S9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9)
            Me.columnS10 = New Global.System.Data.DataColumn("S10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10)
            Me.columnS11 = New Global.System.Data.DataColumn("S11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11)
            Me.columnS12 = New Global.System.Data.DataColumn("S12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS12)
            Me._columnPROC_CODE = New Global.System.Data.DataColumn("PROC-CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPROC_CODE.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_PROC_CODE")
            Me._columnPROC_CODE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_PROC_CODEColumn")
            Me._columnPROC_CODE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPROC_CODE")
            Me._columnPROC_CODE.ExtendedProperties.Add("Generator_UserColumnName", "PROC-CODE")
            MyBase.Columns.Add(Me._columnPROC_CODE)
            Me.columnProcess = New Global.System.Data.DataColumn("Process", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcess)
            Me.columnProcess_Contractor = New Global.System.Data.DataColumn("Process Contractor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnProcess_Contractor.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Process_Contractor")
            Me.columnProcess_Contractor.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Process_ContractorColumn")
            Me.columnProcess_Contractor.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnProcess_Contractor")
            Me.columnProcess_Contractor.ExtendedProperties.Add("Generator_UserColumnName", "Process Contractor")
            MyBase.Columns.Add(Me.columnProcess_Contractor)
            Me.columnP_Contractor_Name = New Global.System.Data.DataColumn("P Contractor Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnP_Contractor_Name.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "P_Contractor_Name")
            Me.columnP_Contractor_Name.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "P_Contractor_NameColumn")
            Me.columnP_Contractor_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnP_Contractor_Name")
            Me.columnP_Contractor_Name.ExtendedProperties.Add("Generator_UserColumnName", "P Contractor Name")
            MyBase.Columns.Add(Me.columnP_Contractor_Name)
            Me.columnCUT_STYLE_CLR.ReadOnly = true
            Me.columnCUT_STYLE_CLR.MaxLength = 18
            Me.columnCut_Number.AllowDBNull = false
            Me.columnCut_Number.MaxLength = 6
            Me.columnReference_Number.ReadOnly = true
            Me.columnReference_Number.MaxLength = 6
            Me.columnStyle.AllowDBNull = false
            Me.columnStyle.MaxLength = 8
            Me.columnColor.ReadOnly = true
            Me.columnColor.MaxLength = 4
            Me.columnStyle_Description.MaxLength = 30
            Me.columnMarker.ReadOnly = true
            Me.columnMarker.MaxLength = 8
            Me.columnTotal_Cut.ReadOnly = true
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnContractor.ReadOnly = true
            Me.columnContractor.MaxLength = 6
            Me.columnName.ReadOnly = true
            Me.columnName.MaxLength = 30
            Me.columnMaterial_ID.MaxLength = 12
            Me.columnLocation.MaxLength = 2
            Me.columnXref.ReadOnly = true
            Me.columnXref.MaxLength = 8
            Me.columnYield.ReadOnly = true
            Me.columnProjected_Date.ReadOnly = true
            Me.columnCut_Date.ReadOnly = true
            Me.columnInProcess_Date.ReadOnly = true
            Me.columnOriginal_Complete_Date.ReadOnly = true
            Me.columnComplete_Date.ReadOnly = true
            Me.columnYEARMONTH.ReadOnly = true
            Me.columnYEARMONTH.MaxLength = 6
            Me.columnCU1.AllowDBNull = false
            Me.columnCU2.AllowDBNull = false
            Me.columnCU3.AllowDBNull = false
            Me.columnCU4.AllowDBNull = false
            Me.columnCU5.AllowDBNull = false
            Me.columnCU6.AllowDBNull = false
            Me.columnCU7.AllowDBNull = false
            Me.columnCU8.AllowDBNull = false
            Me.columnCU9.AllowDBNull = false
            Me.columnCU10.AllowDBNull = false
            Me.columnCU11.AllowDBNull = false
            Me.columnCU12.AllowDBNull = false
            Me.columnS1.MaxLength = 4
            Me.columnS2.MaxLength = 4
            Me.columnS3.MaxLength = 4
            Me.columnS4.MaxLength = 4
            Me.columnS5.MaxLength = 4
            Me.columnS6.MaxLength = 4
            Me.columnS7.MaxLength = 4
            Me.columnS8.MaxLength = 4
            Me.columnS9.MaxLength = 4
            Me.columnS10.MaxLength = 4
            Me.columnS11.MaxLength = 4
            Me.columnS12.MaxLength = 4
            Me._columnPROC_CODE.ReadOnly = true
            Me._columnPROC_CODE.MaxLength = 2
            Me.columnProcess.ReadOnly = true
            Me.columnProcess.MaxLength = 10
            Me.columnProcess_Contractor.ReadOnly = true
            Me.columnProcess_Contractor.MaxLength = 6
            Me.columnP_Contractor_Name.ReadOnly = true
            Me.columnP_Contractor_Name.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetProductionRow() As GetProductionRow
            Return CType(Me.NewRow,GetProductionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetProductionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetProductionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetProductionRowChanged(Me, New GetProductionRowChangeEvent(CType(e.Row,GetProductionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetProductionRowChanging(Me, New GetProductionRowChangeEvent(CType(e.Row,GetProductionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetProductionRowDeleted(Me, New GetProductionRowChangeEvent(CType(e.Row,GetProductionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetProductionRowDeleting(Me, New GetProductionRowChangeEvent(CType(e.Row,GetProductionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetProductionRow(ByVal row As GetProductionRow)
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
            attribute2.FixedValue = "GetProductionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProductsViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProduct_ID As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnSketch As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnSeason As Global.System.Data.DataColumn
        
        Private columnDivision As Global.System.Data.DataColumn
        
        Private columnGroup As Global.System.Data.DataColumn
        
        Private columnDescr__One As Global.System.Data.DataColumn
        
        Private columnDescr__Two As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnOut_Of_Stock As Global.System.Data.DataColumn
        
        Private columnAvailable_Date As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnSize_ID As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProductsView"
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
        Public ReadOnly Property Product_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SketchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSketch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descr__OneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr__One
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Descr__TwoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescr__Two
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Out_Of_StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut_Of_Stock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Available_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvailable_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_ID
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Event ProductsViewRowChanging As ProductsViewRowChangeEventHandler
        
        Public Event ProductsViewRowChanged As ProductsViewRowChangeEventHandler
        
        Public Event ProductsViewRowDeleting As ProductsViewRowChangeEventHandler
        
        Public Event ProductsViewRowDeleted As ProductsViewRowChangeEventHandler
        
    End Class
    
End Class
