' Stand-in for the Bunifu UI controls of namespace ns1: rounded corners, separator line,
' custom grid, gradient panel, checkbox, progress bar and drag control, drawn plainly.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace ns1

    ''' <summary>Rounds the corners of its target control by setting the control's Region.</summary>
    Public Class BunifuElipse
        Inherits Component

        Private _radius As Integer = 5
        Private _target As Control

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                ApplyRegion()
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.SizeChanged, AddressOf TargetSizeChanged
                _target = value
                If _target IsNot Nothing Then AddHandler _target.SizeChanged, AddressOf TargetSizeChanged
                ApplyRegion()
            End Set
        End Property

        Private Sub TargetSizeChanged(sender As Object, e As EventArgs)
            ApplyRegion()
        End Sub

        Private Sub ApplyRegion()
            If _target Is Nothing Then Return
            Dim w As Integer = _target.Width, h As Integer = _target.Height
            Dim d As Integer = Math.Min(_radius * 2, Math.Min(w, h))
            If d < 1 Then
                _target.Region = Nothing
                Return
            End If
            Using path As New GraphicsPath()
                path.AddArc(0, 0, d, d, 180, 90)
                path.AddArc(w - d, 0, d, d, 270, 90)
                path.AddArc(w - d, h - d, d, d, 0, 90)
                path.AddArc(0, h - d, d, d, 90, 90)
                path.CloseFigure()
                _target.Region = New Region(path)
            End Using
        End Sub
    End Class

    ''' <summary>A line across the middle of the control, horizontal or vertical.</summary>
    Public Class BunifuSeparator
        Inherits Control

        Private _lineColor As Color = Color.DimGray
        Private _thickness As Integer = 1
        Private _transparency As Integer = 255
        Private _vertical As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property LineColor As Color
            Get
                Return _lineColor
            End Get
            Set(value As Color)
                _lineColor = value
                Invalidate()
            End Set
        End Property

        Public Property LineThickness As Integer
            Get
                Return _thickness
            End Get
            Set(value As Integer)
                _thickness = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Alpha of the line, 0 (invisible) to 255 (opaque).</summary>
        Public Property Transparency As Integer
            Get
                Return _transparency
            End Get
            Set(value As Integer)
                _transparency = value
                Invalidate()
            End Set
        End Property

        Public Property Vertical As Boolean
            Get
                Return _vertical
            End Get
            Set(value As Boolean)
                _vertical = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(Color.FromArgb(_transparency, _lineColor), _thickness)
                If _vertical Then
                    e.Graphics.DrawLine(pen, Width \ 2, 0, Width \ 2, Height)
                Else
                    e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub
    End Class

    ''' <summary>A DataGridView whose header colours are set by HeaderBgColor and HeaderForeColor.</summary>
    Public Class BunifuCustomDataGrid
        Inherits DataGridView

        Private _headerBg As Color
        Private _headerFore As Color

        ''' <summary>Header background; Color.Empty keeps the header style as it is.</summary>
        Public Property HeaderBgColor As Color
            Get
                Return _headerBg
            End Get
            Set(value As Color)
                _headerBg = value
                If Not value.IsEmpty Then ColumnHeadersDefaultCellStyle.BackColor = value
            End Set
        End Property

        Public Property HeaderForeColor As Color
            Get
                Return _headerFore
            End Get
            Set(value As Color)
                _headerFore = value
                If Not value.IsEmpty Then ColumnHeadersDefaultCellStyle.ForeColor = value
            End Set
        End Property

        Public Shadows Property DoubleBuffered As Boolean
            Get
                Return MyBase.DoubleBuffered
            End Get
            Set(value As Boolean)
                MyBase.DoubleBuffered = value
            End Set
        End Property
    End Class

    ''' <summary>A panel painted with a gradient between its four corner colours.</summary>
    Public Class BunifuGradientPanel
        Inherits Panel

        Private _topLeft As Color = Color.White
        Private _topRight As Color = Color.White
        Private _bottomLeft As Color = Color.White
        Private _bottomRight As Color = Color.White
        Private _quality As Integer = 10

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        Public Property GradientTopLeft As Color
            Get
                Return _topLeft
            End Get
            Set(value As Color)
                _topLeft = value
                Invalidate()
            End Set
        End Property

        Public Property GradientTopRight As Color
            Get
                Return _topRight
            End Get
            Set(value As Color)
                _topRight = value
                Invalidate()
            End Set
        End Property

        Public Property GradientBottomLeft As Color
            Get
                Return _bottomLeft
            End Get
            Set(value As Color)
                _bottomLeft = value
                Invalidate()
            End Set
        End Property

        Public Property GradientBottomRight As Color
            Get
                Return _bottomRight
            End Get
            Set(value As Color)
                _bottomRight = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Height in pixels of each band the gradient is painted in.</summary>
        Public Property Quality As Integer
            Get
                Return _quality
            End Get
            Set(value As Integer)
                _quality = value
                Invalidate()
            End Set
        End Property

        ' The gradient takes the place of the background (and of any BackgroundImage).
        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim w As Integer = ClientSize.Width, h As Integer = ClientSize.Height
            If w < 1 OrElse h < 1 Then Return
            Dim band As Integer = Math.Max(1, _quality)
            For y As Integer = 0 To h - 1 Step band
                Dim f As Double = If(h > 1, y / (h - 1), 0)
                Dim rect As New Rectangle(0, y, w, Math.Min(band, h - y))
                Using brush As New LinearGradientBrush(rect, Mix(_topLeft, _bottomLeft, f), Mix(_topRight, _bottomRight, f), LinearGradientMode.Horizontal)
                    e.Graphics.FillRectangle(brush, rect)
                End Using
            Next
        End Sub

        Private Shared Function Mix(a As Color, b As Color, f As Double) As Color
            Return Color.FromArgb(CInt(a.A + (CInt(b.A) - a.A) * f), CInt(a.R + (CInt(b.R) - a.R) * f),
                                  CInt(a.G + (CInt(b.G) - a.G) * f), CInt(a.B + (CInt(b.B) - a.B) * f))
        End Function
    End Class

    ''' <summary>A square that toggles Checked on click, filled with the on or off colour.</summary>
    Public Class BunifuCheckbox
        Inherits Control

        Private _checked As Boolean

        Public Property ChechedOffColor As Color = Color.FromArgb(132, 135, 140)
        Public Property CheckedOnColor As Color = Color.FromArgb(51, 205, 117)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
            Size = New Size(20, 20)
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using brush As New SolidBrush(If(_checked, CheckedOnColor, ChechedOffColor))
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
            If _checked Then
                Dim w As Integer = Width, h As Integer = Height
                Using pen As New Pen(ForeColor, 2)
                    e.Graphics.DrawLines(pen, New Point() {New Point(w * 2 \ 10, h \ 2), New Point(w * 4 \ 10, h * 7 \ 10), New Point(w * 8 \ 10, h * 3 \ 10)})
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A bar filled in ProgressColor for Value out of MaximumValue.</summary>
    Public Class BunifuProgressBar
        Inherits Control

        Private _value As Integer

        ''' <summary>
        ''' BorderRadius is stored but never used for drawing in this stub, so the bar is always
        ''' painted with square corners, unlike Bunifu's progress bar, which rounds its corners by
        ''' this value.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Property MaximumValue As Integer = 100
        Public Property ProgressColor As Color = Color.LimeGreen

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        ' Repainted at once: the caller sets it in a loop on the UI thread.
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                _value = value
                Refresh()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using back As New SolidBrush(BackColor)
                e.Graphics.FillRectangle(back, ClientRectangle)
            End Using
            If MaximumValue > 0 Then
                Using bar As New SolidBrush(ProgressColor)
                    e.Graphics.FillRectangle(bar, 0, 0, CInt(Width * Math.Min(_value, MaximumValue) / MaximumValue), Height)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>Dragging the target control with the left button moves its form.</summary>
    Public Class BunifuDragControl
        Inherits Component

        Private _target As Control
        Private _grab As Point

        Public Property Fixed As Boolean = True
        Public Property Horizontal As Boolean = True
        Public Property Vertical As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.MouseDown, AddressOf TargetMouseDown
                    RemoveHandler _target.MouseMove, AddressOf TargetMouseMove
                End If
                _target = value
                If _target IsNot Nothing Then
                    AddHandler _target.MouseDown, AddressOf TargetMouseDown
                    AddHandler _target.MouseMove, AddressOf TargetMouseMove
                End If
            End Set
        End Property

        Private Sub TargetMouseDown(sender As Object, e As MouseEventArgs)
            _grab = e.Location
        End Sub

        Private Sub TargetMouseMove(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim frm As Form = _target.FindForm()
            If frm Is Nothing Then Return
            Dim dx As Integer = If(Horizontal, e.X - _grab.X, 0)
            Dim dy As Integer = If(Vertical, e.Y - _grab.Y, 0)
            frm.Location = New Point(frm.Left + dx, frm.Top + dy)
        End Sub
    End Class

End Namespace
