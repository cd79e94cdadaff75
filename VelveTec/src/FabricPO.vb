Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report FabricPO.rpt: Material purchase order (A6500). Its table is the stored procedure GetFabricPOs of the
''' company catalog, called with @PO.
''' </summary>
Public Class FabricPO
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
        DefineTable("GetFabricPOs;1", "@PO")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "FabricPO.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
