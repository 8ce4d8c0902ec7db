' Stand-in for the Crystal Reports shared types that the project names.
Namespace CrystalDecisions.Shared

    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

End Namespace
