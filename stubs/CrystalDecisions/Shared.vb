' Stand-in for Crystal Reports (a renderer that can't be had here): the shared types that the
' generated report code names (a cache timeout, a request, the export options type).
Namespace CrystalDecisions.[Shared]

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

End Namespace
