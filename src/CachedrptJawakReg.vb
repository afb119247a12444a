' Cacheable wrapper around one Crystal report type. A report source calls CreateReport for a new
' document and reads fixed answers from the properties about caching, timeout and logon sharing.
Option Strict Off
Option Explicit On

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>
Public Class CachedrptJawakReg
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport

	''' <summary>
	''' Always True. The bare setter drops any assigned value.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set
		End Set
	End Property

	''' <summary>
	''' Always False. Writes are silently ignored, so logon sharing stays off.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set
		End Set
	End Property

	''' <summary>
	''' Returns the library's default timeout whatever is written through the empty setter.
	''' </summary>
	Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
		End Set
	End Property

	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt = New rptJawakReg()
		' Gives the freshly built document this component's Site, so it shares the same container;
		' a new instance is made on every call.
		CType(rpt, CrystalDecisions.CrystalReports.Engine.ReportDocument).Site = Me.Site
		Return rpt
	End Function

	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' Returns Nothing regardless of the request, so no custom key is offered.
		Dim key As String = Nothing

		Return key
	End Function
End Class
