' Defines the typed Ticket_Factura report class that CachedTicket_Factura instantiates. Its
' overridden properties name the embedded .rpt resource. They also expose the report's first five
' sections and its first parameter by fixed position, so those accessors stay correct only while
' the layout keeps that order.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

Public Class Ticket_Factura
Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Returns a constant file name and ignores assignment; FullResourceName below gives the
    ''' namespace-qualified form of the same file.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Ticket_Factura.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always True; the setter body is empty, so the value cannot be changed.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
        
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "PuntoDeVenta.Ticket_Factura.rpt"
        End Get
        Set
        
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid and from designer serialization, as are the other section and
    ''' parameter accessors below.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section1 through Section5 map to zero-based indexes 0 to 4 of
            ' ReportDefinition.Sections.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_id() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 0 is the first parameter field of the data definition; adding a parameter
            ' ahead of it would change what this returns.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
