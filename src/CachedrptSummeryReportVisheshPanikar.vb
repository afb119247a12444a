' Makes rptSummeryReportVisheshPanikar available to the Crystal Reports caching layer.
' CreateReport returns a new instance for each call and gives it this component's Site. Caching is
' fixed on with the default timeout, logon info is not shared, and no custom key is built from the
' request.
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptSummeryReportVisheshPanikar
Inherits Component
Implements ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim report As EGramsevakPro.rptSummeryReportVisheshPanikar = New EGramsevakPro.rptSummeryReportVisheshPanikar()
        ' When this component is unsited, the report gets Nothing for its Site as well.
        report.Site = Site
        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key as string
        key = Nothing
        Return key
    End Function

    ''' <summary>
    ''' The getter ignores anything written through the empty Set and always returns the library's
    ''' default timeout.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        End Set
    End Property

End Class
