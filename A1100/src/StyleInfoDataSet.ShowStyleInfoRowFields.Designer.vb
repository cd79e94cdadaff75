Option Strict Off
Option Explicit On

Partial Public Class StyleInfoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShowStyleInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RETURNS() As Integer
            Get
                Return CType(Me(Me.tableShowStyleInfo.RETURNSColumn),Integer)
            End Get
            Set
                Me(Me.tableShowStyleInfo.RETURNSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FILLER20() As String
            Get
                Return CType(Me(Me.tableShowStyleInfo.FILLER20Column),String)
            End Get
            Set
                Me(Me.tableShowStyleInfo.FILLER20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _RECORD_LOC() As Long
            Get
                Return CType(Me(Me.tableShowStyleInfo._RECORD_LOCColumn),Long)
            End Get
            Set
                Me(Me.tableShowStyleInfo._RECORD_LOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKETCH() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.SKETCHColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SKETCH' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.SKETCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PICTURE() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.PICTUREColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PICTURE' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.PICTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Units() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.UnitsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOLLARS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.DOLLARSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOLLARS' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.DOLLARSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 1' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 2' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 3' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 4' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 5' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 6' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 7' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 8' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 9' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 10' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 11' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.Size_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size 12' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.Size_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIZES() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.SIZESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZES' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.SIZESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalWIP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.TotalWIPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalWIP' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.TotalWIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaterialSelf() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.MaterialSelfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaterialSelf' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.MaterialSelfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.COLORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLOR' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.COLORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.ColorDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorDescription' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.ColorDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP1' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP2' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP3' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP4' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP5' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP6' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP7' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP8' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP9' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP10' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP11' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WIP12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.WIP12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIP12' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.WIP12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O1' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O2' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O3' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O4' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O5' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O6' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O7' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O8' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O9' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property O10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShowStyleInfo.O10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O10' in table 'ShowStyleInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShowStyleInfo.O10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
