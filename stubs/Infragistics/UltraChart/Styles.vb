' Stand-in for the Infragistics chart (UltraChart), written from BabyMonitor's callers:
' the enums and the event argument type that Form1 and its designer code name.

Namespace Infragistics.UltraChart.[Shared].Styles

    Public Enum ChartType
        ColumnChart
        LineChart
        SplineChart
        ScatterChart
        StackAreaChart
        CompositeChart
        Composite = CompositeChart
    End Enum

    Public Enum AxisNumber
        X_Axis
        Y_Axis
        Y2_Axis
    End Enum

    Public Enum AxisDataType
        [String]
        Numeric
    End Enum

    Public Enum AxisRangeType
        Automatic
        Custom
    End Enum

    Public Enum AxisTickStyle
        Smart
        Percentage
    End Enum

    Public Enum AxisIntervalType
        Seconds
        Minutes
    End Enum

    Public Enum AxisLabelLayoutBehaviors
        [Auto]
    End Enum

    Public Enum TextOrientation
        Horizontal
        VerticalLeftFacing
    End Enum

    Public Enum LineDrawStyle
        Solid
        Dash
        Dot
    End Enum

    Public Enum ColorModels
        CustomLinear
        CustomSkin
    End Enum

    Public Enum ColorScaling
        Normal
    End Enum

    Public Enum GradientStyle
        None
        Vertical
        BackwardDiagonal
    End Enum

    Public Enum PaintElementType
        None
    End Enum

    Public Enum NullHandling
        InterpolateSimple
    End Enum

    Public Enum SymbolIcon
        Diamond
    End Enum

    Public Enum SymbolIconSize
        Large
    End Enum

    Public Enum MeasureType
        Percentage
    End Enum

End Namespace

Namespace Infragistics.UltraChart.Core.Layers

    Public Enum SetLabelAxisType
        Automatic
        ContinuousData
        GroupBySeries
    End Enum

End Namespace

Namespace Infragistics.UltraChart.[Shared].Events

    ' Form1 declares a ChartDataClicked handler with this argument type (not hooked to a chart).
    Public Class ChartDataEventArgs
        Inherits System.EventArgs
    End Class

End Namespace
