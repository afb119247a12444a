' Wraps rptGoshwara so the Crystal Reports cache host can create and cache it. The host reads the
' cache settings from three properties, each backed by a private field with a default set at
' construction. It then calls CreateReport to get a new document sited in the same container as
' this component, and calls GetCustomizedCacheKey, which supplies no key and ignores the request
' passed to it.
Imports System.ComponentModel
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptGoshwara
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Defaults make the report cacheable, with unshared logon details and the shared timeout
    ''' constant, until a caller changes them.
    ''' </summary>
    Dim _isCacheable As Boolean = True
    Dim _shareDBLogonInfo As Boolean = False
    Dim _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(ByVal Value As Boolean)
            _isCacheable = Value
        End Set
    End Property


    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(ByVal Value As Boolean)
            _shareDBLogonInfo = Value
        End Set
    End Property


    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get
        Set(ByVal Value As TimeSpan)
            ' No range check is made, so whatever TimeSpan is assigned, including TimeSpan.Zero,
            ' is returned by the getter unchanged.
            _cacheTimeOut = Value
        End Set
    End Property


    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim _rpt As New rptGoshwara
        _rpt.Site = Site

        Return _rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The key is used on the server to identify different instances of a cached report.  
        ' The GetCustomizedCacheKey function is needed only if you'd like to modify the 
        ' default functionality.
        Dim _key As String = Nothing

        Return _key
    End Function

End Class
