Option Strict Off
Option Explicit On

Namespace StyleInfoDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ShowStyleInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ShowStyleInfo"
            tableMapping.ColumnMappings.Add("HOUSE", "HOUSE")
            tableMapping.ColumnMappings.Add("STYLE/CLR", "STYLE/CLR")
            tableMapping.ColumnMappings.Add("TP", "TP")
            tableMapping.ColumnMappings.Add("DESCR-1", "DESCR-1")
            tableMapping.ColumnMappings.Add("DESCR-2", "DESCR-2")
            tableMapping.ColumnMappings.Add("LONG-DESCR", "LONG-DESCR")
            tableMapping.ColumnMappings.Add("NRMA-COLOR", "NRMA-COLOR")
            tableMapping.ColumnMappings.Add("SEASON", "SEASON")
            tableMapping.ColumnMappings.Add("SeasonName", "SeasonName")
            tableMapping.ColumnMappings.Add("DIVISION", "DIVISION")
            tableMapping.ColumnMappings.Add("DivisionName", "DivisionName")
            tableMapping.ColumnMappings.Add("COOR-GRP", "COOR-GRP")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("Cost", "Cost")
            tableMapping.ColumnMappings.Add("PROJ-SALES", "PROJ-SALES")
            tableMapping.ColumnMappings.Add("CATEGORY", "CATEGORY")
            tableMapping.ColumnMappings.Add("INV1", "INV1")
            tableMapping.ColumnMappings.Add("INV2", "INV2")
            tableMapping.ColumnMappings.Add("INV3", "INV3")
            tableMapping.ColumnMappings.Add("INV4", "INV4")
            tableMapping.ColumnMappings.Add("INV5", "INV5")
            tableMapping.ColumnMappings.Add("INV6", "INV6")
            tableMapping.ColumnMappings.Add("INV7", "INV7")
            tableMapping.ColumnMappings.Add("INV8", "INV8")
            tableMapping.ColumnMappings.Add("INV9", "INV9")
            tableMapping.ColumnMappings.Add("INV10", "INV10")
            tableMapping.ColumnMappings.Add("INV11", "INV11")
            tableMapping.ColumnMappings.Add("INV12", "INV12")
            tableMapping.ColumnMappings.Add("CURR-ORDERS", "CURR-ORDERS")
            tableMapping.ColumnMappings.Add("GROUP", "GROUP")
            tableMapping.ColumnMappings.Add("GroupName", "GroupName")
            tableMapping.ColumnMappings.Add("CURR-CUTS", "CURR-CUTS")
            tableMapping.ColumnMappings.Add("COST-ACTUAL", "COST-ACTUAL")
            tableMapping.ColumnMappings.Add("STATUS", "STATUS")
            tableMapping.ColumnMappings.Add("STYLE", "STYLE")
            tableMapping.ColumnMappings.Add("PLAN-CUT", "PLAN-CUT")
            tableMapping.ColumnMappings.Add("SIZE-SCALE", "SIZE-SCALE")
            tableMapping.ColumnMappings.Add("PRICE-1", "PRICE-1")
            tableMapping.ColumnMappings.Add("LABOR-COST", "LABOR-COST")
            tableMapping.ColumnMappings.Add("PROJ-SCALE", "PROJ-SCALE")
            tableMapping.ColumnMappings.Add("PROJ-UNITS", "PROJ-UNITS")
            tableMapping.ColumnMappings.Add("HOLD-FROM-ALLOC", "HOLD-FROM-ALLOC")
            tableMapping.ColumnMappings.Add("OUT-OF-STOCK", "OUT-OF-STOCK")
            tableMapping.ColumnMappings.Add("VALID-SIZES", "VALID-SIZES")
            tableMapping.ColumnMappings.Add("KEY-SIZES", "KEY-SIZES")
            tableMapping.ColumnMappings.Add("NEXT-DATE-AVAIL", "NEXT-DATE-AVAIL")
            tableMapping.ColumnMappings.Add("Weight", "Weight")
            tableMapping.ColumnMappings.Add("COMM-RATE", "COMM-RATE")
            tableMapping.ColumnMappings.Add("ACCUM-CUTS", "ACCUM-CUTS")
            tableMapping.ColumnMappings.Add("ACCUM-ORDS", "ACCUM-ORDS")
            tableMapping.ColumnMappings.Add("INV-QTY", "INV-QTY")
            tableMapping.ColumnMappings.Add("RESTART-FLAG", "RESTART-FLAG")
            tableMapping.ColumnMappings.Add("CODE", "CODE")
            tableMapping.ColumnMappings.Add("ORIG-QTY", "ORIG-QTY")
            tableMapping.ColumnMappings.Add("CONTR-NO", "CONTR-NO")
            tableMapping.ColumnMappings.Add("OVERSELL-PCT", "OVERSELL-PCT")
            tableMapping.ColumnMappings.Add("LEAD-TIME", "LEAD-TIME")
            tableMapping.ColumnMappings.Add("IMPORT-FLAG", "IMPORT-FLAG")
            tableMapping.ColumnMappings.Add("STYLE-GRP", "STYLE-GRP")
            tableMapping.ColumnMappings.Add("COMM-CODE", "COMM-CODE")
            tableMapping.ColumnMappings.Add("WIP-TRACK-FLAG", "WIP-TRACK-FLAG")
            tableMapping.ColumnMappings.Add("ACCUM-RCTS", "ACCUM-RCTS")
            tableMapping.ColumnMappings.Add("SPEC-PRICE", "SPEC-PRICE")
            tableMapping.ColumnMappings.Add("FAB-COST", "FAB-COST")
            tableMapping.ColumnMappings.Add("CURR-SHIPPED", "CURR-SHIPPED")
            tableMapping.ColumnMappings.Add("RETURNS", "RETURNS")
            tableMapping.ColumnMappings.Add("FILLER20", "FILLER20")
            tableMapping.ColumnMappings.Add("RECORD-LOC", "RECORD-LOC")
            tableMapping.ColumnMappings.Add("SKETCH", "SKETCH")
            tableMapping.ColumnMappings.Add("PICTURE", "PICTURE")
            tableMapping.ColumnMappings.Add("NOTES", "NOTES")
            tableMapping.ColumnMappings.Add("Units", "Units")
            tableMapping.ColumnMappings.Add("DOLLARS", "DOLLARS")
            tableMapping.ColumnMappings.Add("Size 1", "Size 1")
            tableMapping.ColumnMappings.Add("Size 2", "Size 2")
            tableMapping.ColumnMappings.Add("Size 3", "Size 3")
            tableMapping.ColumnMappings.Add("Size 4", "Size 4")
            tableMapping.ColumnMappings.Add("Size 5", "Size 5")
            tableMapping.ColumnMappings.Add("Size 6", "Size 6")
            tableMapping.ColumnMappings.Add("Size 7", "Size 7")
            tableMapping.ColumnMappings.Add("Size 8", "Size 8")
            tableMapping.ColumnMappings.Add("Size 9", "Size 9")
            tableMapping.ColumnMappings.Add("Size 10", "Size 10")
            tableMapping.ColumnMappings.Add("Size 11", "Size 11")
            tableMapping.ColumnMappings.Add("Size 12", "Size 12")
            tableMapping.ColumnMappings.Add("SIZES", "SIZES")
            tableMapping.ColumnMappings.Add("TotalWIP", "TotalWIP")
            tableMapping.ColumnMappings.Add("MaterialSelf", "MaterialSelf")
            tableMapping.ColumnMappings.Add("COLOR", "COLOR")
            tableMapping.ColumnMappings.Add("ColorDescription", "ColorDescription")
            tableMapping.ColumnMappings.Add("WIP1", "WIP1")
            tableMapping.ColumnMappings.Add("WIP2", "WIP2")
            tableMapping.ColumnMappings.Add("WIP3", "WIP3")
            tableMapping.ColumnMappings.Add("WIP4", "WIP4")
            tableMapping.ColumnMappings.Add("WIP5", "WIP5")
            tableMapping.ColumnMappings.Add("WIP6", "WIP6")
            tableMapping.ColumnMappings.Add("WIP7", "WIP7")
            tableMapping.ColumnMappings.Add("WIP8", "WIP8")
            tableMapping.ColumnMappings.Add("WIP9", "WIP9")
            tableMapping.ColumnMappings.Add("WIP10", "WIP10")
            tableMapping.ColumnMappings.Add("WIP11", "WIP11")
            tableMapping.ColumnMappings.Add("WIP12", "WIP12")
            tableMapping.ColumnMappings.Add("O1", "O1")
            tableMapping.ColumnMappings.Add("O2", "O2")
            tableMapping.ColumnMappings.Add("O3", "O3")
            tableMapping.ColumnMappings.Add("O4", "O4")
            tableMapping.ColumnMappings.Add("O5", "O5")
            tableMapping.ColumnMappings.Add("O6", "O6")
            tableMapping.ColumnMappings.Add("O7", "O7")
            tableMapping.ColumnMappings.Add("O8", "O8")
            tableMapping.ColumnMappings.Add("O9", "O9")
            tableMapping.ColumnMappings.Add("O10", "O10")
            tableMapping.ColumnMappings.Add("O11", "O11")
            tableMapping.ColumnMappings.Add("O12", "O12")
            tableMapping.ColumnMappings.Add("TotalOrders", "TotalOrders")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = "Data Source=dbhost.example;Initial Catalog=HS61;Integrated Security=True;User ID=sa;"& _ 
                "Encrypt=False;Packet Size=4096;Workstation ID=dbhost.example"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.ShowStyleInfo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StyleClr", Global.System.Data.SqlDbType.Char, 12, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As StyleInfoDataSet.ShowStyleInfoDataTable, ByVal StyleClr As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (StyleClr Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StyleClr,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal StyleClr As String) As StyleInfoDataSet.ShowStyleInfoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (StyleClr Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StyleClr,String)
            End If
            Dim dataTable As StyleInfoDataSet.ShowStyleInfoDataTable = New StyleInfoDataSet.ShowStyleInfoDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
