' Stand-in for the Bunifu UI controls of namespace Bunifu.Framework.UI: cards, rounded corners,
' gradient panel and separator (the last three are the ns1 ones under this namespace).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Bunifu.Framework.UI

    ''' <summary>A panel with a stripe of its colour along the top and optional shadow edges.</summary>
    Public Class BunifuCards
        Inherits Panel

        Public Property color As System.Drawing.Color = System.Drawing.Color.Tomato
        Public Property BorderRadius As Integer
        Public Property BottomSahddow As Boolean = True
        Public Property LeftSahddow As Boolean
        Public Property RightSahddow As Boolean = True
        Public Property ShadowDepth As Integer = 20

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Using stripe As New SolidBrush(color)
                g.FillRectangle(stripe, 0, 0, Width, 4)
            End Using
            Using shadow As New Pen(System.Drawing.Color.FromArgb(Math.Max(0, Math.Min(255, ShadowDepth * 5)), System.Drawing.Color.Gray))
                If LeftSahddow Then g.DrawLine(shadow, 0, 0, 0, Height - 1)
                If RightSahddow Then g.DrawLine(shadow, Width - 1, 0, Width - 1, Height - 1)
                If BottomSahddow Then g.DrawLine(shadow, 0, Height - 1, Width - 1, Height - 1)
            End Using
        End Sub
    End Class

    Public Class BunifuElipse
        Inherits ns1.BunifuElipse

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class BunifuGradientPanel
        Inherits ns1.BunifuGradientPanel
    End Class

    Public Class BunifuSeparator
        Inherits ns1.BunifuSeparator
    End Class

End Namespace
