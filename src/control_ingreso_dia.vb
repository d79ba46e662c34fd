Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Typed definition of the control_ingreso_dia report. Its .rpt layout is not in the repository; the report
''' engine stand-in loads none, so no resource is embedded.
''' </summary>
Public Class control_ingreso_dia
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "control_ingreso_dia.rpt"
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
            Return "PuntoDeVenta.control_ingreso_dia.rpt"
        End Get
        Set

        End Set
    End Property

End Class
