' Exposes one Crystal report type to a caching report source. CreateReport makes a new document
' each time it is called, and the properties give constant answers about whether to cache, for how
' long, and whether to share database logon details.
Option Strict Off
Option Explicit On

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>
Public Class CachedrptNamuna10Pavti
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' Always True. Because the setter discards its value, a caller cannot opt this report out of
    ''' caching.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Constant False, and the setter does nothing, so logon details are never marked for sharing.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Pinned to the library's default timeout; assignments are dropped.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(Value As TimeSpan)

        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt = New rptNamuna10Pavti()
        ' Copies this component's Site onto the new document so it lives in the same container.
        ' Every call returns a distinct instance.
        CType(rpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request, and the request argument is unused, so no custom
        ' key is supplied.
        Dim key As String = Nothing
        Return key
    End Function

End Class
