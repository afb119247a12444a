' Supplies new rpnNamuna9kNewVisheshPani reports to the Crystal Reports caching layer through
' ICachedReport. Every setting it reports is fixed in a getter, and values assigned through the
' setters are discarded.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrpnNamuna9kNewVisheshPani
    Inherits Component
    Implements ICachedReport
    ''' <summary>
    ''' The key stays Nothing for every request, so this class supplies no custom cache key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As New rpnNamuna9kNewVisheshPani
        ' Giving the fresh report this component's Site means the report is sited wherever this
        ' component is.
        report.Site = Me.Site
        Return report
    End Function
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal vNewValue As Boolean)

        End Set
    End Property
    ''' <summary>
    ''' Returns False whatever is assigned, since the setter is empty; a subclass must override this
    ''' property to get a different value.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal vNewValue As Boolean)

        End Set
    End Property
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal vNewValue As TimeSpan)

        End Set
    End Property
End Class
