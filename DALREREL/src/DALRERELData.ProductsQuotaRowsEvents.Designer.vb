Option Strict Off
Option Explicit On

Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductsViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 12' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProduct_IDNull() As Boolean
            Return Me.IsNull(Me.tableProductsView.Product_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProduct_IDNull()
            Me(Me.tableProductsView.Product_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableProductsView.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tableProductsView.ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableProductsView.PictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureNull()
            Me(Me.tableProductsView.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSketchNull() As Boolean
            Return Me.IsNull(Me.tableProductsView.SketchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSketchNull()
            Me(Me.tableProductsView.SketchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableProductsView.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableProductsView.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvailable_DateNull() As Boolean
            Return Me.IsNull(Me.tableProductsView.Available_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvailable_DateNull()
            Me(Me.tableProductsView.Available_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_1Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_1Null()
            Me(Me.tableProductsView.Size_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_2Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_2Null()
            Me(Me.tableProductsView.Size_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_3Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_3Null()
            Me(Me.tableProductsView.Size_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_4Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_4Null()
            Me(Me.tableProductsView.Size_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_5Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_5Null()
            Me(Me.tableProductsView.Size_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_6Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_6Null()
            Me(Me.tableProductsView.Size_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_7Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_7Null()
            Me(Me.tableProductsView.Size_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_8Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_8Null()
            Me(Me.tableProductsView.Size_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_9Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_9Null()
            Me(Me.tableProductsView.Size_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_10Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_10Null()
            Me(Me.tableProductsView.Size_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_11Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_11Null()
            Me(Me.tableProductsView.Size_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_12Null() As Boolean
            Return Me.IsNull(Me.tableProductsView.Size_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_12Null()
            Me(Me.tableProductsView.Size_12Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DALREREL_Import_QuotaGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDALREREL_Import_QuotaGroups As DALREREL_Import_QuotaGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDALREREL_Import_QuotaGroups = CType(Me.Table,DALREREL_Import_QuotaGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUOTAID() As Integer
            Get
                Return CType(Me(Me.tableDALREREL_Import_QuotaGroups.QUOTAIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDALREREL_Import_QuotaGroups.QUOTAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATERIAL_QUALITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALREREL_Import_QuotaGroups.MATERIAL_QUALITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATERIAL QUALITY' in table 'DALREREL_Import_QuotaGroups' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALREREL_Import_QuotaGroups.MATERIAL_QUALITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GARMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALREREL_Import_QuotaGroups.GARMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GARMENT' in table 'DALREREL_Import_QuotaGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALREREL_Import_QuotaGroups.GARMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDALREREL_Import_QuotaGroups.CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLASS' in table 'DALREREL_Import_QuotaGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALREREL_Import_QuotaGroups.CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDALREREL_Import_QuotaGroups.CATEGORYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY' in table 'DALREREL_Import_QuotaGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALREREL_Import_QuotaGroups.CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDALREREL_Import_QuotaGroups.RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATE' in table 'DALREREL_Import_QuotaGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDALREREL_Import_QuotaGroups.RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATERIAL_QUALITYNull() As Boolean
            Return Me.IsNull(Me.tableDALREREL_Import_QuotaGroups.MATERIAL_QUALITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATERIAL_QUALITYNull()
            Me(Me.tableDALREREL_Import_QuotaGroups.MATERIAL_QUALITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGARMENTNull() As Boolean
            Return Me.IsNull(Me.tableDALREREL_Import_QuotaGroups.GARMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGARMENTNull()
            Me(Me.tableDALREREL_Import_QuotaGroups.GARMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableDALREREL_Import_QuotaGroups.CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_CLASSNull()
            Me(Me.tableDALREREL_Import_QuotaGroups.CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNull() As Boolean
            Return Me.IsNull(Me.tableDALREREL_Import_QuotaGroups.CATEGORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNull()
            Me(Me.tableDALREREL_Import_QuotaGroups.CATEGORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRATENull() As Boolean
            Return Me.IsNull(Me.tableDALREREL_Import_QuotaGroups.RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRATENull()
            Me(Me.tableDALREREL_Import_QuotaGroups.RATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GetCustomerListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerListRow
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
    Public Class GetFabricListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFabricListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFabricListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFabricListRow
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
    Public Class GetProductionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetProductionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetProductionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetProductionRow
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
    Public Class ProductsViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProductsViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProductsViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProductsViewRow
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
    Public Class DALREREL_Import_QuotaGroupsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DALREREL_Import_QuotaGroupsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DALREREL_Import_QuotaGroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DALREREL_Import_QuotaGroupsRow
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
    
    Public Delegate Sub DALREREL_Import_QuotaGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As DALREREL_Import_QuotaGroupsRowChangeEvent)
    
    Public Delegate Sub GetCustomerListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerListRowChangeEvent)
    
    Public Delegate Sub GetFabricListRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFabricListRowChangeEvent)
    
    Public Delegate Sub GetProductionRowChangeEventHandler(ByVal sender As Object, ByVal e As GetProductionRowChangeEvent)
    
    Public Delegate Sub ProductsViewRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsViewRowChangeEvent)
End Class
