' Stand-in for CrystalDecisions.Windows.Forms (the Crystal report viewer): renders no report; its
' Text, drawn on the control, is the report's name and one "name = value" line per parameter.
Imports System.Drawing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private _source As Object

        Public Property ActiveViewIndex As Integer
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                ' A file path string throws InvalidCastException here; the real viewer accepts a
                ' path as well as a report object.
                Dim report As ReportDocument = value
                Text = ""
                If report IsNot Nothing Then
                    Dim lines As New List(Of String) From {report.GetType().Name}
                    For Each p In report.DataDefinition.ParameterFields
                        lines.Add(p.Name & " = " & Convert.ToString(p.Value))
                    Next
                    Text = String.Join(Environment.NewLine, lines)
                End If
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using brush As New SolidBrush(ForeColor)
                e.Graphics.DrawString(Text, Font, brush, 10, 10)
            End Using
        End Sub
    End Class

End Namespace
