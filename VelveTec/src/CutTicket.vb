Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report CutTicket.rpt: Cut ticket of a cut (A3070, A3072). Its table is the stored procedure ReportCutTicket of the
''' company catalog, called with @Cut.
''' </summary>
Public Class CutTicket
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
        DefineTable("ReportCutTicket;1", "@Cut")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CutTicket.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
