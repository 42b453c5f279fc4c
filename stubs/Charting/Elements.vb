' Stand-in for the MS chart control (System.Windows.Forms.DataVisualization.Charting), which Mono
' only ships as a skeleton that throws. The parts of a chart: areas with their axes, series with
' their points, titles and legends, and the collections the chart keeps them in. Only the members
' the program uses; changes made while the chart is shown repaint it.

Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>Base of the named parts of a chart; knows the chart it was added to, to repaint it.</summary>
    Public MustInherit Class ChartNamedElement
        Private _name As String = ""
        Friend Chart As Chart

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
                Repaint()
            End Set
        End Property

        Friend Sub Repaint()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub
    End Class

    ''' <summary>Chart.ChartAreas, .Series, .Titles and .Legends: adding or removing repaints the chart.</summary>
    Public Class ChartElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Chart = _chart
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            item.Chart = _chart
            MyBase.SetItem(index, item)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Invalidate()
        End Sub
    End Class

    ''' <summary>A plotting area with an X and a Y axis; the series name it in Series.ChartArea.</summary>
    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        ''' <summary>Fills the plot inside the axes; Empty or Transparent leaves the chart's background.</summary>
        Public Property BackColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageWrapMode As ChartImageWrapMode
    End Class

    Public Class Axis
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property LogarithmBase As Double = 10.0
        ''' <summary>Drawn between the labelled grid lines (five steps to each) when Enabled.</summary>
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property ScaleView As New AxisScaleView
    End Class

    Public Class Grid
        Public Property Enabled As Boolean
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class AxisScaleView
        Public Property MinSizeType As DateTimeIntervalType
        Public Property SizeType As DateTimeIntervalType
    End Class

    ''' <summary>A data series drawn in the area named by ChartArea and listed in the legend named by Legend.</summary>
    Public Class Series
        Inherits ChartNamedElement
        Private _chartType As SeriesChartType = SeriesChartType.Line
        Private _borderWidth As Integer = 1

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public ReadOnly Property Points As DataPointCollection
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        ''' <summary>Colour of the line; Empty takes one from a small palette by the series' place in the chart.</summary>
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType

        Public Property ChartType As SeriesChartType
            Get
                Return _chartType
            End Get
            Set(value As SeriesChartType)
                _chartType = value
                Repaint()
            End Set
        End Property

        ''' <summary>Width of the line in pixels.</summary>
        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                _borderWidth = value
                Repaint()
            End Set
        End Property
    End Class

    ''' <summary>One point: its X as the text under the axis, placed by its index; its Y value.</summary>
    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>
        ''' Adds a point and returns its index. The program passes X as text (times like "1.50"): it is
        ''' kept as the point's axis label and the points are spaced by their index. Y is taken as a number.
        ''' </summary>
        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint With {.AxisLabel = CStr(xValue), .YValues = New Double() {If(yValue Is Nothing, 0.0, CDbl(yValue))}})
            Return Count - 1
        End Function

        ''' <summary>Repaints the chart.</summary>
        Public Sub Invalidate()
            _series.Repaint()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            _series.Repaint()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Repaint()
        End Sub
    End Class

    ''' <summary>A line of text above the chart areas; titles stack from the top in the order added.</summary>
    Public Class Title
        Inherits ChartNamedElement
        Private _text As String = ""

        Public Property Font As Font = New Font("Microsoft Sans Serif", 8.0!)
        ''' <summary>Fills the title's line across the chart; Empty leaves the chart's background.</summary>
        Public Property BackColor As Color = Color.Empty

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Repaint()
            End Set
        End Property
    End Class

    ''' <summary>Lists the series that name it, each with a stroke of its colour, on the right side or at the top.</summary>
    Public Class Legend
        Inherits ChartNamedElement
        Public Property Enabled As Boolean = True
        Public Property Docking As Docking = Docking.Right
        ''' <summary>Near, Center or Far along the side the legend is docked to.</summary>
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property BackColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle
    End Class

End Namespace
