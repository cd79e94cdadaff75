Imports System.Reflection

Public Class AssemblyInfo


#Region " Private Variables "

    Private myType As Type

#End Region

#Region " Constructor "

    Public Sub New()
        Me.myType = GetType(VBFORM)
    End Sub

#End Region

#Region " Type Info "

    Public ReadOnly Property AsmName() As String
        Get
            Return Me.myType.Assembly.GetName.Name.ToString
        End Get
    End Property

    Public ReadOnly Property AsmFQName() As String
        Get
            Return Me.myType.Assembly.GetName.FullName.ToString
        End Get
    End Property

    Public ReadOnly Property CodeBase() As String
        Get
            Return Me.myType.Assembly.CodeBase
        End Get
    End Property

#End Region

#Region " Assembly Attribute "

    Public ReadOnly Property Copyright() As String
        Get
            Dim atype As Type = GetType(AssemblyCopyrightAttribute)
            Dim attr As AssemblyCopyrightAttribute
            Dim attrs() As Object = Me.myType.Assembly.GetCustomAttributes(atype, False)
            attr = CType(attrs(0), AssemblyCopyrightAttribute)
            Return attr.Copyright
        End Get
    End Property

    Public ReadOnly Property Company() As String
        Get
            Dim atype As Type = GetType(AssemblyCompanyAttribute)
            Dim attr As AssemblyCompanyAttribute
            Dim attrs() As Object = Me.myType.Assembly.GetCustomAttributes(atype, False)
            attr = CType(attrs(0), AssemblyCompanyAttribute)
            Return attr.Company
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Dim atype As Type = GetType(AssemblyDescriptionAttribute)
            Dim attr As AssemblyDescriptionAttribute
            Dim attrs() As Object = Me.myType.Assembly.GetCustomAttributes(atype, False)
            attr = CType(attrs(0), AssemblyDescriptionAttribute)
            Return attr.Description
        End Get
    End Property

    Public ReadOnly Property Product() As String
        Get
            Dim atype As Type = GetType(AssemblyProductAttribute)
            Dim attr As AssemblyProductAttribute
            Dim attrs() As Object = Me.myType.Assembly.GetCustomAttributes(atype, False)
            attr = CType(attrs(0), AssemblyProductAttribute)
            Return attr.Product
        End Get
    End Property

    Public ReadOnly Property Title() As String
        Get
            Dim atype As Type = GetType(AssemblyTitleAttribute)
            Dim attrs() As Object = Me.myType.Assembly.GetCustomAttributes(atype, False)
            Dim attr As AssemblyTitleAttribute = CType(attrs(0), AssemblyTitleAttribute)
            Return attr.Title
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return Me.myType.Assembly.GetName.Version.ToString
        End Get
    End Property

#End Region

End Class
