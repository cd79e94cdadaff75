Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report FabricDEFECT.rpt: Material lots and their quality measures (A1900). Its table is the stored procedure GetFabricLots of the
''' company catalog.
''' </summary>
Public Class FabricDEFECT
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
        DefineTable("GetFabricLots;1")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "FabricDEFECT.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
