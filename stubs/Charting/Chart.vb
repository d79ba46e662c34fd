' Stand-in for System.Windows.Forms.DataVisualization.Charting (the chart control): a plain chart
' that keeps its areas, series and points, binds a DataTable, raises GetToolTipText on mouse moves
' and draws plain bars.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column
        Bar
    End Enum

    Public Enum ChartColorPalette
        None
    End Enum

    Public Enum GradientStyle
        None
        TopBottom
        DiagonalRight
    End Enum

    Public Enum ChartValueType
        Auto
        [String]
    End Enum

    Public Enum ChartElementType
        [Nothing]
        DataPoint
    End Enum

    Public Class LabelStyle
        Public Property Font As Font
        Public Property Enabled As Boolean = True
        Public Property Format As String = ""
    End Class

    Public Class Grid
        Public Property LineColor As Color
        Public Property LineWidth As Integer = 1
    End Class

    Public Class Axis
        Public Property IsLabelAutoFit As Boolean = True
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public Property LineColor As Color
        Public Property LineWidth As Integer = 1
        Public ReadOnly Property MajorGrid As New Grid
        Public Property TitleFont As Font
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class BorderSkin
        Public Property PageColor As Color
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String = ""
        Public Property YValues As Double() = {0}
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ' Replaces the points with one per x value, paired in order with the y values.
        Public Sub DataBindXY(xValue As IEnumerable, yValue As IEnumerable)
            Clear()
            Dim ys = yValue.GetEnumerator()
            For Each x In xValue
                ys.MoveNext()
                Add(New DataPoint With {.AxisLabel = Convert.ToString(x), .YValues = {CDbl(ys.Current)}})
            Next
        End Sub
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property BorderColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackSecondaryColor As Color
        Public Property Font As Font
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelFormat As String = ""
        Public Property MarkerBorderColor As Color
        Public Property MarkerSize As Integer = 5
        Public Property XValueType As ChartValueType
        Public Property YValuesPerPoint As Integer = 1
        Public Property XValueMember As String = ""
        Public Property YValueMembers As String = ""
        Public ReadOnly Property Points As New DataPointCollection

        Public Overrides Function ToString() As String
            Return "Series-" & Name
        End Function
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                ' A name that matches no series throws InvalidOperationException here; the real
                ' collection throws ArgumentException.
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property Series As Series
    End Class

    Public Class ToolTipEventArgs
        Inherits EventArgs

        Public Sub New(result As HitTestResult)
            HitTestResult = result
        End Sub

        Public ReadOnly Property HitTestResult As HitTestResult
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private _dataSource As Object
        Private _bound As Boolean

        Public Event GetToolTipText As EventHandler(Of ToolTipEventArgs)

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property Palette As ChartColorPalette

        ' Bound on the next paint (or DataBind) into every series that names its columns.
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                _bound = False
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' One point per row of the DataTable: AxisLabel from XValueMember, the y value from YValueMembers.
        Public Sub DataBind()
            ' Only a DataTable source works here, and YValueMembers is read as one column name;
            ' the real chart also binds sources such as a DataView and takes a comma-separated
            ' list of y columns.
            Dim table As DataTable = DataSource
            For Each s In Series
                If s.YValueMembers <> "" Then
                    s.Points.Clear()
                    For Each row As DataRow In table.Rows
                        Dim y = row(s.YValueMembers)
                        s.Points.Add(New DataPoint With {
                            .AxisLabel = If(s.XValueMember = "", "", Convert.ToString(row(s.XValueMember))),
                            .YValues = {If(IsDBNull(y), 0, CDbl(y))}})
                    Next
                End If
            Next
            _bound = True
        End Sub

        ' The scale is taken from the points at every paint.
        Public Sub ResetAutoValues()
            Invalidate()
        End Sub

        ''' <summary>
        ''' Only bars are hit: anywhere else gives ChartElementType Nothing, where the real chart
        ''' also reports elements such as axes, gridlines and the plotting area.
        ''' </summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            Dim result As New HitTestResult
            For Each b In Bars()
                If b.Item3.Contains(x, y) Then
                    result.ChartElementType = ChartElementType.DataPoint
                    result.Series = b.Item1
                End If
            Next
            Return result
        End Function

        ' A slot per point index, shared by the series side by side; Bar draws across with the
        ' first point at the bottom, Column draws upwards. Negative values get no bar.
        Private Iterator Function Bars() As IEnumerable(Of Tuple(Of Series, DataPoint, Rectangle))
            ' All series share this one rectangle; Series.ChartArea and the axis, gradient and
            ' marker settings are never read, unlike in the real chart.
            Dim area As New Rectangle(10, 10, Width - 20, Height - 36)
            Dim slots = Series.Select(Function(s) s.Points.Count).DefaultIfEmpty(0).Max()
            Dim top = Series.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).DefaultIfEmpty(0).Max()
            If slots = 0 OrElse top <= 0 Then Return
            For si = 0 To Series.Count - 1
                Dim s = Series(si)
                For pi = 0 To s.Points.Count - 1
                    Dim v = Math.Max(0, s.Points(pi).YValues(0)) / top
                    If s.ChartType = SeriesChartType.Bar Then
                        Dim slot = area.Height / slots, thick = slot / (Series.Count + 1)
                        Dim y = area.Bottom - slot * (pi + 1) + thick * (si + 0.5)
                        Yield Tuple.Create(s, s.Points(pi), New Rectangle(area.Left, CInt(y), CInt(area.Width * v * 0.8), CInt(thick)))
                    Else
                        Dim slot = area.Width / slots, thick = slot / (Series.Count + 1)
                        Dim x = area.Left + slot * pi + thick * (si + 0.5)
                        Dim h = area.Height * v
                        Yield Tuple.Create(s, s.Points(pi), New Rectangle(CInt(x), CInt(area.Bottom - h), CInt(thick), CInt(h)))
                    End If
                Next
            Next
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If DataSource IsNot Nothing AndAlso Not _bound Then DataBind()
            Using text As New SolidBrush(ForeColor)
                For Each b In Bars()
                    Dim s = b.Item1, p = b.Item2, r = b.Item3
                    ' An unset Color gives every series the same blue, where the real chart takes
                    ' a different palette colour for each series.
                    Using fill As New SolidBrush(If(s.Color.IsEmpty, Color.SteelBlue, s.Color))
                        e.Graphics.FillRectangle(fill, r)
                    End Using
                    If Not s.BorderColor.IsEmpty Then
                        Using pen As New Pen(s.BorderColor)
                            e.Graphics.DrawRectangle(pen, r)
                        End Using
                    End If
                    Dim label = If(s.IsValueShownAsLabel, p.YValues(0).ToString(s.LabelFormat), "")
                    If s.ChartType = SeriesChartType.Bar Then
                        e.Graphics.DrawString(p.AxisLabel, Font, text, 10, r.Top)
                        e.Graphics.DrawString(label, Font, text, r.Right, r.Top)
                    Else
                        If s Is Series(0) Then e.Graphics.DrawString(p.AxisLabel, Font, text, r.Left, Height - 24)
                        e.Graphics.DrawString(label, Font, text, r.Left, r.Top - Font.Height)
                    End If
                Next
            End Using
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            ' These event args carry no Text, so no tooltip is ever shown, unlike the real chart,
            ' which displays the Text a handler sets.
            RaiseEvent GetToolTipText(Me, New ToolTipEventArgs(HitTest(e.X, e.Y)))
            Invalidate()
        End Sub
    End Class

End Namespace
