Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report ReturnAuthorization.rpt: Return authorization (A8900). Its table is the stored procedure ReportReturnAuthorization of the
''' company catalog, called with @RA.
''' </summary>
Public Class ReturnAuthorization
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
        DefineTable("ReportReturnAuthorization;1", "@RA")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "ReturnAuthorization.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
