Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.SqlClient

Namespace PUBDataSetCompaniesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CompanyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As SqlDataAdapter
        
        Private _connection As SqlConnection
        
        Private _commandCollection() As SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As SqlConnection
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
                        CType(Me.CommandCollection(i),SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As SqlCommand()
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
            Me._adapter = New SqlDataAdapter
            Me._adapter.DeleteCommand = New SqlCommand("DELETE FROM [dbo].[Company] WHERE (([Account] = @Original_Account))", Me.Connection)
            With Me._adapter.DeleteCommand.Parameters
                .Add("@Original_Account", SqlDbType.VarChar, 0, "Account").SourceVersion = DataRowVersion.Original
            End With
            Me._adapter.InsertCommand = New SqlCommand("INSERT INTO [dbo].[Company] ([Account], [Company Name], [Address1], [address2], "& _ 
                "[CITY], [STATE], [ZIP], [PHONE], [FAX], [EMAIL], [WEBSITE], [LOGO], [HPAddress],"& _ 
                " [HPUser], [HPUserPassword], [HPAccount], [HPAccountPassword], [HPGroup], [HPGro"& _ 
                "upPassword], [HPFtpUser], [HPFtpPassword], [HPODBCType]) VALUES (@Account, @Comp"& _ 
                "any_Name, @Address1, @address2, @CITY, @STATE, @ZIP, @PHONE, @FAX, @EMAIL, @WEBS"& _ 
                "ITE, @LOGO, @HPAddress, @HPUser, @HPUserPassword, @HPAccount, @HPAccountPassword"& _ 
                ", @HPGroup, @HPGroupPassword, @HPFtpUser, @HPFtpPassword, @HPODBCType)", Me.Connection)
            With Me._adapter.InsertCommand.Parameters
                .Add("@Account", SqlDbType.VarChar, 0, "Account")
                .Add("@Company_Name", SqlDbType.VarChar, 0, "Company Name")
                .Add("@Address1", SqlDbType.VarChar, 0, "Address1")
                .Add("@address2", SqlDbType.VarChar, 0, "address2")
                .Add("@CITY", SqlDbType.VarChar, 0, "CITY")
                .Add("@STATE", SqlDbType.VarChar, 0, "STATE")
                .Add("@ZIP", SqlDbType.VarChar, 0, "ZIP")
                .Add("@PHONE", SqlDbType.VarChar, 0, "PHONE")
                .Add("@FAX", SqlDbType.VarChar, 0, "FAX")
                .Add("@EMAIL", SqlDbType.VarChar, 0, "EMAIL")
                .Add("@WEBSITE", SqlDbType.VarChar, 0, "WEBSITE")
                .Add("@LOGO", SqlDbType.VarBinary, 0, "LOGO")
                .Add("@HPAddress", SqlDbType.VarChar, 0, "HPAddress")
                .Add("@HPUser", SqlDbType.VarChar, 0, "HPUser")
                .Add("@HPUserPassword", SqlDbType.VarChar, 0, "HPUserPassword")
                .Add("@HPAccount", SqlDbType.VarChar, 0, "HPAccount")
                .Add("@HPAccountPassword", SqlDbType.VarChar, 0, "HPAccountPassword")
                .Add("@HPGroup", SqlDbType.VarChar, 0, "HPGroup")
                .Add("@HPGroupPassword", SqlDbType.VarChar, 0, "HPGroupPassword")
                .Add("@HPFtpUser", SqlDbType.VarChar, 0, "HPFtpUser")
                .Add("@HPFtpPassword", SqlDbType.VarChar, 0, "HPFtpPassword")
                .Add("@HPODBCType", SqlDbType.VarChar, 0, "HPODBCType")
            End With
            Me._adapter.UpdateCommand = New SqlCommand("UPDATE [dbo].[Company] SET [Account] = @Account, [Company Name] = @Company_Name,"& _ 
                " [Address1] = @Address1, [address2] = @address2, [CITY] = @CITY, [STATE] = @STAT"& _ 
                "E, [ZIP] = @ZIP, [PHONE] = @PHONE, [FAX] = @FAX, [EMAIL] = @EMAIL, [WEBSITE] = @"& _ 
                "WEBSITE, [LOGO] = @LOGO, [HPAddress] = @HPAddress, [HPUser] = @HPUser, [HPUserPa"& _ 
                "ssword] = @HPUserPassword, [HPAccount] = @HPAccount, [HPAccountPassword] = @HPAc"& _ 
                "countPassword, [HPGroup] = @HPGroup, [HPGroupPassword] = @HPGroupPassword, [HPFt"& _ 
                "pUser] = @HPFtpUser, [HPFtpPassword] = @HPFtpPassword, [HPODBCType] = @HPODBCTyp"& _ 
                "e WHERE (([Account] = @Original_Account))", Me.Connection)
            With Me._adapter.UpdateCommand.Parameters
                .Add("@Account", SqlDbType.VarChar, 0, "Account")
                .Add("@Company_Name", SqlDbType.VarChar, 0, "Company Name")
                .Add("@Address1", SqlDbType.VarChar, 0, "Address1")
                .Add("@address2", SqlDbType.VarChar, 0, "address2")
                .Add("@CITY", SqlDbType.VarChar, 0, "CITY")
                .Add("@STATE", SqlDbType.VarChar, 0, "STATE")
                .Add("@ZIP", SqlDbType.VarChar, 0, "ZIP")
                .Add("@PHONE", SqlDbType.VarChar, 0, "PHONE")
                .Add("@FAX", SqlDbType.VarChar, 0, "FAX")
                .Add("@EMAIL", SqlDbType.VarChar, 0, "EMAIL")
                .Add("@WEBSITE", SqlDbType.VarChar, 0, "WEBSITE")
                .Add("@LOGO", SqlDbType.VarBinary, 0, "LOGO")
                .Add("@HPAddress", SqlDbType.VarChar, 0, "HPAddress")
                .Add("@HPUser", SqlDbType.VarChar, 0, "HPUser")
                .Add("@HPUserPassword", SqlDbType.VarChar, 0, "HPUserPassword")
                .Add("@HPAccount", SqlDbType.VarChar, 0, "HPAccount")
                .Add("@HPAccountPassword", SqlDbType.VarChar, 0, "HPAccountPassword")
                .Add("@HPGroup", SqlDbType.VarChar, 0, "HPGroup")
                .Add("@HPGroupPassword", SqlDbType.VarChar, 0, "HPGroupPassword")
                .Add("@HPFtpUser", SqlDbType.VarChar, 0, "HPFtpUser")
                .Add("@HPFtpPassword", SqlDbType.VarChar, 0, "HPFtpPassword")
                .Add("@HPODBCType", SqlDbType.VarChar, 0, "HPODBCType")
                .Add("@Original_Account", SqlDbType.VarChar, 0, "Account").SourceVersion = DataRowVersion.Original
            End With
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New SqlConnection
            Me._connection.ConnectionString = Global.ZenvoMex.My.MySettings.Default.PUBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqlCommand(0) {}
            Me._commandCollection(0) = New SqlCommand("SELECT Account, [Company Name], Address1, address2, CITY, STATE, ZIP, PHONE, FAX"& _ 
                ", EMAIL, WEBSITE, LOGO, HPAddress, HPUser, HPUserPassword, HPAccount, HPAccountP"& _ 
                "assword, HPGroup, HPGroupPassword, HPFtpUser, HPFtpPassword, HPODBCType FROM dbo"& _ 
                ".Company", Me.Connection)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PUBDataSetCompanies.CompanyDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PUBDataSetCompanies.CompanyDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
