' Stand-in for the Infragistics chart (UltraChart), written from BabyMonitor's callers:
' the appearance objects Form1 builds (areas, axes, layers, paint elements, legend) and the
' chart's designer settings, which are kept as plain properties.
Imports System.Drawing
Imports System.Collections.Generic
Imports Infragistics.UltraChart.Shared.Styles
Imports Infragistics.UltraChart.Core.Layers
Imports Infragistics.UltraChart.Data.Series

Namespace Infragistics.UltraChart.Resources.Appearance

    Public Class PaintElement
        Public Sub New()
        End Sub

        Public Sub New(ByVal fill As Color)
            Me.Fill = fill
        End Sub

        Public Property Fill As Color
        Public Property FillOpacity As Byte = 255
        Public Property FillStopColor As Color
        Public Property FillGradientStyle As GradientStyle
        Public Property Stroke As Color
        Public Property StrokeOpacity As Byte = 255
        Public Property StrokeWidth As Integer = 1
        Public Property ElementType As PaintElementType
    End Class

    ''' <summary>
    ''' This class has no settings and does nothing in this stub. UltraChart's GradientEffect shades
    ''' the chart's paint elements with a gradient when it is added to the chart's effects.
    ''' </summary>
    Public Class GradientEffect
    End Class

    Public Class StrokeEffect
        Public Property StrokeColor As Color
        Public Property StrokeOpacity As Byte = 255
    End Class

    Public Class ShadowEffect
        Public Property Angle As Integer
    End Class

    Public Class LabelLayout
        Public Property Behavior As AxisLabelLayoutBehaviors
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property FontColor As Color
        Public Property FormatString As String = ""
        Public Property HorizontalAlign As StringAlignment
        Public Property VerticalAlign As StringAlignment = StringAlignment.Center
        Public Property Orientation As TextOrientation
        Public Property Visible As Boolean = True
        Public ReadOnly Property Layout As New LabelLayout
    End Class

    Public Class AxisLabels
        Inherits LabelStyle
        ' "<ITEM_LABEL>" or "<DATA_VALUE:format>"
        Public Property ItemFormatString As String = ""
        Public ReadOnly Property SeriesLabels As New LabelStyle
    End Class

    Public Class GridLines
        Public Property Visible As Boolean
        Public Property Color As Color = Color.Gainsboro
        Public Property AlphaLevel As Byte = 255
        Public Property DrawStyle As LineDrawStyle
    End Class

    Public Class MarginItem
        Public Property Value As Double
    End Class

    Public Class AxisMargin
        Public ReadOnly Property Far As New MarginItem
    End Class

    ' An axis of a composite chart area, and also each of the chart's own axes (Axis.X, Axis.Y...).
    Public Class AxisItem
        Public Sub New()
            MajorGridLines.Visible = True
        End Sub

        Public Property OrientationType As AxisNumber
        Public Property DataType As AxisDataType
        Public Property SetLabelAxisType As SetLabelAxisType
        Public Property Extent As Integer
        Public Property LineThickness As Integer = 1
        Public Property LineColor As Color = Color.Gray
        Public Property Visible As Boolean = True
        Public Property TickmarkStyle As AxisTickStyle
        Public Property TickmarkInterval As Double
        Public Property TickmarkIntervalType As AxisIntervalType
        Public Property RangeType As AxisRangeType
        Public Property RangeMin As Double
        Public Property RangeMax As Double
        Public ReadOnly Property Labels As New AxisLabels
        Public ReadOnly Property MajorGridLines As New GridLines
        Public ReadOnly Property MinorGridLines As New GridLines
        Public ReadOnly Property Margin As New AxisMargin
    End Class

    Public Class ChartArea
        Public Property Key As String = ""
        Public Property PE As New PaintElement
        Public Property GridPE As New PaintElement
        Public ReadOnly Property Axes As New List(Of AxisItem)
    End Class

    Public Class LineChartAppearance
        Public Property Thickness As Integer = 1
        Public Property DrawStyle As LineDrawStyle
        Public Property MidPointAnchors As Boolean
        Public Property TreatDateTimeAsString As Boolean
    End Class

    Public Class SplineChartAppearance
        Inherits LineChartAppearance
    End Class

    Public Class LineAppearance
        Public Property Thickness As Integer = 1
    End Class

    Public Class ScatterChartAppearance
        Public Property Icon As SymbolIcon
        Public Property IconSize As SymbolIconSize
        Public Property ConnectWithLines As Boolean
        Public Property NullHandling As NullHandling
        Public ReadOnly Property LineAppearance As New LineAppearance
    End Class

    ' One layer of a composite chart: its series drawn as ChartType in ChartArea against AxisX/AxisY.
    Public Class ChartLayerAppearance
        Public Property ChartType As ChartType
        Public Property ChartArea As ChartArea
        Public Property AxisX As AxisItem
        Public Property AxisY As AxisItem
        Public Property ChartTypeAppearance As Object
        Public Property SwapRowsAndColumns As Boolean
        Public Property Key As String = ""
        Public Property ChartAreaKey As String = ""
        Public Property SeriesList As String = ""
        Public ReadOnly Property Series As New List(Of ISeries)
    End Class

    Public Class BorderAppearance
        Public Property Color As Color
        Public Property CornerRadius As Integer
        Public Property Thickness As Integer = 1
    End Class

    Public Class CompositeLegend
        Public ReadOnly Property ChartLayers As New List(Of ChartLayerAppearance)
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public Property Bounds As Rectangle
        Public Property BoundsMeasureType As MeasureType
        Public ReadOnly Property PE As New PaintElement
        Public ReadOnly Property Border As New BorderAppearance
    End Class

    Public Class CompositeChartAppearance
        Public ReadOnly Property Series As New List(Of ISeries)
        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property ChartLayers As New List(Of ChartLayerAppearance)
        Public ReadOnly Property Legends As New List(Of CompositeLegend)
    End Class

    Public Class AxisAppearance
        Public Property BackColor As Color
        Public Property PE As New PaintElement
        Public ReadOnly Property X As New AxisItem
        Public ReadOnly Property Y As New AxisItem
        Public ReadOnly Property Z As New AxisItem
        Public ReadOnly Property X2 As New AxisItem
        Public ReadOnly Property Y2 As New AxisItem
        Public ReadOnly Property Z2 As New AxisItem
    End Class

    Public Class ChartTitle
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Font As Font
        Public Property FontColor As Color
        Public Property HorizontalAlign As StringAlignment
        Public Property VerticalAlign As StringAlignment = StringAlignment.Center
    End Class

    Public Class SkinAppearance
        Public Property ApplyRowWise As Boolean
        Public ReadOnly Property PEs As New List(Of PaintElement)
    End Class

    Public Class ColorModelAppearance
        Public Property AlphaLevel As Byte = 255
        Public Property ColorBegin As Color
        Public Property ColorEnd As Color
        Public Property ModelStyle As ColorModels
        Public Property Scaling As ColorScaling
        Public ReadOnly Property Skin As New SkinAppearance
    End Class

    Public Class EffectsAppearance
        Public Property Enabled As Boolean = True
        Public ReadOnly Property Effects As New List(Of Object)
    End Class

    Public Class LegendAppearance
        Public Property BackgroundColor As Color
        Public Property BorderThickness As Integer
        Public Property Font As Font
        Public Property FontColor As Color
    End Class

    Public Class TooltipsAppearance
        Public Property FontColor As Color
        Public Property HighlightFillColor As Color
        Public Property HighlightOutlineColor As Color
    End Class

End Namespace
