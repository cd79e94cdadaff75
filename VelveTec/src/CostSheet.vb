Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report CostSheet.rpt: Cost sheet of a style and color (A1400). Its table is the stored procedure ReportCostSheet of the
''' company catalog, called with @Style and @Color.
''' </summary>
Public Class CostSheet
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
        DefineTable("ReportCostSheet;1", "@Style", "@Color")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CostSheet.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
