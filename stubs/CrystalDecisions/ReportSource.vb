' Stand-in for the Crystal Reports report-source types (CrystalDecisions.ReportSource) that the
' Cached* report components implement. The stand-in keeps no report cache.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.ReportSource

    ''' <summary>
    ''' A component that makes its report on demand and says how it may be cached.
    ''' </summary>
    Public Interface ICachedReport
        Function CreateReport() As ReportDocument
        Function GetCustomizedCacheKey(ByVal request As RequestContext) As String
        Property CacheTimeOut As TimeSpan
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
    End Interface

    Public NotInheritable Class CachedReportConstants
        ''' <summary>
        ''' Nothing is cached here, so a cached report is kept for no time.
        ''' </summary>
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.Zero

        Private Sub New()
        End Sub
    End Class

End Namespace
