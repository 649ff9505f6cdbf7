' Stand-in for Crystal Reports: shared types.
Namespace CrystalDecisions.Shared

    Public Interface IParameterField
        Property Name As String
        Property Value As Object
    End Interface

    Public Class ExportOptions
    End Class

End Namespace
