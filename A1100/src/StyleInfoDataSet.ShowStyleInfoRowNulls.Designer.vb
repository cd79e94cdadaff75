Partial Public Class StyleInfoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShowStyleInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O11' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O12' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalOrders() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.TotalOrdersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalOrders' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.TotalOrdersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeasonNameNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.SeasonNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeasonNameNull()
            Me(Me.tableShowStyleInfo.SeasonNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDivisionNameNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.DivisionNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDivisionNameNull()
            Me(Me.tableShowStyleInfo.DivisionNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableShowStyleInfo.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostNull()
            Me(Me.tableShowStyleInfo.CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.GroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupNameNull()
            Me(Me.tableShowStyleInfo.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableShowStyleInfo.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKETCHNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.SKETCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKETCHNull()
            Me(Me.tableShowStyleInfo.SKETCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPICTURENull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.PICTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPICTURENull()
            Me(Me.tableShowStyleInfo.PICTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTESNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTESNull()
            Me(Me.tableShowStyleInfo.NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitsNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.UnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitsNull()
            Me(Me.tableShowStyleInfo.UnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOLLARSNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.DOLLARSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOLLARSNull()
            Me(Me.tableShowStyleInfo.DOLLARSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_1Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_1Null()
            Me(Me.tableShowStyleInfo.Size_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_2Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_2Null()
            Me(Me.tableShowStyleInfo.Size_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_3Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_3Null()
            Me(Me.tableShowStyleInfo.Size_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_4Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_4Null()
            Me(Me.tableShowStyleInfo.Size_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_5Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_5Null()
            Me(Me.tableShowStyleInfo.Size_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_6Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_6Null()
            Me(Me.tableShowStyleInfo.Size_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_7Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_7Null()
            Me(Me.tableShowStyleInfo.Size_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_8Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_8Null()
            Me(Me.tableShowStyleInfo.Size_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_9Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_9Null()
            Me(Me.tableShowStyleInfo.Size_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_10Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_10Null()
            Me(Me.tableShowStyleInfo.Size_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_11Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_11Null()
            Me(Me.tableShowStyleInfo.Size_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize_12Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.Size_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize_12Null()
            Me(Me.tableShowStyleInfo.Size_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIZESNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.SIZESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIZESNull()
            Me(Me.tableShowStyleInfo.SIZESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalWIPNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.TotalWIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalWIPNull()
            Me(Me.tableShowStyleInfo.TotalWIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialSelfNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.MaterialSelfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialSelfNull()
            Me(Me.tableShowStyleInfo.MaterialSelfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLORNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.COLORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLORNull()
            Me(Me.tableShowStyleInfo.COLORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.ColorDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorDescriptionNull()
            Me(Me.tableShowStyleInfo.ColorDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP1Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP1Null()
            Me(Me.tableShowStyleInfo.WIP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP2Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP2Null()
            Me(Me.tableShowStyleInfo.WIP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP3Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP3Null()
            Me(Me.tableShowStyleInfo.WIP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP4Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP4Null()
            Me(Me.tableShowStyleInfo.WIP4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP5Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP5Null()
            Me(Me.tableShowStyleInfo.WIP5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP6Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP6Null()
            Me(Me.tableShowStyleInfo.WIP6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP7Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP7Null()
            Me(Me.tableShowStyleInfo.WIP7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP8Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP8Null()
            Me(Me.tableShowStyleInfo.WIP8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP9Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP9Null()
            Me(Me.tableShowStyleInfo.WIP9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP10Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP10Null()
            Me(Me.tableShowStyleInfo.WIP10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP11Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP11Null()
            Me(Me.tableShowStyleInfo.WIP11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWIP12Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.WIP12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWIP12Null()
            Me(Me.tableShowStyleInfo.WIP12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO1Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO1Null()
            Me(Me.tableShowStyleInfo.O1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO2Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO2Null()
            Me(Me.tableShowStyleInfo.O2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO3Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO3Null()
            Me(Me.tableShowStyleInfo.O3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO4Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO4Null()
            Me(Me.tableShowStyleInfo.O4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO5Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO5Null()
            Me(Me.tableShowStyleInfo.O5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO6Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO6Null()
            Me(Me.tableShowStyleInfo.O6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO7Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO7Null()
            Me(Me.tableShowStyleInfo.O7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO8Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO8Null()
            Me(Me.tableShowStyleInfo.O8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO9Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO9Null()
            Me(Me.tableShowStyleInfo.O9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO10Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO10Null()
            Me(Me.tableShowStyleInfo.O10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO11Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO11Null()
            Me(Me.tableShowStyleInfo.O11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsO12Null() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.O12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetO12Null()
            Me(Me.tableShowStyleInfo.O12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalOrdersNull() As Boolean
            Return Me.IsNull(Me.tableShowStyleInfo.TotalOrdersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalOrdersNull()
            Me(Me.tableShowStyleInfo.TotalOrdersColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShowStyleInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ShowStyleInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ShowStyleInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ShowStyleInfoRow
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
    
    Public Delegate Sub ShowStyleInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As ShowStyleInfoRowChangeEvent)
End Class
