Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report ImportPOshah.rpt: Import purchase order of a cut (I3080). Its table is the stored procedure ReportImportPO of the
''' company catalog, called with @Cut.
''' </summary>
Public Class ImportPOshah
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
        DefineTable("ReportImportPO;1", "@Cut")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "ImportPOshah.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
