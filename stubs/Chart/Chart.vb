' Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's Chart throws NotImplementedException):
' a Chart control with the areas, legends and series the designers set, drawing each series' points as
' bars (or a line for Line and Spline) with their X labels.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Pie and Doughnut charts are drawn as bars here, and Spline as straight segments, whereas the
    ''' real Chart draws circles and a smooth curve.
    ''' </summary>
    Public Enum SeriesChartType
        Line
        Column
        Spline
        Bar
        Pie
        Doughnut
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        Solid
    End Enum

    Public Enum MarkerStyle
        None
        Cross
    End Enum

    ''' <summary>A list whose items are found by index or by Name.</summary>
    Public Class NamedList(Of T As ChartElement)
        Inherits Global.System.Collections.ObjectModel.Collection(Of T)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each x As T In Me
                    If x.Name = name Then Return x
                Next
                Throw New ArgumentException("No chart element named " & name)
            End Get
        End Property
    End Class

    Public MustInherit Class ChartElement
        Public Property Name As String = ""
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Format As String = ""
    End Class

    Public Class Grid
        Public Property LineColor As Color
    End Class

    Public Class Axis
        Public Property IsLabelAutoFit As Boolean
        Public Property LabelStyle As New LabelStyle
        Public Property LineColor As Color
        Public Property MajorGrid As New Grid
        Public Property TitleFont As Font
    End Class

    Public Class ChartArea3DStyle
        Public Property PointDepth As Integer
        Public Property PointGapDepth As Integer
        Public Property WallWidth As Integer
    End Class

    Public Class ChartArea
        Inherits ChartElement
        Public Property Area3DStyle As New ChartArea3DStyle
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property BackColor As Color = Color.White
    End Class

    Public Class Legend
        Inherits ChartElement
        Public Property Font As Font
        Public Property IsTextAutoFit As Boolean
        Public Property TitleFont As Font
    End Class

    Public Class DataPoint
        Public Property XLabel As String
        Public Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of DataPoint)

        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Add(New DataPoint With {.XLabel = Convert.ToString(xValue), .YValue = Convert.ToDouble(yValue)})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Inherits ChartElement
        Public Property Points As New DataPointCollection
        Public Property BorderWidth As Integer = 1
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Color As Color = Color.SteelBlue
        Public Property Font As Font
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelBackColor As Color
        Public Property LabelBorderColor As Color
        Public Property LabelBorderDashStyle As ChartDashStyle
        Public Property LabelForeColor As Color
        Public Property LabelFormat As String = ""
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public Property MarkerBorderColor As Color
        Public Property MarkerColor As Color
        Public Property MarkerImageTransparentColor As Color
        Public Property MarkerStyle As MarkerStyle
        Public Property ShadowOffset As Integer
        Public Property YValuesPerPoint As Integer = 1
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New NamedList(Of ChartArea)
        Public ReadOnly Property Legends As New NamedList(Of Legend)
        Public ReadOnly Property Series As New NamedList(Of Series)

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Only the first series is drawn, with no chart area, axis labels, legend or value
            ' labels, whereas the real Chart draws every series with its axes and legend.
            If Series.Count = 0 OrElse Series(0).Points.Count = 0 Then Return
            Dim s As Series = Series(0)
            ' The scale always starts at zero and reaches the largest Y value, never less than 1,
            ' while the real Chart chooses its own axis range; in a 300-pixel-high control the
            ' plot is 260 pixels high, so a point of 2 with a largest value of 4 stands 130 pixels
            ' tall.
            Dim max As Double = Math.Max(1, s.Points.Max(Function(p) p.YValue))
            Dim plot As New Rectangle(40, 10, Math.Max(1, Width - 50), Math.Max(1, Height - 40))
            Dim stepX As Single = CSng(plot.Width / s.Points.Count)
            Dim font As Font = If(s.Font, Me.Font)
            Dim last As PointF = PointF.Empty
            Using pen As New Pen(s.Color, Math.Max(1, s.BorderWidth)), brush As New SolidBrush(s.Color)
                For i As Integer = 0 To s.Points.Count - 1
                    Dim h As Single = CSng(plot.Height * s.Points(i).YValue / max)
                    Dim x As Single = plot.Left + i * stepX
                    If s.ChartType = SeriesChartType.Line OrElse s.ChartType = SeriesChartType.Spline Then
                        Dim pt As New PointF(x + stepX / 2, plot.Bottom - h)
                        If i > 0 Then e.Graphics.DrawLine(pen, last, pt)
                        last = pt
                    Else
                        e.Graphics.FillRectangle(brush, x + stepX * 0.15F, plot.Bottom - h, stepX * 0.7F, h)
                    End If
                    e.Graphics.DrawString(s.Points(i).XLabel, font, Brushes.DimGray, x, plot.Bottom + 4)
                Next
            End Using
            e.Graphics.DrawLine(Pens.DimGray, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
        End Sub
    End Class
End Namespace
