' Gives the Crystal Reports caching layer a factory for one report: each CreateReport call returns
' a fresh report document sited like this component, while the property getters return constants,
' so the cache keeps it, uses its own database logon, and times out at the shared default.
Option Strict On

Imports System
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel


<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptNamuna9PG2Safai
Inherits Component
Implements ICachedReport


Public Overridable Overloads Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property
Public Overridable Overloads Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property
Public Overridable Overloads Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Comes from the shared constant; the setter drops assigned spans.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)
        End Set
    End Property
Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As New EGramsevakPro.rptNamuna9PG2Safai

        rpt.Site = Me.Site

        Return rpt
    End Function
Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' The request argument is ignored and Nothing is returned each time.
        Dim key As String = Nothing

        Return key
    End Function
End Class
