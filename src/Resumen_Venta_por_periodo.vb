Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Typed definition of the Resumen_Venta_por_periodo report. Its .rpt layout is not in the repository; the report
''' engine stand-in loads none, so no resource is embedded.
''' </summary>
Public Class Resumen_Venta_por_periodo
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "Resumen_Venta_por_periodo.rpt"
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
            Return "PuntoDeVenta.Resumen_Venta_por_periodo.rpt"
        End Get
        Set

        End Set
    End Property

End Class
