' A stand-in for CrystalDecisions.Shared and CrystalDecisions.ReportSource (Crystal Reports), written for this project.
Namespace CrystalDecisions.Shared

    ''' <summary>The database log-on of a report table.</summary>
    Public Class ConnectionInfo
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""

        ''' <summary>The SqlClient connection string of this log-on.</summary>
        Friend Function ConnectionString() As String
            Return "server=" & ServerName & ";database=" & DatabaseName & ";user id=" & UserID &
                   ";password=" & Password & ";Pooling=False"
        End Function
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
        Public Property TableName As String = ""
    End Class

    Public Class TableLogOnInfos
        Inherits System.Collections.ObjectModel.Collection(Of TableLogOnInfo)
    End Class

    ''' <summary>Named in a toolbox bitmap attribute only.</summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class

End Namespace
