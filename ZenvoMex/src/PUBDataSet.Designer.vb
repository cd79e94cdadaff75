Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PUBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class PUBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableUsers As UsersDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PUBDataSet = CType(MyBase.Clone,PUBDataSet)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PUBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PUBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Dim column As Global.System.Data.DataColumn
            column = MyBase.Columns.Add("UserID", GetType(Integer))
            column.AllowDBNull = false
            column.AutoIncrement = true
            column.AutoIncrementSeed = -1
            column.AutoIncrementStep = -1
            column.ReadOnly = true
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {column}, true))
            column = MyBase.Columns.Add("UserName", GetType(String))
            column.AllowDBNull = false
            column.MaxLength = 50
            column = MyBase.Columns.Add("UserPassword", GetType(String))
            column.AllowDBNull = false
            column.MaxLength = 50
            column = MyBase.Columns.Add("UserFullName", GetType(String))
            column.AllowDBNull = false
            column.MaxLength = 50
            column = MyBase.Columns.Add("UserEmail", GetType(String))
            column.AllowDBNull = false
            column.DefaultValue = ""
            column.MaxLength = 50
            column = MyBase.Columns.Add("IsAccountLocked", GetType(Boolean))
            column.AllowDBNull = false
            column.DefaultValue = false
            column = MyBase.Columns.Add("IsAdministrator", GetType(Boolean))
            column.AllowDBNull = false
            column.DefaultValue = false
            column = MyBase.Columns.Add("DateCreated", GetType(Date))
            column.AllowDBNull = false
            column = MyBase.Columns.Add("CurrentCompany", GetType(String))
            column.AllowDBNull = false
            column.MaxLength = 10
            column = MyBase.Columns.Add("CurrentCatalog", GetType(String))
            column.AllowDBNull = false
            column.MaxLength = 10
            column = MyBase.Columns.Add("HPSessionName", GetType(String))
            column.AllowDBNull = false
            column.DefaultValue = ""
            column.MaxLength = 10
        End Sub
        
        '''<summary>A new user's DateCreated is the time its row is made.</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub UsersDataTable_TableNewRow(ByVal sender As Object, ByVal e As Global.System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow
            e.Row("DateCreated") = Date.Now
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
