' Wraps the CrystalReport class as a toolbox component that a Crystal Reports report cache can
' use. Each CreateReport call builds a new CrystalReport, and the fixed settings tell the cache
' that the report can be cached, does not share database logon information, uses the default
' timeout and supplies no custom cache key.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCrystalReport
    Inherits Component
    Implements ICachedReport

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As New CrystalReport()
        ' The new report gets this component's Site, so it sits in the same container as this
        ' component.
        rpt.Site = Me.Site
        Return (rpt)
    End Function

    ''' <summary>
    ''' This setter and the ones below discard the value, so these settings stay fixed unless a
    ''' subclass overrides them.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return (True)
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return (False)
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return (CachedReportConstants.DEFAULT_TIMEOUT)
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function

End Class
