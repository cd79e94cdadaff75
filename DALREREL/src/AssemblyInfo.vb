Imports System.Reflection

''' <summary>
''' Version, company and copyright of DALREREL itself, read from its assembly attributes for the
''' About box (SplashForm).
''' </summary>
Public Class AssemblyInfo

    Private myType As Type

    Public Sub New()
        Me.myType = GetType(frmMainNet)
    End Sub

    Public ReadOnly Property Copyright() As String
        Get
            Dim attrs() As Object = Me.myType.Assembly.GetCustomAttributes(GetType(AssemblyCopyrightAttribute), False)
            Return CType(attrs(0), AssemblyCopyrightAttribute).Copyright
        End Get
    End Property

    Public ReadOnly Property Company() As String
        Get
            Dim attrs() As Object = Me.myType.Assembly.GetCustomAttributes(GetType(AssemblyCompanyAttribute), False)
            Return CType(attrs(0), AssemblyCompanyAttribute).Company
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return Me.myType.Assembly.GetName.Version.ToString
        End Get
    End Property

End Class
