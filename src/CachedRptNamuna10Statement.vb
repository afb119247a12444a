' Wraps one Crystal report type in a component that a report source can cache. The source calls
' CreateReport to build a new document, and reads the three properties to decide whether to cache
' it, for how long, and whether to share logon details.
Option Strict Off
Option Explicit On

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>
Public Class CachedRptNamuna10Statement
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    ''' <summary>
    ''' Always returns True. The setter throws away whatever is assigned, so caching cannot be
    ''' turned off through this property.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Fixed at False, and assignments are ignored, so this wrapper never asks for database logon
    ''' details to be shared.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(Value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Always the library's default timeout; a value written to the setter has no effect.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(Value As TimeSpan)

        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt = New RptNamuna10Statement()
        ' Hands this component's Site to the new document so both report to the same container.
        ' Each call builds a separate instance.
        CType(rpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The request is never read and Nothing is returned every time, so this wrapper supplies
        ' no custom cache key.
        Dim key As String = Nothing
        Return key
    End Function

End Class
