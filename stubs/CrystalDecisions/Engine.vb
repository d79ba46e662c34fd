' Stand-in for CrystalDecisions.CrystalReports.Engine (the Crystal Reports engine): a report keeps
' the database logon and the parameter values it is given. It loads no layout, renders nothing
' and prints nothing: PrintToPrinter only records the report in PrintedReports.
Imports System.ComponentModel
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        ' Every report that was asked to print, in the order asked.
        Public Shared ReadOnly Property PrintedReports As New List(Of ReportDocument)

        Public ReadOnly Property Logon As New ConnectionInfo
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property PrintOptions As New PrintOptions

        Public Sub SetDatabaseLogon(user As String, password As String, server As String, database As String)
            Logon.UserID = user
            Logon.Password = password
            Logon.ServerName = server
            Logon.DatabaseName = database
        End Sub

        ' Sets the named parameter, adding it the first time it is given.
        Public Sub SetParameterValue(name As String, val As Object)
            Dim fields = DataDefinition.ParameterFields
            If Not fields.Contains(name) Then fields.Add(New ParameterFieldDefinition With {.Name = name})
            fields(name).Value = val
        End Sub

        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            PrintedReports.Add(Me)
        End Sub

        ' Nothing is held open; the logon and the values stay readable.
        Public Sub Close()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String = ""
    End Class

    Public Class Section
    End Class

    ' No layout is loaded, so a report has no sections.
    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
    End Class

    ' The parameters in the order first given, by position or by name (case-insensitive).
    Public Class ParameterFieldDefinitions
        Inherits ObjectModel.KeyedCollection(Of String, ParameterFieldDefinition)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(item As ParameterFieldDefinition) As String
            Return item.Name
        End Function
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField

        Public Property Name As String Implements IParameterField.Name
        Public Property Value As Object Implements IParameterField.Value
    End Class

End Namespace
