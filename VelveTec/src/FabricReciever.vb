Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report FabricReciever.rpt: Material receipts; the viewer's selection formula picks the PO (A6510). Its table is the stored procedure GetFabricReciepts of the
''' company catalog.
''' </summary>
Public Class FabricReciever
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
        DefineTable("GetFabricReciepts;1")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "FabricReciever.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
