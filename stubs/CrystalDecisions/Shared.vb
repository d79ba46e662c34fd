' Stand-in for CrystalDecisions.Shared (the Crystal Reports shared types): the parameter field,
' the logon a report keeps, and the request and export types the cached reports name.
Namespace CrystalDecisions.[Shared]

    Public Interface IParameterField
        Property Name As String
        Property Value As Object
    End Interface

    Public Class ConnectionInfo
        Public Property UserID As String
        Public Property Password As String
        Public Property ServerName As String
        Public Property DatabaseName As String
    End Class

    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

End Namespace
