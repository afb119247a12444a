Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
''' <summary>
''' Cache wrapper that lets the Crystal viewer create RptSummery instances. Every property below
''' returns a fixed value, and the setters discard what they are given.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedRptSummery
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    Public Sub New()
        MyBase.New()
    End Sub


#Region "ICachedReport Members"
    ''' <summary>
    ''' Always True, so the report is always offered to the cache.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal isCacheable_Renamed As Boolean)
            'this should not do anything.
        End Set
    End Property

    ''' <summary>
    ''' Always False, so database logon info is not shared between cached instances.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal shareDBLogonInfo_Renamed As Boolean)
            'this should not do anything.
        End Set
    End Property

    ''' <summary>
    ''' Always the library default timeout.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal cacheTimeOut_Renamed As System.TimeSpan)
            'this should not do anything.
        End Set
    End Property

    ''' <summary>
    ''' Each call builds a fresh RptSummery that shares this component's site.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As New RptSummery
        rpt.Site = Me.Site
        Return rpt
    End Function


    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String
        'key is null - means you let Cystal Reports generate the key
        'return a non-null key if you want to implement your own cache key
        key = Nothing
        Return key
    End Function
#End Region


End Class
