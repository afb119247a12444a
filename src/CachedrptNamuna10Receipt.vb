' Presents a single Crystal report type as cacheable. A report source calls CreateReport to get a
' fresh document, then reads the properties to learn whether it may cache it, when the cache entry
' expires, and whether logon details are shared.
Option Strict Off
Option Explicit On

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>
Public Class CachedRptNamuna10Receipt
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' Always True. The empty setter ignores assignments, so caching cannot be disabled here.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Always False. Setting it has no effect, so logon information is not flagged for sharing.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Returns the library's default timeout; the value passed to the setter is discarded.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(Value As TimeSpan)

        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt = New RptNamuna10Receipt()
        ' The new document takes this component's Site so it sits in the same container. A
        ' separate instance is built on each call.
        CType(rpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Ignores the request and returns Nothing each time, so there is no custom cache key.
        Dim key As String = Nothing
        Return key
    End Function

End Class
