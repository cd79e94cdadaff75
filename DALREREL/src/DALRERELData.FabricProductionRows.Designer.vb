Partial Public Class DALRERELData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetFabricListRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tableGetFabricList.ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.PictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureNull()
            Me(Me.tableGetFabricList.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableGetFabricList.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColor_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.Color_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColor_DescriptionNull()
            Me(Me.tableGetFabricList.Color_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLong_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.Long_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLong_DescriptionNull()
            Me(Me.tableGetFabricList.Long_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContent_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.Content_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContent_DescriptionNull()
            Me(Me.tableGetFabricList.Content_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigin_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.Origin_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigin_DescriptionNull()
            Me(Me.tableGetFabricList.Origin_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupplierNull() As Boolean
            Return Me.IsNull(Me.tableGetFabricList.SupplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupplierNull()
            Me(Me.tableGetFabricList.SupplierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GetProductionRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetProduction As GetProductionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetProduction = CType(Me.Table,GetProductionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUT_STYLE_CLR() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.CUT_STYLE_CLRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUT_STYLE_CLR' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.CUT_STYLE_CLRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cut_Number() As String
            Get
                Return CType(Me(Me.tableGetProduction.Cut_NumberColumn),String)
            End Get
            Set
                Me(Me.tableGetProduction.Cut_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Reference_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference Number' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Reference_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Style() As String
            Get
                Return CType(Me(Me.tableGetProduction.StyleColumn),String)
            End Get
            Set
                Me(Me.tableGetProduction.StyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Style_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Style_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Style Description' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Style_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.PictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.PictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.MarkerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marker' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.MarkerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Cut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Total_CutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Cut' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Total_CutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableGetProduction.StatusColumn),String)
            End Get
            Set
                Me(Me.tableGetProduction.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contractor() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.ContractorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contractor' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.ContractorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Material_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Material_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Material ID' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Material_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Xref() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.XrefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Xref' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.XrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yield() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.YieldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yield' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.YieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Req() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.ReqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Req' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.ReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Projected_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Projected_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Projected Date' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Projected_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cut_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Cut_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cut Date' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Cut_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InProcess_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.InProcess_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InProcess Date' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.InProcess_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Original_Complete_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Original_Complete_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Original Complete Date' in table 'GetProduction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Original_Complete_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Complete_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.Complete_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Complete Date' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.Complete_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YEARMONTH() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.YEARMONTHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YEARMONTH' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.YEARMONTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU1() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU1Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU2() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU2Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU3() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU3Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU4() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU4Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU5() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU5Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU6() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU6Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU7() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU7Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU8() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU8Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU9() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU9Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU10() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU10Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU11() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU11Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CU12() As Integer
            Get
                Return CType(Me(Me.tableGetProduction.CU12Column),Integer)
            End Get
            Set
                Me(Me.tableGetProduction.CU12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S1' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S2' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S3' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S4' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S5' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S6' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S7() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S7' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S8() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S8' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S9() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S9' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S10() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S10' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S11() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S11' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S12() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.S12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S12' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.S12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PROC_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction._PROC_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROC-CODE' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction._PROC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Process() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProduction.ProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Process' in table 'GetProduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProduction.ProcessColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
