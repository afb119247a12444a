' Provides a cache-facing factory for one report document; callers obtain new instances from
' CreateReport, and every setting the cache queries is a constant, so the behaviour can only be
' changed by editing the getters or overriding these members.
Option Strict On

Imports System
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel


<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedrptNamuna9VasuliVisheshPani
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
            ' Always False, so database logon details are not shared; the setter ignores input.
            Return False
        End Get
        Set(value As Boolean)
        End Set
    End Property
Public Overridable Overloads Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(value As TimeSpan)
        End Set
    End Property
Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As New EGramsevakPro.rptNamuna9VasuliVisheshPani

        ' Without this line the report would have no site even when this component has one.
        rpt.Site = Me.Site

        Return rpt
    End Function
Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function
End Class
