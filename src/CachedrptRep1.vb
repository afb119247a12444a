' Serves rptRep1 to Crystal Reports through the ICachedReport contract so the engine can cache and
' reuse report instances. The cache settings are fixed: cacheable, no shared database logon, and
' the library's default timeout. Every setter discards the value it is given.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptRep1
    Inherits System.ComponentModel.Component
    Implements ICachedReport
    Public Sub New()
        MyBase.New()
    End Sub
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As rptRep1 = New rptRep1
        ' Each call builds a fresh report that takes this component's Site.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing leaves building the cache key to Crystal Reports.
        Dim key As String = Nothing
        Return key
    End Function

End Class
