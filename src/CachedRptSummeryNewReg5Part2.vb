' Supplies RptSummeryNewReg5Part2 reports to the Crystal Reports cache via ICachedReport. A fresh
' report is built on each CreateReport call. The cache settings are hard-coded: the default
' timeout, cacheable, and no shared database logon, with setters that discard their input.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing
Imports System.Runtime.Serialization

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedRptSummeryNewReg5Part2
    Inherits Component
    Implements ICachedReport
    ' Methods
    Public Sub New()
    End Sub

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim document As New RptSummeryNewReg5Part2
        ' The report inherits this component's Site and therefore sits in the same container.
        document.Site = Me.Site
        Return document
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Returns Nothing for any request, so no per-request cache key is supplied.
        Dim key As String = Nothing
        Return key
    End Function


    ' Properties
    Public Overridable Property CacheTimeOut As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    Public Overridable Property IsCacheable As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Database logon information is never shared, and an assignment to this property has
            ' no effect.
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property
End Class
