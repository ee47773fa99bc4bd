' Stand-in for the Crystal Reports shared types (CrystalDecisions.Shared), which are not to be had here:
' only the two types that the report classes name (ExportOptions in their toolbox attribute, RequestContext
' in GetCustomizedCacheKey). Nothing is exported.

Namespace Global.CrystalDecisions.[Shared]

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
