' Stands in for the Crystal Reports runtime's shared types, which EnsinoBasico only names.
Namespace [Shared]

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace
