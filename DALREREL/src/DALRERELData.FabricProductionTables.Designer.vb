Option Strict Off
Option Explicit On

Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetFabricListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetFabricListRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetFabricListRowDeleted(Me, New GetFabricListRowChangeEvent(CType(e.Row,GetFabricListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetFabricListRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetFabricListRowDeleting(Me, New GetFabricListRowChangeEvent(CType(e.Row,GetFabricListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetFabricListRow(ByVal row As GetFabricListRow)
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
            attribute2.FixedValue = "GetFabricListDataTable"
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
    Partial Public Class GetProductionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCUT_STYLE_CLR As Global.System.Data.DataColumn
        
        Private columnCut_Number As Global.System.Data.DataColumn
        
        Private columnReference_Number As Global.System.Data.DataColumn
        
        Private columnStyle As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnStyle_Description As Global.System.Data.DataColumn
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnMarker As Global.System.Data.DataColumn
        
        Private columnTotal_Cut As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnContractor As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnMaterial_ID As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnXref As Global.System.Data.DataColumn
        
        Private columnYield As Global.System.Data.DataColumn
        
        Private columnReq As Global.System.Data.DataColumn
        
        Private columnProjected_Date As Global.System.Data.DataColumn
        
        Private columnCut_Date As Global.System.Data.DataColumn
        
        Private columnInProcess_Date As Global.System.Data.DataColumn
        
        Private columnOriginal_Complete_Date As Global.System.Data.DataColumn
        
        Private columnComplete_Date As Global.System.Data.DataColumn
        
        Private columnYEARMONTH As Global.System.Data.DataColumn
        
        Private columnCU1 As Global.System.Data.DataColumn
        
        Private columnCU2 As Global.System.Data.DataColumn
        
        Private columnCU3 As Global.System.Data.DataColumn
        
        Private columnCU4 As Global.System.Data.DataColumn
        
        Private columnCU5 As Global.System.Data.DataColumn
        
        Private columnCU6 As Global.System.Data.DataColumn
        
        Private columnCU7 As Global.System.Data.DataColumn
        
        Private columnCU8 As Global.System.Data.DataColumn
        
        Private columnCU9 As Global.System.Data.DataColumn
        
        Private columnCU10 As Global.System.Data.DataColumn
        
        Private columnCU11 As Global.System.Data.DataColumn
        
        Private columnCU12 As Global.System.Data.DataColumn
        
        Private columnS1 As Global.System.Data.DataColumn
        
        Private columnS2 As Global.System.Data.DataColumn
        
        Private columnS3 As Global.System.Data.DataColumn
        
        Private columnS4 As Global.System.Data.DataColumn
        
        Private columnS5 As Global.System.Data.DataColumn
        
        Private columnS6 As Global.System.Data.DataColumn
        
        Private columnS7 As Global.System.Data.DataColumn
        
        Private columnS8 As Global.System.Data.DataColumn
        
        Private columnS9 As Global.System.Data.DataColumn
        
        Private columnS10 As Global.System.Data.DataColumn
        
        Private columnS11 As Global.System.Data.DataColumn
        
        Private columnS12 As Global.System.Data.DataColumn
        
        Private _columnPROC_CODE As Global.System.Data.DataColumn
        
        Private columnProcess As Global.System.Data.DataColumn
        
        Private columnProcess_Contractor As Global.System.Data.DataColumn
        
        Private columnP_Contractor_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetProduction"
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
        Public ReadOnly Property CUT_STYLE_CLRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUT_STYLE_CLR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cut_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCut_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reference_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Style_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyle_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarkerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_CutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Cut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContractorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Material_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterial_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property XrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYield
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Projected_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjected_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cut_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCut_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InProcess_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInProcess_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Original_Complete_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginal_Complete_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Complete_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplete_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YEARMONTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYEARMONTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CU12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PROC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPROC_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Process_ContractorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcess_Contractor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_Contractor_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_Contractor_Name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetProductionRow
            Get
                Return CType(Me.Rows(index),GetProductionRow)
            End Get
        End Property
        
        Public Event GetProductionRowChanging As GetProductionRowChangeEventHandler
        
        Public Event GetProductionRowChanged As GetProductionRowChangeEventHandler
        
        Public Event GetProductionRowDeleting As GetProductionRowChangeEventHandler
        
        Public Event GetProductionRowDeleted As GetProductionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetProductionRow(ByVal row As GetProductionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetProductionRow( _
                    ByVal CUT_STYLE_CLR As String,  _
                    ByVal Cut_Number As String,  _
                    ByVal Reference_Number As String,  _
                    ByVal Style As String,  _
                    ByVal Color As String,  _
                    ByVal Style_Description As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal Marker As String,  _
                    ByVal Total_Cut As Integer,  _
                    ByVal Status As String,  _
                    ByVal Contractor As String,  _
                    ByVal Name As String,  _
                    ByVal Material_ID As String,  _
                    ByVal Location As String,  _
                    ByVal Xref As String,  _
                    ByVal Yield As Decimal,  _
                    ByVal Req As Integer,  _
                    ByVal Projected_Date As Date,  _
                    ByVal Cut_Date As Date,  _
                    ByVal InProcess_Date As Date,  _
                    ByVal Original_Complete_Date As Date,  _
                    ByVal Complete_Date As Date,  _
                    ByVal YEARMONTH As String,  _
                    ByVal CU1 As Integer,  _
                    ByVal CU2 As Integer,  _
                    ByVal CU3 As Integer,  _
                    ByVal CU4 As Integer,  _
                    ByVal CU5 As Integer,  _
                    ByVal CU6 As Integer,  _
                    ByVal CU7 As Integer,  _
                    ByVal CU8 As Integer,  _
                    ByVal CU9 As Integer,  _
                    ByVal CU10 As Integer,  _
                    ByVal CU11 As Integer,  _
                    ByVal CU12 As Integer,  _
                    ByVal S1 As String,  _
                    ByVal S2 As String,  _
                    ByVal S3 As String,  _
                    ByVal S4 As String,  _
                    ByVal S5 As String,  _
                    ByVal S6 As String,  _
                    ByVal S7 As String,  _
                    ByVal S8 As String,  _
                    ByVal S9 As String,  _
                    ByVal S10 As String,  _
                    ByVal S11 As String,  _
                    ByVal S12 As String,  _
                    ByVal _PROC_CODE As String,  _
                    ByVal Process As String,  _
                    ByVal Process_Contractor As String,  _
                    ByVal P_Contractor_Name As String) As GetProductionRow
            Dim rowGetProductionRow As GetProductionRow = CType(Me.NewRow,GetProductionRow)
            Dim columnValuesArray() As Object = New Object() {CUT_STYLE_CLR, Cut_Number, Reference_Number, Style, Color, Style_Description, Picture, Marker, Total_Cut, Status, Contractor, Name, Material_ID, Location, Xref, Yield, Req, Projected_Date, Cut_Date, InProcess_Date, Original_Complete_Date, Complete_Date, YEARMONTH, CU1, CU2, CU3, CU4, CU5, CU6, CU7, CU8, CU9, CU10, CU11, CU12, S1, S2, S3, S4, S5, S6, S7, S8, S9, S10, S11, S12, _PROC_CODE, Process, Process_Contractor, P_Contractor_Name}
            rowGetProductionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetProductionRow)
            Return rowGetProductionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetProductionDataTable = CType(MyBase.Clone,GetProductionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetProductionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUT_STYLE_CLR = MyBase.Columns("CUT_STYLE_CLR")
            Me.columnCut_Number = MyBase.Columns("Cut Number")
            Me.columnReference_Number = MyBase.Columns("Reference Number")
            Me.columnStyle = MyBase.Columns("Style")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnStyle_Description = MyBase.Columns("Style Description")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnMarker = MyBase.Columns("Marker")
            Me.columnTotal_Cut = MyBase.Columns("Total Cut")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnContractor = MyBase.Columns("Contractor")
            Me.columnName = MyBase.Columns("Name")
            Me.columnMaterial_ID = MyBase.Columns("Material ID")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnXref = MyBase.Columns("Xref")
            Me.columnYield = MyBase.Columns("Yield")
            Me.columnReq = MyBase.Columns("Req")
            Me.columnProjected_Date = MyBase.Columns("Projected Date")
            Me.columnCut_Date = MyBase.Columns("Cut Date")
            Me.columnInProcess_Date = MyBase.Columns("InProcess Date")
            Me.columnOriginal_Complete_Date = MyBase.Columns("Original Complete Date")
            Me.columnComplete_Date = MyBase.Columns("Complete Date")
            Me.columnYEARMONTH = MyBase.Columns("YEARMONTH")
            Me.columnCU1 = MyBase.Columns("CU1")
            Me.columnCU2 = MyBase.Columns("CU2")
            Me.columnCU3 = MyBase.Columns("CU3")
            Me.columnCU4 = MyBase.Columns("CU4")
            Me.columnCU5 = MyBase.Columns("CU5")
            Me.columnCU6 = MyBase.Columns("CU6")
            Me.columnCU7 = MyBase.Columns("CU7")
            Me.columnCU8 = MyBase.Columns("CU8")
            Me.columnCU9 = MyBase.Columns("CU9")
            Me.columnCU10 = MyBase.Columns("CU10")
            Me.columnCU11 = MyBase.Columns("CU11")
            Me.columnCU12 = MyBase.Columns("CU12")
            Me.columnS1 = MyBase.Columns("S1")
            Me.columnS2 = MyBase.Columns("S2")
            Me.columnS3 = MyBase.Columns("S3")
            Me.columnS4 = MyBase.Columns("S4")
            Me.columnS5 = MyBase.Columns("S5")
            Me.columnS6 = MyBase.Columns("S6")
            Me.columnS7 = MyBase.Columns("S7")
            Me.columnS8 = MyBase.Columns("S8")
            Me.columnS9 = MyBase.Columns("S9")
            Me.columnS10 = MyBase.Columns("S10")
            Me.columnS11 = MyBase.Columns("S11")
            Me.columnS12 = MyBase.Columns("S12")
            Me._columnPROC_CODE = MyBase.Columns("PROC-CODE")
            Me.columnProcess = MyBase.Columns("Process")
            Me.columnProcess_Contractor = MyBase.Columns("Process Contractor")
            Me.columnP_Contractor_Name = MyBase.Columns("P Contractor Name")
        End Sub
        
    End Class
    
End Class
