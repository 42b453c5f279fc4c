' Stand-in for the MS chart control (System.Windows.Forms.DataVisualization.Charting), which Mono
' only ships as a skeleton that throws. Enumerations: only the values the program sets, and the
' default of each where it differs.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>How a series is drawn: Line joins the points, StepLine runs flat to the next X and then up or down.</summary>
    Public Enum SeriesChartType
        Line
        StepLine
    End Enum

    ''' <summary>Where a legend sits in the chart (default Right).</summary>
    Public Enum Docking
        Right
        Top
    End Enum

    ''' <summary>Stored only; backgrounds are painted plain.</summary>
    Public Enum GradientStyle
        None
        VerticalCenter
    End Enum

    ''' <summary>Line style of a grid.</summary>
    Public Enum ChartDashStyle
        Solid
        DashDotDot
    End Enum

    ''' <summary>Stored only; the stand-in draws no background images.</summary>
    Public Enum ChartImageWrapMode
        Scaled
    End Enum

    ''' <summary>Stored only; every X value becomes the label of a point placed by its index.</summary>
    Public Enum ChartValueType
        Auto
        [Double]
    End Enum

    ''' <summary>Stored only.</summary>
    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    ''' <summary>Stored only; the stand-in always fits the number of intervals to the size of the area.</summary>
    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

End Namespace
