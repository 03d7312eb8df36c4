' Stand-in for the Infragistics chart control (UltraChart), written from BabyMonitor's callers.
' It draws with GDI+ what it is given: either DataSource (first column = row labels, the other
' columns = values) as a column, line or area chart, or the composite chart Form1 builds in code
' (areas, axes, layers of series) with each layer's series as columns, lines or points. Titles
' and composite legends are drawn too; the other designer settings are only kept.
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Windows.Forms
Imports Infragistics.UltraChart.Resources.Appearance
Imports Infragistics.UltraChart.Shared.Styles
Imports Infragistics.UltraChart.Data.Series

Namespace Infragistics.Win.UltraWinChart

    Public Class ChartData
        Private ReadOnly _owner As Control
        Private _swap As Boolean

        Friend Sub New(ByVal owner As Control)
            _owner = owner
        End Sub

        ' False: one group per value column, one bar per row. True: one group per row.
        Public Property SwapRowsAndColumns As Boolean
            Get
                Return _swap
            End Get
            Set(ByVal value As Boolean)
                _swap = value
                _owner.Invalidate()
            End Set
        End Property

        Public Property ZeroAligned As Boolean
        Public Property UseRowLabelsColumn As Boolean
    End Class

    Public Class UltraChart
        Inherits Control
        Implements ISupportInitialize

        Private _chartType As ChartType = ChartType.ColumnChart
        Private _dataSource As Object
        Private _axis As New AxisAppearance
        Private ReadOnly _seriesColors As New Dictionary(Of ISeries, Color)
        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.Crimson, Color.MediumPurple, Color.Goldenrod}

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            Data = New ChartData(Me)
            TitleLeft.Visible = False
            TitleRight.Visible = False
        End Sub

        Public Property ChartType As ChartType
            Get
                Return _chartType
            End Get
            Set(ByVal value As ChartType)
                _chartType = value
                Invalidate()
            End Set
        End Property

        ' A DataTable, DataView or DataSet (its first table).
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property Data As ChartData
        Public ReadOnly Property CompositeChart As New CompositeChartAppearance
        Public ReadOnly Property TitleTop As New ChartTitle
        Public ReadOnly Property TitleBottom As New ChartTitle
        Public ReadOnly Property TitleLeft As New ChartTitle
        Public ReadOnly Property TitleRight As New ChartTitle
        Public ReadOnly Property ColorModel As New ColorModelAppearance
        Public ReadOnly Property Effects As New EffectsAppearance
        Public ReadOnly Property Legend As New LegendAppearance
        Public ReadOnly Property Tooltips As New TooltipsAppearance
        Public ReadOnly Property Border As New BorderAppearance

        Public ReadOnly Property Axis As AxisAppearance
            Get
                Return _axis
            End Get
        End Property

        Public ReadOnly Property Series As List(Of ISeries)
            Get
                Return CompositeChart.Series
            End Get
        End Property

        ' Puts the chart's own axes back to their defaults before Form1 rebuilds a chart.
        Public Sub ResetAxis()
            _axis = New AxisAppearance
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

#Region "Drawing"

        ' What one layer draws, with its series already read into numbers.
        Private Class PlotLayer
            Public Kind As ChartType
            Public AxisX As AxisItem
            Public AxisY As AxisItem
            Public NumericX As Boolean
            Public Thickness As Integer = 2
            Public Dash As LineDrawStyle
            Public Joined As Boolean
            Public Series As New List(Of PlotSeries)
        End Class

        Private Class PlotSeries
            Public Color As Color
            Public Labels As New List(Of String)
            Public Xs As New List(Of Double)
            Public Ys As New List(Of Double)
        End Class

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using p As New Pen(If(Border.Color.IsEmpty, Color.Gray, Border.Color))
                g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            Dim r As New Rectangle(4, 4, Width - 8, Height - 8)
            r = DrawTitle(g, TitleTop, r, 0)
            r = DrawTitle(g, TitleBottom, r, 1)
            r = DrawTitle(g, TitleLeft, r, 2)
            r = DrawTitle(g, TitleRight, r, 3)
            _seriesColors.Clear()
            If ChartType = ChartType.CompositeChart Then
                Dim index As Integer = 0
                For Each area As ChartArea In CompositeChart.ChartAreas
                    Dim layers As New List(Of PlotLayer)
                    For Each layer As ChartLayerAppearance In CompositeChart.ChartLayers
                        If layer.ChartArea Is area AndAlso layer.AxisX IsNot Nothing AndAlso layer.AxisY IsNot Nothing AndAlso layer.Series.Count > 0 Then
                            layers.Add(FromLayer(layer, index))
                        End If
                    Next
                    DrawPlot(g, r, layers)
                Next
                For Each lg As CompositeLegend In CompositeChart.Legends
                    DrawLegend(g, lg)
                Next
            Else
                DrawPlot(g, r, FromDataSource())
            End If
        End Sub

        Private Function DrawTitle(ByVal g As Graphics, ByVal t As ChartTitle, ByVal r As Rectangle, ByVal side As Integer) As Rectangle
            If Not t.Visible OrElse String.IsNullOrEmpty(t.Text) OrElse r.Width < 10 OrElse r.Height < 10 Then Return r
            Dim f As Font = If(t.Font, Font)
            Dim h As Integer = CInt(g.MeasureString(t.Text, f, If(side < 2, r.Width, r.Height)).Height) + 4
            Using b As New SolidBrush(If(t.FontColor.IsEmpty, ForeColor, t.FontColor)), sf As New StringFormat
                sf.Alignment = t.HorizontalAlign
                sf.LineAlignment = t.VerticalAlign
                Select Case side
                    Case 0
                        g.DrawString(t.Text, f, b, New RectangleF(r.X, r.Y, r.Width, h), sf)
                        Return New Rectangle(r.X, r.Y + h, r.Width, r.Height - h)
                    Case 1
                        g.DrawString(t.Text, f, b, New RectangleF(r.X, r.Bottom - h, r.Width, h), sf)
                        Return New Rectangle(r.X, r.Y, r.Width, r.Height - h)
                    Case Else
                        ' Left title reads upwards, right title downwards.
                        Dim state As GraphicsState = g.Save()
                        g.TranslateTransform(If(side = 2, r.X, r.Right - h) + h / 2.0F, r.Y + r.Height / 2.0F)
                        g.RotateTransform(If(side = 2, -90, 90))
                        g.DrawString(t.Text, f, b, New RectangleF(-r.Height / 2.0F, -h / 2.0F, r.Height, h), sf)
                        g.Restore(state)
                        If side = 2 Then Return New Rectangle(r.X + h, r.Y, r.Width - h, r.Height)
                        Return New Rectangle(r.X, r.Y, r.Width - h, r.Height)
                End Select
            End Using
        End Function

        Private Function FromLayer(ByVal layer As ChartLayerAppearance, ByRef index As Integer) As PlotLayer
            Dim p As New PlotLayer With {.Kind = layer.ChartType, .AxisX = layer.AxisX, .AxisY = layer.AxisY}
            If TypeOf layer.ChartTypeAppearance Is LineChartAppearance Then
                Dim look As LineChartAppearance = layer.ChartTypeAppearance
                p.Thickness = look.Thickness
                p.Dash = look.DrawStyle
            ElseIf TypeOf layer.ChartTypeAppearance Is ScatterChartAppearance Then
                Dim look As ScatterChartAppearance = layer.ChartTypeAppearance
                p.Thickness = look.LineAppearance.Thickness
                p.Joined = look.ConnectWithLines
            End If
            p.NumericX = True
            For Each s As ISeries In layer.Series
                Dim ps As New PlotSeries With {.Color = SeriesColor(s.PEs, index, CompositeChart.Series.Count)}
                index += 1
                _seriesColors(s) = ps.Color
                If TypeOf s Is XYSeries Then
                    Dim xy As XYSeries = s
                    For Each row As DataRowView In ViewOf(xy.Data.DataSource)
                        ps.Labels.Add("")
                        ps.Xs.Add(ToNumber(Cell(row, xy.Data.ValueXColumn)))
                        ps.Ys.Add(ToNumber(Cell(row, xy.Data.ValueYColumn)))
                    Next
                Else
                    Dim ns As NumericSeries = s
                    If ns.Data.DataSource Is Nothing Then
                        For Each pt As NumericDataPoint In ns.Points
                            ps.Labels.Add(pt.Label)
                            ps.Xs.Add(ToNumber(pt.Label))
                            ps.Ys.Add(If(pt.Empty, Double.NaN, pt.Value))
                        Next
                    Else
                        For Each row As DataRowView In ViewOf(ns.Data.DataSource)
                            Dim label As Object = Cell(row, ns.Data.LabelColumn)
                            ps.Labels.Add(If(label Is Nothing OrElse IsDBNull(label), "", Convert.ToString(label)))
                            ps.Xs.Add(ToNumber(label))
                            ps.Ys.Add(ToNumber(Cell(row, ns.Data.ValueColumn)))
                        Next
                    End If
                    ' Point labels are placed by value only on a numeric X axis.
                    p.NumericX = p.NumericX AndAlso layer.AxisX.DataType = AxisDataType.Numeric AndAlso Not ps.Xs.Exists(Function(x) Double.IsNaN(x))
                End If
                p.Series.Add(ps)
            Next
            Return p
        End Function

        Private Function FromDataSource() As List(Of PlotLayer)
            Dim p As New PlotLayer With {.Kind = ChartType, .AxisX = Axis.X, .AxisY = Axis.Y}
            Dim view As DataView = ViewOf(DataSource)
            If view.Table IsNot Nothing AndAlso view.Table.Columns.Count > 1 Then
                Dim cols As DataColumnCollection = view.Table.Columns
                Dim swap As Boolean = Data.SwapRowsAndColumns
                Dim nSeries As Integer = If(swap, cols.Count - 1, view.Count)
                Dim nItems As Integer = If(swap, view.Count, cols.Count - 1)
                For i As Integer = 0 To nSeries - 1
                    Dim ps As New PlotSeries With {.Color = SeriesColor(Nothing, i, nSeries)}
                    For j As Integer = 0 To nItems - 1
                        Dim row As Integer = If(swap, j, i)
                        Dim col As Integer = If(swap, i, j) + 1
                        ps.Labels.Add(If(swap, Convert.ToString(view(row)(0)), cols(col).ColumnName))
                        ps.Xs.Add(Double.NaN)
                        ps.Ys.Add(ToNumber(view(row)(col)))
                        ' A stacked area adds each series on top of the ones before it.
                        If ChartType = ChartType.StackAreaChart AndAlso i > 0 AndAlso Not Double.IsNaN(p.Series(i - 1).Ys(j)) Then
                            ps.Ys(j) = If(Double.IsNaN(ps.Ys(j)), 0, ps.Ys(j)) + p.Series(i - 1).Ys(j)
                        End If
                    Next
                    p.Series.Add(ps)
                Next
            End If
            Return New List(Of PlotLayer) From {p}
        End Function

        Private Shared Function ViewOf(ByVal source As Object) As DataView
            If TypeOf source Is DataSet AndAlso CType(source, DataSet).Tables.Count > 0 Then source = CType(source, DataSet).Tables(0)
            If TypeOf source Is DataTable Then Return CType(source, DataTable).DefaultView
            If TypeOf source Is DataView Then Return CType(source, DataView)
            Return New DataView
        End Function

        Private Shared Function Cell(ByVal row As DataRowView, ByVal column As String) As Object
            If String.IsNullOrEmpty(column) Then Return Nothing
            Return row(column)
        End Function

        Private Shared Function ToNumber(ByVal value As Object) As Double
            Dim d As Double
            If value Is Nothing OrElse IsDBNull(value) Then Return Double.NaN
            If Double.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
            Return Double.NaN
        End Function

        ' The series' own paint element, else the chart's colour model (skin, or begin to end colour).
        Private Function SeriesColor(ByVal pes As List(Of PaintElement), ByVal index As Integer, ByVal count As Integer) As Color
            If pes IsNot Nothing AndAlso pes.Count > 0 Then Return Color.FromArgb(pes(0).FillOpacity, pes(0).Fill)
            Dim c As Color = Palette(index Mod Palette.Length)
            With ColorModel
                If .ModelStyle = ColorModels.CustomSkin AndAlso .Skin.PEs.Count > 0 Then
                    c = .Skin.PEs(index Mod .Skin.PEs.Count).Fill
                ElseIf Not .ColorBegin.IsEmpty Then
                    Dim b As Color = .ColorBegin
                    Dim e As Color = If(.ColorEnd.IsEmpty, b, .ColorEnd)
                    Dim t As Double = If(count > 1, index / (count - 1), 0)
                    c = Color.FromArgb(CInt(b.R + (CInt(e.R) - b.R) * t), CInt(b.G + (CInt(e.G) - b.G) * t), CInt(b.B + (CInt(e.B) - b.B) * t))
                End If
                Return Color.FromArgb(.AlphaLevel, c)
            End With
        End Function

        ' The axis' custom range when it has one, else the span of the values.
        Private Shared Function Range(ByVal axis As AxisItem, ByVal values As List(Of Double), ByVal withZero As Boolean) As Double()
            If axis.RangeType = AxisRangeType.Custom AndAlso axis.RangeMax > axis.RangeMin Then Return New Double() {axis.RangeMin, axis.RangeMax}
            Dim lo As Double = Double.MaxValue, hi As Double = Double.MinValue
            For Each v As Double In values
                If Not Double.IsNaN(v) Then
                    lo = Math.Min(lo, v)
                    hi = Math.Max(hi, v)
                End If
            Next
            If lo > hi Then
                lo = 0
                hi = 1
            End If
            If withZero Then
                lo = Math.Min(lo, 0)
                hi = Math.Max(hi, 0)
            End If
            If hi = lo Then hi = lo + 1
            Return New Double() {lo, hi}
        End Function

        Private Shared Function NiceStep(ByVal span As Double) As Double
            Dim raw As Double = span / 5
            Dim mag As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each m As Integer In New Integer() {1, 2, 5}
                If raw <= m * mag Then Return m * mag
            Next
            Return 10 * mag
        End Function

        Private Shared Function Ticks(ByVal range As Double()) As List(Of Double)
            Dim result As New List(Of Double)
            Dim stp As Double = NiceStep(range(1) - range(0))
            Dim v As Double = Math.Ceiling(range(0) / stp - 0.000001) * stp
            While v <= range(1) + stp * 0.000001
                result.Add(v)
                v += stp
            End While
            Return result
        End Function

        ' "<DATA_VALUE:###0>" formats the value with ###0.
        Private Shared Function FormatValue(ByVal axis As AxisItem, ByVal v As Double) As String
            Dim f As String = axis.Labels.ItemFormatString
            Dim i As Integer = If(f Is Nothing, -1, f.IndexOf("<DATA_VALUE:"))
            If i >= 0 AndAlso f.IndexOf(">", i) > i Then Return v.ToString(f.Substring(i + 12, f.IndexOf(">", i) - i - 12))
            Return v.ToString("0.##")
        End Function

        Private Shared Function MakePen(ByVal c As Color, ByVal width As Integer, ByVal style As LineDrawStyle) As Pen
            Dim p As New Pen(c, Math.Max(1, width))
            If style = LineDrawStyle.Dash Then p.DashStyle = DashStyle.Dash
            If style = LineDrawStyle.Dot Then p.DashStyle = DashStyle.Dot
            Return p
        End Function

        ' Draws the layers of one area inside r: grid, series, then axis lines and labels.
        Private Sub DrawPlot(ByVal g As Graphics, ByVal r As Rectangle, ByVal layers As List(Of PlotLayer))
            Dim xAxis As AxisItem = Nothing, yLeft As AxisItem = Nothing, yRight As AxisItem = Nothing
            For Each p As PlotLayer In layers
                If xAxis Is Nothing Then xAxis = p.AxisX
                If p.AxisY.OrientationType = AxisNumber.Y2_Axis Then
                    If yRight Is Nothing Then yRight = p.AxisY
                ElseIf yLeft Is Nothing Then
                    yLeft = p.AxisY
                End If
            Next
            If xAxis Is Nothing Then Return

            ' Value ranges: one per Y axis, and one per X axis that places points by value.
            Dim ranges As New Dictionary(Of AxisItem, Double())
            For Each p As PlotLayer In layers
                If Not ranges.ContainsKey(p.AxisY) Then
                    Dim values As New List(Of Double)
                    Dim withZero As Boolean = Data.ZeroAligned
                    For Each q As PlotLayer In layers
                        If q.AxisY Is p.AxisY Then
                            For Each s As PlotSeries In q.Series
                                values.AddRange(s.Ys)
                            Next
                            withZero = withZero OrElse q.Kind = ChartType.ColumnChart OrElse q.Kind = ChartType.StackAreaChart
                        End If
                    Next
                    ranges(p.AxisY) = Range(p.AxisY, values, withZero)
                End If
                If p.NumericX AndAlso Not ranges.ContainsKey(p.AxisX) Then
                    Dim values As New List(Of Double)
                    For Each q As PlotLayer In layers
                        If q.AxisX Is p.AxisX AndAlso q.NumericX Then
                            For Each s As PlotSeries In q.Series
                                values.AddRange(s.Xs)
                            Next
                        End If
                    Next
                    ranges(p.AxisX) = Range(p.AxisX, values, False)
                End If
            Next

            ' Room for the axis labels: the axes' Extent, or more when the labels need it.
            Dim left As Integer = AxisRoom(g, yLeft, ranges)
            Dim right As Integer = AxisRoom(g, yRight, ranges)
            Dim bottom As Integer = Math.Max(xAxis.Extent, If(xAxis.Labels.Font, Font).Height + 6)
            Dim plot As New Rectangle(r.X + left, r.Y + 8, r.Width - left - right, r.Height - bottom - 8)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            If Not Axis.BackColor.IsEmpty Then
                Using b As New SolidBrush(Axis.BackColor)
                    g.FillRectangle(b, plot)
                End Using
            End If

            Dim labelFont As Font
            ' Horizontal grid lines at the ticks of the first Y axis.
            Dim gridAxis As AxisItem = If(yLeft, yRight)
            If gridAxis.MajorGridLines.Visible Then
                Using pen As Pen = MakePen(Color.FromArgb(gridAxis.MajorGridLines.AlphaLevel, gridAxis.MajorGridLines.Color), 1, gridAxis.MajorGridLines.DrawStyle)
                    For Each v As Double In Ticks(ranges(gridAxis))
                        Dim y As Single = MapY(plot, ranges(gridAxis), v)
                        g.DrawLine(pen, plot.Left, y, plot.Right, y)
                    Next
                End Using
            End If

            Dim clip As Region = g.Clip
            g.SetClip(plot)
            For Each p As PlotLayer In layers
                DrawLayer(g, plot, p, ranges)
            Next
            g.Clip = clip

            ' Axis lines.
            Using pen As New Pen(xAxis.LineColor, Math.Max(1, xAxis.LineThickness))
                g.DrawLine(pen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            End Using
            For Each ya As AxisItem In New AxisItem() {yLeft, yRight}
                If ya IsNot Nothing AndAlso ya.Visible Then
                    Dim x As Integer = If(ya Is yLeft, plot.Left, plot.Right)
                    labelFont = If(ya.Labels.Font, Font)
                    Using pen As New Pen(ya.LineColor, Math.Max(1, ya.LineThickness)), b As New SolidBrush(If(ya.Labels.FontColor.IsEmpty, Color.DimGray, ya.Labels.FontColor)), sf As New StringFormat
                        g.DrawLine(pen, x, plot.Top, x, plot.Bottom)
                        sf.Alignment = If(ya Is yLeft, StringAlignment.Far, StringAlignment.Near)
                        sf.LineAlignment = StringAlignment.Center
                        If ya.Labels.Visible Then
                            For Each v As Double In Ticks(ranges(ya))
                                Dim y As Single = MapY(plot, ranges(ya), v)
                                g.DrawString(FormatValue(ya, v), labelFont, b, If(ya Is yLeft, x - 3, x + 3), y, sf)
                            Next
                        End If
                    End Using
                End If
            Next

            ' X labels: the first layer's point labels, or value ticks on a numeric X axis.
            If xAxis.Visible AndAlso xAxis.Labels.Visible AndAlso layers(0).Series.Count > 0 Then
                labelFont = If(xAxis.Labels.Font, Font)
                Using b As New SolidBrush(If(xAxis.Labels.FontColor.IsEmpty, Color.DimGray, xAxis.Labels.FontColor)), sf As New StringFormat
                    sf.Alignment = StringAlignment.Center
                    If layers(0).NumericX Then
                        For Each v As Double In Ticks(ranges(xAxis))
                            g.DrawString(v.ToString("0.##"), labelFont, b, MapX(plot, ranges(xAxis), v), plot.Bottom + 3, sf)
                        Next
                    Else
                        Dim labels As List(Of String) = layers(0).Series(0).Labels
                        Dim slot As Single = plot.Width / Math.Max(1, labels.Count)
                        Dim widest As Single = 1
                        For Each s As String In labels
                            widest = Math.Max(widest, g.MeasureString(s, labelFont).Width)
                        Next
                        ' Labels that would overlap are skipped.
                        Dim every As Integer = Math.Max(1, CInt(Math.Ceiling((widest + 4) / slot)))
                        For i As Integer = 0 To labels.Count - 1 Step every
                            g.DrawString(labels(i), labelFont, b, plot.Left + (i + 0.5F) * slot, plot.Bottom + 3, sf)
                        Next
                    End If
                End Using
            End If
        End Sub

        Private Function AxisRoom(ByVal g As Graphics, ByVal ya As AxisItem, ByVal ranges As Dictionary(Of AxisItem, Double())) As Integer
            If ya Is Nothing Then Return 10
            Dim widest As Single = 0
            If ya.Visible AndAlso ya.Labels.Visible Then
                For Each v As Double In Ticks(ranges(ya))
                    widest = Math.Max(widest, g.MeasureString(FormatValue(ya, v), If(ya.Labels.Font, Font)).Width)
                Next
            End If
            Return Math.Max(ya.Extent, CInt(widest) + 6)
        End Function

        Private Shared Function MapY(ByVal plot As Rectangle, ByVal range As Double(), ByVal v As Double) As Single
            Return CSng(plot.Bottom - (v - range(0)) / (range(1) - range(0)) * plot.Height)
        End Function

        Private Shared Function MapX(ByVal plot As Rectangle, ByVal range As Double(), ByVal v As Double) As Single
            Return CSng(plot.Left + (v - range(0)) / (range(1) - range(0)) * plot.Width)
        End Function

        Private Sub DrawLayer(ByVal g As Graphics, ByVal plot As Rectangle, ByVal p As PlotLayer, ByVal ranges As Dictionary(Of AxisItem, Double()))
            Dim yr As Double() = ranges(p.AxisY)
            Dim n As Integer = 1
            For Each s As PlotSeries In p.Series
                n = Math.Max(n, s.Ys.Count)
            Next
            Dim slot As Single = plot.Width / n
            Dim baseY As Single = MapY(plot, yr, Math.Max(yr(0), Math.Min(0, yr(1))))

            If p.Kind = ChartType.ColumnChart Then
                ' Each point label gets a group of bars, one bar per series.
                Dim barW As Single = slot * 0.8F / p.Series.Count
                For si As Integer = 0 To p.Series.Count - 1
                    Using b As New SolidBrush(p.Series(si).Color)
                        For i As Integer = 0 To p.Series(si).Ys.Count - 1
                            Dim v As Double = p.Series(si).Ys(i)
                            If Not Double.IsNaN(v) Then
                                Dim x As Single = plot.Left + i * slot + slot * 0.1F + si * barW
                                Dim y As Single = MapY(plot, yr, v)
                                g.FillRectangle(b, x, Math.Min(y, baseY), Math.Max(1, barW - 1), Math.Abs(baseY - y))
                            End If
                        Next
                    End Using
                Next
                Return
            End If

            ' Lines, splines, areas and scatter points: each point at its X value or its slot's middle.
            Dim order As New List(Of PlotSeries)(p.Series)
            If p.Kind = ChartType.StackAreaChart Then order.Reverse()
            For Each s As PlotSeries In order
                Dim pts As New List(Of PointF)
                For i As Integer = 0 To s.Ys.Count - 1
                    If Not Double.IsNaN(s.Ys(i)) AndAlso Not (p.NumericX AndAlso Double.IsNaN(s.Xs(i))) Then
                        Dim x As Single = If(p.NumericX, MapX(plot, ranges(p.AxisX), s.Xs(i)), plot.Left + (i + 0.5F) * slot)
                        pts.Add(New PointF(x, MapY(plot, yr, s.Ys(i))))
                    End If
                Next
                If pts.Count = 0 Then Continue For
                Using pen As Pen = MakePen(s.Color, p.Thickness, p.Dash), b As New SolidBrush(s.Color)
                    Select Case p.Kind
                        Case ChartType.StackAreaChart
                            ' Series in a composite stack-area layer arrive here unsummed, because
                            ' FromLayer does no stacking. Each area is therefore filled from its
                            ' own values down to the baseline. In Infragistics, a stack area chart
                            ' piles each series on top of the ones before it in composite layers
                            ' too.
                            Dim poly As New List(Of PointF)(pts)
                            poly.Add(New PointF(pts(pts.Count - 1).X, baseY))
                            poly.Add(New PointF(pts(0).X, baseY))
                            g.FillPolygon(b, poly.ToArray())
                        Case ChartType.ScatterChart
                            If p.Joined AndAlso pts.Count > 1 Then g.DrawLines(pen, pts.ToArray())
                            For Each pt As PointF In pts
                                ' Every scatter point is drawn here as a fixed diamond reaching
                                ' five pixels from its centre, whatever symbol icon or icon size
                                ' the layer's appearance names. The Infragistics scatter chart
                                ' draws the configured icon at the configured size.
                                g.FillPolygon(b, New PointF() {New PointF(pt.X, pt.Y - 5), New PointF(pt.X + 5, pt.Y), New PointF(pt.X, pt.Y + 5), New PointF(pt.X - 5, pt.Y)})
                            Next
                        Case Else
                            If pts.Count = 1 Then
                                g.FillEllipse(b, pts(0).X - 3, pts(0).Y - 3, 6, 6)
                            ElseIf p.Kind = ChartType.SplineChart Then
                                g.DrawCurve(pen, pts.ToArray())
                            Else
                                g.DrawLines(pen, pts.ToArray())
                            End If
                    End Select
                End Using
            Next
        End Sub

        ' A composite legend: a swatch and the label of each series of its layers.
        Private Sub DrawLegend(ByVal g As Graphics, ByVal lg As CompositeLegend)
            Dim b As Rectangle = lg.Bounds
            If lg.BoundsMeasureType = MeasureType.Percentage Then
                b = New Rectangle(b.X * Width \ 100, b.Y * Height \ 100, b.Width * Width \ 100, b.Height * Height \ 100)
            End If
            Dim items As New List(Of ISeries)
            For Each layer As ChartLayerAppearance In lg.ChartLayers
                items.AddRange(layer.Series)
            Next
            If items.Count = 0 OrElse b.Width < 10 OrElse b.Height < 10 Then Return
            If Not lg.PE.Fill.IsEmpty Then
                Using br As New SolidBrush(lg.PE.Fill)
                    g.FillRectangle(br, b)
                End Using
            End If
            If lg.Border.Thickness > 0 Then
                Using pen As New Pen(If(lg.Border.Color.IsEmpty, Color.Gray, lg.Border.Color), lg.Border.Thickness)
                    g.DrawRectangle(pen, b)
                End Using
            End If
            Dim f As Font = If(lg.LabelStyle.Font, Font)
            Dim rowH As Integer = f.Height + 2
            Dim perCol As Integer = Math.Max(1, (b.Height - 4) \ rowH)
            Dim colW As Integer = b.Width \ CInt(Math.Ceiling(items.Count / perCol))
            For i As Integer = 0 To items.Count - 1
                Dim x As Integer = b.X + 4 + (i \ perCol) * colW
                Dim y As Integer = b.Y + 2 + (i Mod perCol) * rowH
                Dim c As Color = Color.Gray
                _seriesColors.TryGetValue(items(i), c)
                Using br As New SolidBrush(c)
                    g.FillRectangle(br, x, y + rowH \ 2 - 4, 8, 8)
                End Using
                g.DrawString(items(i).Label, f, Brushes.Black, New RectangleF(x + 11, y, colW - 15, rowH))
            Next
        End Sub

#End Region

    End Class

End Namespace
