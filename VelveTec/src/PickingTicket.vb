Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report PickingTicket.rpt: Picking tickets (B0000). Its table is the stored procedure GetA5220 of the
''' company catalog.
''' </summary>
Public Class PickingTicket
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
        DefineTable("GetA5220;1")
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "PickingTicket.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
