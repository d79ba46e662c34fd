' Stand-in for the Transitions animation library: Transition, TransitionType_Linear.
' run() moves every added property to its end value at once, so the end value is reached
' whether or not a message loop is running.
Imports System.Collections.Generic
Imports System.Reflection

Namespace Transitions

    Public Interface ITransitionType
    End Interface

    Public Class TransitionType_Linear
        Implements ITransitionType

        Public ReadOnly Duration As Integer

        Public Sub New(iTransitionTime As Integer)
            Duration = iTransitionTime
        End Sub
    End Class

    Public Class Transition
        Private ReadOnly _type As ITransitionType
        Private ReadOnly _items As New List(Of Object())

        Public Sub New(transitionMethod As ITransitionType)
            _type = transitionMethod
        End Sub

        Public Sub add(target As Object, strPropertyName As String, destinationValue As Object)
            _items.Add(New Object() {target, strPropertyName, destinationValue})
        End Sub

        Public Sub run()
            For Each item As Object() In _items
                Dim prop As PropertyInfo = item(0).GetType().GetProperty(CStr(item(1)))
                prop.SetValue(item(0), Convert.ChangeType(item(2), prop.PropertyType), Nothing)
            Next
        End Sub
    End Class

End Namespace
