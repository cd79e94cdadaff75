Option Strict Off
Option Explicit On

Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetProductionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Process_Contractor() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Process_ContractorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Process Contractor' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Process_ContractorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_Contractor_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.P_Contractor_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P Contractor Name' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.P_Contractor_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUT_STYLE_CLRNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.CUT_STYLE_CLRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUT_STYLE_CLRNull()
            Me(Me.tableGetProduction.CUT_STYLE_CLRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReference_NumberNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Reference_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReference_NumberNull()
            Me(Me.tableGetProduction.Reference_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tableGetProduction.ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyle_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Style_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyle_DescriptionNull()
            Me(Me.tableGetProduction.Style_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.PictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureNull()
            Me(Me.tableGetProduction.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkerNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.MarkerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkerNull()
            Me(Me.tableGetProduction.MarkerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_CutNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Total_CutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_CutNull()
            Me(Me.tableGetProduction.Total_CutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractorNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.ContractorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractorNull()
            Me(Me.tableGetProduction.ContractorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableGetProduction.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterial_IDNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Material_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterial_IDNull()
            Me(Me.tableGetProduction.Material_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNull()
            Me(Me.tableGetProduction.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsXrefNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.XrefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetXrefNull()
            Me(Me.tableGetProduction.XrefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYieldNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.YieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYieldNull()
            Me(Me.tableGetProduction.YieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReqNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.ReqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReqNull()
            Me(Me.tableGetProduction.ReqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjected_DateNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Projected_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjected_DateNull()
            Me(Me.tableGetProduction.Projected_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCut_DateNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Cut_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCut_DateNull()
            Me(Me.tableGetProduction.Cut_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInProcess_DateNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.InProcess_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInProcess_DateNull()
            Me(Me.tableGetProduction.InProcess_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginal_Complete_DateNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Original_Complete_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginal_Complete_DateNull()
            Me(Me.tableGetProduction.Original_Complete_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplete_DateNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Complete_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplete_DateNull()
            Me(Me.tableGetProduction.Complete_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYEARMONTHNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.YEARMONTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYEARMONTHNull()
            Me(Me.tableGetProduction.YEARMONTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS1Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS1Null()
            Me(Me.tableGetProduction.S1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS2Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS2Null()
            Me(Me.tableGetProduction.S2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS3Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS3Null()
            Me(Me.tableGetProduction.S3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS4Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS4Null()
            Me(Me.tableGetProduction.S4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS5Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS5Null()
            Me(Me.tableGetProduction.S5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS6Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS6Null()
            Me(Me.tableGetProduction.S6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS7Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS7Null()
            Me(Me.tableGetProduction.S7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS8Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS8Null()
            Me(Me.tableGetProduction.S8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS9Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS9Null()
            Me(Me.tableGetProduction.S9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS10Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS10Null()
            Me(Me.tableGetProduction.S10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS11Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS11Null()
            Me(Me.tableGetProduction.S11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS12Null() As Boolean
            Return Me.IsNull(Me.tableGetProduction.S12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS12Null()
            Me(Me.tableGetProduction.S12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_PROC_CODENull() As Boolean
            Return Me.IsNull(Me.tableGetProduction._PROC_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_PROC_CODENull()
            Me(Me.tableGetProduction._PROC_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.ProcessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessNull()
            Me(Me.tableGetProduction.ProcessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcess_ContractorNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.Process_ContractorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcess_ContractorNull()
            Me(Me.tableGetProduction.Process_ContractorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_Contractor_NameNull() As Boolean
            Return Me.IsNull(Me.tableGetProduction.P_Contractor_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_Contractor_NameNull()
            Me(Me.tableGetProduction.P_Contractor_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProductsViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableProductsView As ProductsViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProductsView = CType(Me.Table,ProductsViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Product_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Product_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product ID' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Product_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.PictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.PictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sketch() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.SketchColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sketch' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.SketchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Season() As String
            Get
                Return CType(Me(Me.tableProductsView.SeasonColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.SeasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Division() As String
            Get
                Return CType(Me(Me.tableProductsView.DivisionColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.DivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group() As String
            Get
                Return CType(Me(Me.tableProductsView.GroupColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr__One() As String
            Get
                Return CType(Me(Me.tableProductsView.Descr__OneColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.Descr__OneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr__Two() As String
            Get
                Return CType(Me(Me.tableProductsView.Descr__TwoColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.Descr__TwoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableProductsView.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableProductsView.StatusColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Out_Of_Stock() As String
            Get
                Return CType(Me(Me.tableProductsView.Out_Of_StockColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.Out_Of_StockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Available_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Available_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Available Date' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Available_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Return CType(Me(Me.tableProductsView.CategoryColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As String
            Get
                Return CType(Me(Me.tableProductsView.TypeColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_ID() As String
            Get
                Return CType(Me(Me.tableProductsView.Size_IDColumn),String)
            End Get
            Set
                Me(Me.tableProductsView.Size_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 1' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 2' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 3' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 4' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 5' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 6' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 7' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 8' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 9' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 10' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductsView.Size_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 11' in table 'ProductsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductsView.Size_11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
