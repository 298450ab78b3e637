' Supplies the Crystal Reports cache with instances of the salre report. The cache calls
' CreateReport whenever it needs a new document, and the new report receives this component's
' site. The property getters fix the caching policy: caching is always on, database logon info is
' never shared, and the timeout is the library's default. Each setter ignores its value, so
' callers cannot change any of these settings.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
''' <summary>
''' Represents a cached version of the report salre
''' </summary>
''' <remarks></remarks>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class Cachedsalre
    Inherits System.ComponentModel.Component
    Implements ICachedReport

    ''' <summary>
    ''' The empty setter discards assignments, so this always reads True and the report stays
    ''' cacheable.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Reports False however it is set, so each cached report keeps its own database logon info.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Always returns the library default timeout; values assigned to it are ignored.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As salre = New salre

        ' Copying the site places the new report in the same container as this component.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request, so no request-specific cache key is ever
        ' supplied.
        Dim key As String = Nothing

        Return key
    End Function
End Class
