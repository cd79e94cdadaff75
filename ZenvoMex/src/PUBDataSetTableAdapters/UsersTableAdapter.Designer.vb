Option Strict Off
Option Explicit On

Namespace PUBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class UsersTableAdapter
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
            tableMapping.DataSetTable = "Users"
            tableMapping.ColumnMappings.Add("UserID", "UserID")
            tableMapping.ColumnMappings.Add("UserName", "UserName")
            tableMapping.ColumnMappings.Add("UserPassword", "UserPassword")
            tableMapping.ColumnMappings.Add("UserFullName", "UserFullName")
            tableMapping.ColumnMappings.Add("UserEmail", "UserEmail")
            tableMapping.ColumnMappings.Add("IsAccountLocked", "IsAccountLocked")
            tableMapping.ColumnMappings.Add("IsAdministrator", "IsAdministrator")
            tableMapping.ColumnMappings.Add("DateCreated", "DateCreated")
            tableMapping.ColumnMappings.Add("CurrentCompany", "CurrentCompany")
            tableMapping.ColumnMappings.Add("CurrentCatalog", "CurrentCatalog")
            tableMapping.ColumnMappings.Add("HPSessionName", "HPSessionName")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Users] WHERE (([UserID] = @Original_UserID) AND ([UserName] ="& _ 
                " @Original_UserName) AND ([UserPassword] = @Original_UserPassword) AND ([UserFul"& _ 
                "lName] = @Original_UserFullName) AND ([UserEmail] = @Original_UserEmail) AND ([I"& _ 
                "sAccountLocked] = @Original_IsAccountLocked) AND ([IsAdministrator] = @Original_"& _ 
                "IsAdministrator) AND ([DateCreated] = @Original_DateCreated) AND ([CurrentCompan"& _ 
                "y] = @Original_CurrentCompany) AND ([CurrentCatalog] = @Original_CurrentCatalog)"& _ 
                " AND ([HPSessionName] = @Original_HPSessionName))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserFullName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserFullName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserEmail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_IsAccountLocked", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAccountLocked", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_IsAdministrator", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAdministrator", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_DateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_CurrentCompany", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentCompany", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_CurrentCatalog", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentCatalog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_HPSessionName", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HPSessionName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Users] ([UserName], [UserPassword], [UserFullName], [UserEmail"& _ 
                "], [IsAccountLocked], [IsAdministrator], [DateCreated], [CurrentCompany], [Curre"& _ 
                "ntCatalog], [HPSessionName]) VALUES (@UserName, @UserPassword, @UserFullName, @U"& _ 
                "serEmail, @IsAccountLocked, @IsAdministrator, @DateCreated, @CurrentCompany, @Cu"& _ 
                "rrentCatalog, @HPSessionName);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT UserID, UserName, UserPassword, UserFullName,"& _ 
                " UserEmail, IsAccountLocked, IsAdministrator, DateCreated, CurrentCompany, Curre"& _ 
                "ntCatalog, HPSessionName FROM Users WHERE (UserID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserFullName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserFullName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserEmail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@IsAccountLocked", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAccountLocked", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@IsAdministrator", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAdministrator", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@DateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@CurrentCompany", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentCompany", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@CurrentCatalog", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentCatalog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@HPSessionName", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HPSessionName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Users] SET [UserName] = @UserName, [UserPassword] = @UserPassword, "& _ 
                "[UserFullName] = @UserFullName, [UserEmail] = @UserEmail, [IsAccountLocked] = @I"& _ 
                "sAccountLocked, [IsAdministrator] = @IsAdministrator, [DateCreated] = @DateCreat"& _ 
                "ed, [CurrentCompany] = @CurrentCompany, [CurrentCatalog] = @CurrentCatalog, [HPS"& _ 
                "essionName] = @HPSessionName WHERE (([UserID] = @Original_UserID) AND ([UserName"& _ 
                "] = @Original_UserName) AND ([UserPassword] = @Original_UserPassword) AND ([User"& _ 
                "FullName] = @Original_UserFullName) AND ([UserEmail] = @Original_UserEmail) AND "& _ 
                "([IsAccountLocked] = @Original_IsAccountLocked) AND ([IsAdministrator] = @Origin"& _ 
                "al_IsAdministrator) AND ([DateCreated] = @Original_DateCreated) AND ([CurrentCom"& _ 
                "pany] = @Original_CurrentCompany) AND ([CurrentCatalog] = @Original_CurrentCatal"& _ 
                "og) AND ([HPSessionName] = @Original_HPSessionName));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT UserID, UserNa"& _ 
                "me, UserPassword, UserFullName, UserEmail, IsAccountLocked, IsAdministrator, Dat"& _ 
                "eCreated, CurrentCompany, CurrentCatalog, HPSessionName FROM Users WHERE (UserID"& _ 
                " = @UserID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserFullName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserFullName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserEmail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@IsAccountLocked", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAccountLocked", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@IsAdministrator", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAdministrator", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@DateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@CurrentCompany", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentCompany", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@CurrentCatalog", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentCatalog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@HPSessionName", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HPSessionName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserFullName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserFullName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_UserEmail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_IsAccountLocked", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAccountLocked", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_IsAdministrator", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsAdministrator", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_DateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateCreated", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_CurrentCompany", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentCompany", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_CurrentCatalog", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentCatalog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@Original_HPSessionName", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HPSessionName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add (New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.ZenvoMex.My.MySettings.Default.PUBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT UserID, UserName, UserPassword, UserFullName, UserEmail, IsAccountLocked,"& _ 
                " IsAdministrator, DateCreated, CurrentCompany, CurrentCatalog, HPSessionName FRO"& _ 
                "M dbo.Users"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PUBDataSet.UsersDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PUBDataSet.UsersDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PUBDataSet.UsersDataTable = New PUBDataSet.UsersDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PUBDataSet.UsersDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PUBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Users")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_UserID As Integer, ByVal Original_UserName As String, ByVal Original_UserPassword As String, ByVal Original_UserFullName As String, ByVal Original_UserEmail As String, ByVal Original_IsAccountLocked As Boolean, ByVal Original_IsAdministrator As Boolean, ByVal Original_DateCreated As Date, ByVal Original_CurrentCompany As String, ByVal Original_CurrentCatalog As String, ByVal Original_HPSessionName As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_UserID,Integer)
            If (Original_UserName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserName")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_UserName,String)
            End If
            If (Original_UserPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserPassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_UserPassword,String)
            End If
            If (Original_UserFullName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserFullName")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_UserFullName,String)
            End If
            If (Original_UserEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserEmail")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_UserEmail,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_IsAccountLocked,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_IsAdministrator,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_DateCreated,Date)
            If (Original_CurrentCompany Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CurrentCompany")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CurrentCompany,String)
            End If
            If (Original_CurrentCatalog Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CurrentCatalog")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CurrentCatalog,String)
            End If
            If (Original_HPSessionName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HPSessionName")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_HPSessionName,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal UserName As String, ByVal UserPassword As String, ByVal UserFullName As String, ByVal UserEmail As String, ByVal IsAccountLocked As Boolean, ByVal IsAdministrator As Boolean, ByVal DateCreated As Date, ByVal CurrentCompany As String, ByVal CurrentCatalog As String, ByVal HPSessionName As String) As Integer
            If (UserName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserName")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(UserName,String)
            End If
            If (UserPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserPassword")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(UserPassword,String)
            End If
            If (UserFullName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserFullName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(UserFullName,String)
            End If
            If (UserEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserEmail")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(UserEmail,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(IsAccountLocked,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(IsAdministrator,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(DateCreated,Date)
            If (CurrentCompany Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CurrentCompany")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CurrentCompany,String)
            End If
            If (CurrentCatalog Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CurrentCatalog")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CurrentCatalog,String)
            End If
            If (HPSessionName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HPSessionName")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(HPSessionName,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal UserName As String, ByVal UserPassword As String, ByVal UserFullName As String, ByVal UserEmail As String, ByVal IsAccountLocked As Boolean, ByVal IsAdministrator As Boolean, ByVal DateCreated As Date, ByVal CurrentCompany As String, ByVal CurrentCatalog As String, ByVal HPSessionName As String, ByVal Original_UserID As Integer, ByVal Original_UserName As String, ByVal Original_UserPassword As String, ByVal Original_UserFullName As String, ByVal Original_UserEmail As String, ByVal Original_IsAccountLocked As Boolean, ByVal Original_IsAdministrator As Boolean, ByVal Original_DateCreated As Date, ByVal Original_CurrentCompany As String, ByVal Original_CurrentCatalog As String, ByVal Original_HPSessionName As String, ByVal UserID As Integer) As Integer
            If (UserName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserName")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(UserName,String)
            End If
            If (UserPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(UserPassword,String)
            End If
            If (UserFullName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserFullName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(UserFullName,String)
            End If
            If (UserEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UserEmail")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(UserEmail,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IsAccountLocked,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IsAdministrator,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DateCreated,Date)
            If (CurrentCompany Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CurrentCompany")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CurrentCompany,String)
            End If
            If (CurrentCatalog Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CurrentCatalog")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CurrentCatalog,String)
            End If
            If (HPSessionName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("HPSessionName")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(HPSessionName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_UserID,Integer)
            If (Original_UserName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserName")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_UserName,String)
            End If
            If (Original_UserPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_UserPassword,String)
            End If
            If (Original_UserFullName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserFullName")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_UserFullName,String)
            End If
            If (Original_UserEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UserEmail")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_UserEmail,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_IsAccountLocked,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_IsAdministrator,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_DateCreated,Date)
            If (Original_CurrentCompany Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CurrentCompany")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CurrentCompany,String)
            End If
            If (Original_CurrentCatalog Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CurrentCatalog")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CurrentCatalog,String)
            End If
            If (Original_HPSessionName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_HPSessionName")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_HPSessionName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(UserID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
