' Stand-in for the Bunifu transition animator (namespace BunifuAnimatorNS). No animation is
' drawn: Show makes the control visible at once, which is what the menus rely on.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace BunifuAnimatorNS

    Public Enum AnimationType
        HorizSlide
        Particles
        Rotate
        Scale
        Transparent
        VertSlide
    End Enum

    Public Enum DecorationType
        None
    End Enum

    ''' <summary>The animation settings the designers give; kept, not used for drawing.</summary>
    Public Class Animation
        Public Property AnimateOnlyDifferences As Boolean
        Public Property BlindCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property MaxTime As Single
        Public Property MinTime As Single
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
    End Class

    Public Class BunifuTransition
        Inherits Component

        Public Property AnimationType As AnimationType
        Public Property DefaultAnimation As Animation = New Animation()
        Public Property Interval As Integer = 10
        Public Property Cursor As Cursor

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ' Decorations only apply while an animation is drawn, and none is.
        Public Sub SetDecoration(control As Control, decoration As DecorationType)
        End Sub

        Public Sub Show(control As Control)
            control.Visible = True
        End Sub
    End Class

End Namespace
