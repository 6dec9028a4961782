' Stand-in for the report engine's cached-report contract, which cannot be had here: the
' interface a cached report class implements, and the types its members name. Nothing is cached.
Namespace Global.CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As Global.System.TimeSpan
        Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As Global.System.TimeSpan = Global.System.TimeSpan.FromMinutes(20)
    End Class

End Namespace

Namespace Global.CrystalDecisions.Shared

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
