Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Typed definition of the saldoProveedor report. Its .rpt layout is not in the repository; the report
''' engine stand-in loads none, so no resource is embedded.
''' </summary>
Public Class saldoProveedor
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "saldoProveedor.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set

        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "PuntoDeVenta.saldoProveedor.rpt"
        End Get
        Set

        End Set
    End Property

End Class
