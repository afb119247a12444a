' Wraps nine Crystal Reports document types, one per class, so each can be placed on a design
' surface as a component and handed to report consumers through the ICachedReport contract. Every
' class has the same shape. CreateReport builds a fresh instance of its report type and passes the
' component's Site on to it, while three backing fields hold the caching settings that consumers
' read through the interface properties. No class keeps a reference to the documents it creates,
' and all state is held in per-instance fields, so nothing is shared between classes or instances.
' The settings can be changed at any time, and the classes require no particular order of calls.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

''' <summary>
''' The toolbox icon is the report.bmp resource looked up in the assembly that defines
''' ExportOptions, so this class needs no icon resource of its own; every class below uses the same
''' attribute.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrptIndexHindi
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' The constructor does nothing, so a new instance gets its defaults from the field
    ''' initializers: it is cacheable, does not share logon info, and uses DEFAULT_TIMEOUT.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The request argument is never read and the result is always Nothing, so the key supplied for
    ''' this report does not vary from one request to the next.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' Each call builds a new rptIndexHindi, so two calls never return the same object; the
        ' caller owns and disposes of the document it receives.
        Dim reportDoc As New rptIndexHindi()
        ' Site comes from the Component base class and is Nothing unless this component has been
        ' sited in a container; copying it attaches the report to the same site as its wrapper.
        reportDoc.Site = Site
        Return reportDoc
    End Function

    ''' <summary>
    ''' This is the backing value for IsCacheable; it starts True, so the report is offered for
    ''' caching unless a designer or consumer sets it to False.
    ''' </summary>
    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    ''' <summary>
    ''' This starts False, and the setter below stores whatever value it is given without any
    ''' checks.
    ''' </summary>
    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    ''' <summary>
    ''' The shared constant is read once per instance, at construction; changing one instance's
    ''' CacheTimeOut later leaves every other instance unchanged.
    ''' </summary>
    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            ' Any TimeSpan is stored as given, including zero or negative values, because no range
            ' is enforced here.
            _cacheTimeOut = value
        End Set
    End Property
End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrptIndex1Hindi
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' As in the class above, the request is ignored and Nothing is returned on every call.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' This is the only line that differs from the class above: it builds rptIndex1Hindi, and
        ' it returns a new document on every call.
        Dim reportDoc As New rptIndex1Hindi()
        ' When this component is not sited, Site is Nothing, so the report is left unsited too.
        reportDoc.Site = Site
        Return reportDoc
    End Function

    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    ''' <summary>
    ''' Each instance starts at DEFAULT_TIMEOUT, and the setter below accepts any TimeSpan.
    ''' </summary>
    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            _cacheTimeOut = value
        End Set
    End Property
End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrptNamuna10PavtiHindi
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The key is always Nothing and does not depend on the request.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' A separate rptNamuna10PavtiHindi is created on every call; the wrapper holds no
        ' reference to it afterwards.
        Dim reportDoc As New rptNamuna10PavtiHindi()
        reportDoc.Site = Site
        Return reportDoc
    End Function

    ''' <summary>
    ''' This is cacheable by default; the value is read back unchanged through IsCacheable.
    ''' </summary>
    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    ''' <summary>
    ''' The timeout is held per instance and starts from the shared default constant.
    ''' </summary>
    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            _cacheTimeOut = value
        End Set
    End Property
End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrpnNamuna9k1Hindi
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Nothing is returned regardless of the request contents.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' The wrapper builds rpnNamuna9k1Hindi, and the prefix differs from most other report
        ' types in this file; each call yields a fresh document.
        Dim reportDoc As New rpnNamuna9k1Hindi()
        reportDoc.Site = Site
        Return reportDoc
    End Function

    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    ''' <summary>
    ''' Logon info is not shared by default; the property below only stores and returns this flag.
    ''' </summary>
    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            ' No validation is done here; the value is kept exactly as set.
            _cacheTimeOut = value
        End Set
    End Property
End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrptGoshwaraHindi
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The request is unused, and every call yields Nothing.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' A new rptGoshwaraHindi is built on each call and is given this component's Site.
        Dim reportDoc As New rptGoshwaraHindi()
        reportDoc.Site = Site
        Return reportDoc
    End Function

    ''' <summary>
    ''' Caching is on unless this is set to False.
    ''' </summary>
    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    ''' <summary>
    ''' The timeout starts at DEFAULT_TIMEOUT for each new instance.
    ''' </summary>
    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            _cacheTimeOut = value
        End Set
    End Property
End Class


<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrpnNamuna9kHindi
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The result is Nothing for every request, the same as in the other wrappers.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' This builds rpnNamuna9kHindi, a type distinct from the rpnNamuna9k1Hindi built above;
        ' each call yields a new document.
        Dim reportDoc As New rpnNamuna9kHindi()
        reportDoc.Site = Site
        Return reportDoc
    End Function

    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    ''' <summary>
    ''' This defaults to False and is changed only through ShareDBLogonInfo.
    ''' </summary>
    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            ' The stored timeout accepts any TimeSpan without a range check.
            _cacheTimeOut = value
        End Set
    End Property
End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrptJanmRegister
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The request is ignored, and the key is always Nothing.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' A fresh rptJanmRegister is built per call; unlike most other report types here, its name
        ' has no Hindi suffix.
        Dim reportDoc As New rptJanmRegister()
        reportDoc.Site = Site
        Return reportDoc
    End Function

    ''' <summary>
    ''' Each instance starts as cacheable.
    ''' </summary>
    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    ''' <summary>
    ''' The timeout is per instance, initialised from the shared constant.
    ''' </summary>
    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            _cacheTimeOut = value
        End Set
    End Property
End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedrptNamuna9Hindi
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' No custom key is produced; the method always returns Nothing.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' A new rptNamuna9Hindi is built on each call and is sited like its wrapper.
        Dim reportDoc As New rptNamuna9Hindi()
        reportDoc.Site = Site
        Return reportDoc
    End Function

    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    ''' <summary>
    ''' This starts False, and the flag is stored without checks.
    ''' </summary>
    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            ' The value is kept as given, with no limits applied.
            _cacheTimeOut = value
        End Set
    End Property
End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")>
Public Class CachedRptSummeryNewPart1
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The request is not used, and Nothing is returned every time.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        ' This builds RptSummeryNewPart1, the last report type in this file; each call yields a
        ' new instance that the caller owns.
        Dim reportDoc As New RptSummeryNewPart1()
        ' The Site is copied the same way as in every other wrapper, so an unsited component
        ' yields an unsited report.
        reportDoc.Site = Site
        Return reportDoc
    End Function

    ''' <summary>
    ''' As in every class here, caching is on by default.
    ''' </summary>
    Private _isCacheable As Boolean = True

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(value As Boolean)
            _isCacheable = value
        End Set
    End Property

    Private _shareDBLogonInfo As Boolean = False

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(value As Boolean)
            _shareDBLogonInfo = value
        End Set
    End Property


    ''' <summary>
    ''' The timeout starts at DEFAULT_TIMEOUT, and the setter below stores any TimeSpan unchanged.
    ''' </summary>
    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get

        Set(value As TimeSpan)
            _cacheTimeOut = value
        End Set
    End Property
End Class
