' Builds a composite chart of daily feeding totals for a date range on ucFeedChartComposite.
' FillFeedChartCompositeColumnLine first makes one row per calendar day, then sums tblBaby amounts
' for each day through the form's daFeedChart adapter, and finally binds the two sub-type sums to
' a column layer and their combined total to a spline layer. The chart type string "Bottle" or
' "Breast" chooses which feed_type values are summed and which titles are shown. Each query
' overwrites daFeedChart.SelectCommand's text and parameters, so the adapter is left holding the
' last daily query. FillFeedChartCompositeInstance takes the same arguments but only shows a
' message box.
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

Imports Infragistics.Shared
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolTip
Imports Infragistics.UltraChart.Shared.Styles
Imports Infragistics.UltraChart.Core.Layers
Imports Infragistics.UltraChart.Resources
Imports Infragistics.UltraChart.Resources.Appearance
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
#End Region
    ''' <summary>
    ''' Works in three phases: it builds the day table, fills its numeric columns from the database,
    ''' and then rebuilds the chart from scratch. Only "Bottle" and "Breast" fill the series1,
    ''' series2 and total columns.
    ''' </summary>
    Private Sub FillFeedChartCompositeColumnLine(ByVal myChartType As String, ByVal DateFrom As System.DateTime, ByVal DateTo As System.DateTime)
        ' dtRefine is the one table the chart binds to. dtScratchFeeds is reused to receive each
        ' single-value SUM result.
        Dim dtRefine As New DataTable
        Dim dtScratchFeeds As New DataTable
        Dim dtScratchFeedsByFeed As New DataTable
        Dim drCurrent As DataRow

        Dim axisDays As AxisItem
        Dim axisFeedAmt As AxisItem

        Dim layerColumn As ChartLayerAppearance
        Dim layerLine As ChartLayerAppearance


        ' feed_time is kept as a "yyyy/MM/dd" string. It serves as the X-axis label, is parsed
        ' back with CDate to get each query's bounds, and sorts lexically in date order. series1
        ' and series2 hold the two sub-types, and total holds both together.
        dtRefine.Columns.Add("feed_time", GetType(String))
        dtRefine.Columns.Add("series1", GetType(Double))
        dtRefine.Columns.Add("series2", GetType(Double))
        dtRefine.Columns.Add("total", GetType(Double))


        Dim i As Integer
        Dim lngDays As Integer

        ' The loop runs from 0 to lngDays inclusive, so both end dates get a row. For example,
        ' from the 1st to the 3rd gives lngDays = 2 and three rows. If DateTo is earlier than
        ' DateFrom, no rows are added and the Y-axis maximum below stays at 0.
        lngDays = DateDiff(DateInterval.Day, DateFrom, DateTo)

        For i = 0 To lngDays


            drCurrent = dtRefine.NewRow

            ' The format drops the time of day, so each row stands for midnight of its day. For
            ' example, a DateFrom of day 2 at 14:30 with i = 1 gives the label for day 3, and
            ' querying that row starts at 00:00 on day 3.
            drCurrent("feed_time") = Format(DateAdd(DateInterval.Day, i, DateFrom), "yyyy/MM/dd")


            dtRefine.Rows.Add(drCurrent)

        Next

        Dim sSQL As String
        ' Each case makes three passes over all rows, one per column, and each pass runs one query
        ' per day. A range of n days therefore costs 3n round trips.
        Select Case myChartType
            Case "Bottle"


                For i = 0 To dtRefine.Rows.Count - 1

                    ' OleDb placeholders are positional, so the parameters must be added lower
                    ' bound first. The range is half-open, [day, day+1), so a feed logged exactly
                    ' at midnight counts only toward the day it starts.
                    sSQL = " SELECT sum(amount) FROM tblBaby " & "WHERE feed_type = 'BottleF' " & "and feed_time >= ? " & "and feed_time<?"

                    ' Fill appends to a table that already has rows. Without this Clear, Rows(0)
                    ' would keep returning the first day's sum for every later day.
                    dtScratchFeeds.Clear()
                    daFeedChart.SelectCommand.CommandText = sSQL
                    daFeedChart.SelectCommand.Parameters.Clear()
                    daFeedChart.SelectCommand.Parameters.Add("feed_from", OleDbType.Date).Value = CDate(dtRefine.Rows(i)("feed_time"))
                    daFeedChart.SelectCommand.Parameters.Add("feed_to", OleDbType.Date).Value = DateAdd(DateInterval.Day, 1, CDate(dtRefine.Rows(i)("feed_time")))
                    daFeedChart.Fill(dtScratchFeeds)
                    ' SUM over no matching rows returns NULL. Storing 0 instead keeps the column
                    ' numeric for the maximum lookup and for charting days with no feeds.
                    If IsDBNull(dtScratchFeeds.Rows(0)(0)) Then
                        dtRefine.Rows(i)("series1") = 0
                    Else
                        dtRefine.Rows(i)("series1") = dtScratchFeeds.Rows(0)(0)
                    End If

                Next

                For i = 0 To dtRefine.Rows.Count - 1

                    ' Same per-day pass as above, but for 'BottleB' into series2.
                    sSQL = " SELECT sum(amount) FROM tblBaby " & "WHERE feed_type = 'BottleB' " & "and feed_time >= ? " & "and feed_time<?"

                    dtScratchFeeds.Clear()
                    daFeedChart.SelectCommand.CommandText = sSQL
                    daFeedChart.SelectCommand.Parameters.Clear()
                    daFeedChart.SelectCommand.Parameters.Add("feed_from", OleDbType.Date).Value = CDate(dtRefine.Rows(i)("feed_time"))
                    daFeedChart.SelectCommand.Parameters.Add("feed_to", OleDbType.Date).Value = DateAdd(DateInterval.Day, 1, CDate(dtRefine.Rows(i)("feed_time")))
                    daFeedChart.Fill(dtScratchFeeds)
                    If IsDBNull(dtScratchFeeds.Rows(0)(0)) Then
                        dtRefine.Rows(i)("series2") = 0
                    Else
                        dtRefine.Rows(i)("series2") = dtScratchFeeds.Rows(0)(0)
                    End If

                Next

                For i = 0 To dtRefine.Rows.Count - 1

                    ' LIKE 'Bottle%' takes every feed_type that starts with Bottle. total equals
                    ' series1 + series2 only while BottleF and BottleB are the only such types in
                    ' the data.
                    sSQL = " SELECT sum(amount) FROM tblBaby " & "WHERE feed_type LIKE 'Bottle%' " & "and feed_time >= ? " & "and feed_time<?"

                    dtScratchFeeds.Clear()
                    daFeedChart.SelectCommand.CommandText = sSQL
                    daFeedChart.SelectCommand.Parameters.Clear()
                    daFeedChart.SelectCommand.Parameters.Add("feed_from", OleDbType.Date).Value = CDate(dtRefine.Rows(i)("feed_time"))
                    daFeedChart.SelectCommand.Parameters.Add("feed_to", OleDbType.Date).Value = DateAdd(DateInterval.Day, 1, CDate(dtRefine.Rows(i)("feed_time")))
                    daFeedChart.Fill(dtScratchFeeds)
                    If IsDBNull(dtScratchFeeds.Rows(0)(0)) Then
                        dtRefine.Rows(i)("total") = 0
                    Else
                        dtRefine.Rows(i)("total") = dtScratchFeeds.Rows(0)(0)
                    End If

                Next


            ' Mirrors the Bottle case, with BreastL into series1, BreastR into series2, and every
            ' 'Breast%' type into total. The titles below label these amounts as minutes, not
            ' millilitres.
            Case "Breast"

                For i = 0 To dtRefine.Rows.Count - 1

                    sSQL = " SELECT sum(amount) FROM tblBaby " & "WHERE feed_type = 'BreastL' " & "and feed_time >= ? " & "and feed_time<?"

                    dtScratchFeeds.Clear()
                    daFeedChart.SelectCommand.CommandText = sSQL
                    daFeedChart.SelectCommand.Parameters.Clear()
                    daFeedChart.SelectCommand.Parameters.Add("feed_from", OleDbType.Date).Value = CDate(dtRefine.Rows(i)("feed_time"))
                    daFeedChart.SelectCommand.Parameters.Add("feed_to", OleDbType.Date).Value = DateAdd(DateInterval.Day, 1, CDate(dtRefine.Rows(i)("feed_time")))
                    daFeedChart.Fill(dtScratchFeeds)
                    If IsDBNull(dtScratchFeeds.Rows(0)(0)) Then
                        dtRefine.Rows(i)("series1") = 0
                    Else
                        dtRefine.Rows(i)("series1") = dtScratchFeeds.Rows(0)(0)
                    End If

                Next

                For i = 0 To dtRefine.Rows.Count - 1

                    sSQL = " SELECT sum(amount) FROM tblBaby " & "WHERE feed_type = 'BreastR' " & "and feed_time >= ? " & "and feed_time<?"

                    dtScratchFeeds.Clear()
                    daFeedChart.SelectCommand.CommandText = sSQL
                    daFeedChart.SelectCommand.Parameters.Clear()
                    daFeedChart.SelectCommand.Parameters.Add("feed_from", OleDbType.Date).Value = CDate(dtRefine.Rows(i)("feed_time"))
                    daFeedChart.SelectCommand.Parameters.Add("feed_to", OleDbType.Date).Value = DateAdd(DateInterval.Day, 1, CDate(dtRefine.Rows(i)("feed_time")))
                    daFeedChart.Fill(dtScratchFeeds)
                    If IsDBNull(dtScratchFeeds.Rows(0)(0)) Then
                        dtRefine.Rows(i)("series2") = 0
                    Else
                        dtRefine.Rows(i)("series2") = dtScratchFeeds.Rows(0)(0)
                    End If

                Next

                For i = 0 To dtRefine.Rows.Count - 1

                    ' Same pattern as the Bottle total, so the totals line also picks up any other
                    ' Breast-prefixed feed_type.
                    sSQL = " SELECT sum(amount) FROM tblBaby " & "WHERE feed_type LIKE 'Breast%' " & "and feed_time >= ? " & "and feed_time<?"

                    dtScratchFeeds.Clear()
                    daFeedChart.SelectCommand.CommandText = sSQL
                    daFeedChart.SelectCommand.Parameters.Clear()
                    daFeedChart.SelectCommand.Parameters.Add("feed_from", OleDbType.Date).Value = CDate(dtRefine.Rows(i)("feed_time"))
                    daFeedChart.SelectCommand.Parameters.Add("feed_to", OleDbType.Date).Value = DateAdd(DateInterval.Day, 1, CDate(dtRefine.Rows(i)("feed_time")))
                    daFeedChart.Fill(dtScratchFeeds)
                    If IsDBNull(dtScratchFeeds.Rows(0)(0)) Then
                        dtRefine.Rows(i)("total") = 0
                    Else
                        dtRefine.Rows(i)("total") = dtScratchFeeds.Rows(0)(0)
                    End If

                Next

        End Select


        ' Stays 0 when no rows exist, which makes the Y-axis range 0 to 0.
        Dim maxAmt As Double


        ' Sorting the view by total descending puts the largest daily total first, and that
        ' becomes the Y-axis maximum. For example, totals of 120, 300 and 180 give maxAmt = 300.
        dtRefine.DefaultView.Sort = "total DESC"

        If dtRefine.DefaultView.Count > 0 Then
            maxAmt = CDbl(dtRefine.DefaultView.Item(0).Item("total"))
        End If

        ' Puts the view back in date order after the maximum lookup. The "yyyy/MM/dd" text sorts
        ' the same way the dates do.
        dtRefine.DefaultView.Sort = "feed_time"

        ' Reset the UltraChart manually to erase settings.
        ucFeedChartComposite.ResetAxis()
        ' Set the ChartType first because Axis behavior vary depending on the chart type.
        ucFeedChartComposite.ChartType = ChartType.CompositeChart
        ' Reset the composite chart.
        ucFeedChartComposite.CompositeChart.Series.Clear()
        ' Clearing series, areas and layers stops repeated calls from stacking a new set of layers
        ' on top of the previous chart.
        ucFeedChartComposite.CompositeChart.ChartAreas.Clear()
        ucFeedChartComposite.CompositeChart.ChartLayers.Clear()

        ' Set the LeftTitle.
        ucFeedChartComposite.TitleLeft.Visible = True
        ' Both side titles are made visible, but the Select Case further down sets only the left
        ' one to text and blanks the right one.
        ucFeedChartComposite.TitleLeft.VerticalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleLeft.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleLeft.Font = New Font("Arial", 8)
        ucFeedChartComposite.TitleRight.Visible = True
        ucFeedChartComposite.TitleRight.VerticalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleRight.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleRight.Font = New Font("Arial", 8)


        ' Setting the BottomTitle.
        ucFeedChartComposite.TitleBottom.Visible = True
        ucFeedChartComposite.TitleBottom.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleBottom.Font = New Font("Arial", 6.5!)
        ucFeedChartComposite.Data.ZeroAligned = True
        ucFeedChartComposite.TitleBottom.Text = "Day of feed"

        ' One chart area holds three axes: two X axes, one per layer, and a single Y axis shared
        ' by both layers so columns and line use the same scale.
        Dim chartArea As New ChartArea()
        ucFeedChartComposite.CompositeChart.ChartAreas.Add(chartArea)

        axisDays = New AxisItem
        axisDays.OrientationType = AxisNumber.X_Axis
        axisDays.DataType = AxisDataType.String
        axisDays.Extent = 65
        axisDays.LineThickness = 1
        ' GroupBySeries labels works together with SwapRowsAndColumns on the column layer, placing
        ' the series1 and series2 columns side by side under each day label.
        axisDays.SetLabelAxisType = SetLabelAxisType.GroupBySeries
        axisDays.TickmarkStyle = AxisTickStyle.Percentage
        axisDays.Labels.ItemFormatString = "<ITEM_LABEL>"
        axisDays.Labels.SeriesLabels.Visible = True
        axisDays.Labels.SeriesLabels.Orientation = TextOrientation.Horizontal
        axisDays.Labels.SeriesLabels.Font = New Font("Arial", 7)
        axisDays.Visible = True
        axisDays.Labels.Orientation = TextOrientation.Horizontal
        axisDays.MajorGridLines.Visible = False
        axisDays.MinorGridLines.Visible = False
        axisDays.MinorGridLines.Color = Color.DarkGray
        axisDays.MajorGridLines.Color = Color.DarkGray
        axisDays.Labels.Font = New Font("Arial", 7)

        ' The line layer gets its own X axis with ContinuousData, so spline points run
        ' continuously along the day range instead of in grouped column slots.
        Dim axis2ndX As New AxisItem
        axis2ndX.OrientationType = AxisNumber.X_Axis
        axis2ndX.DataType = AxisDataType.String
        axis2ndX.Extent = 65
        axis2ndX.LineThickness = 1
        axis2ndX.SetLabelAxisType = SetLabelAxisType.ContinuousData
        axis2ndX.TickmarkStyle = AxisTickStyle.Percentage
        axis2ndX.MinorGridLines.Color = Color.DarkGray
        axis2ndX.MajorGridLines.Color = Color.DarkGray
        axis2ndX.Labels.Font = New Font("Arial", 7)

        axisFeedAmt = New AxisItem
        axisFeedAmt.OrientationType = AxisNumber.Y_Axis
        axisFeedAmt.DataType = AxisDataType.Numeric
        ' Shows Y labels as whole numbers with no thousands separator.
        axisFeedAmt.Labels.ItemFormatString = "<DATA_VALUE:###0>"
        axisFeedAmt.SetLabelAxisType = SetLabelAxisType.ContinuousData
        axisFeedAmt.LineThickness = 1
        axisFeedAmt.Extent = 35
        axisFeedAmt.Labels.Font = New Font("Arial", 7)
        axisFeedAmt.TickmarkStyle = AxisTickStyle.Smart
        axisFeedAmt.MajorGridLines.Visible = True
        axisFeedAmt.MinorGridLines.Visible = True
        axisFeedAmt.MinorGridLines.Color = Color.DarkGray
        axisFeedAmt.MajorGridLines.Color = Color.DarkGray
        ' The far margin leaves room above the top value. The custom range from 0 to maxAmt lets
        ' the highest daily total reach the plotted maximum.
        axisFeedAmt.Margin.Far.Value = 20
        axisFeedAmt.RangeType = AxisRangeType.Custom
        axisFeedAmt.RangeMin = 0
        axisFeedAmt.RangeMax = maxAmt
        chartArea.Axes.Add(axisDays)
        chartArea.Axes.Add(axis2ndX)
        chartArea.Axes.Add(axisFeedAmt)


        ' Both layers point at axisFeedAmt for Y but use different X axes, matching the axis setup
        ' above.
        layerColumn = New ChartLayerAppearance
        layerColumn.ChartType = ChartType.ColumnChart
        layerColumn.ChartArea = chartArea
        layerColumn.AxisX = axisDays
        layerColumn.AxisY = axisFeedAmt

        layerLine = New ChartLayerAppearance
        layerLine.ChartType = ChartType.SplineChart
        layerLine.ChartArea = chartArea
        layerLine.AxisX = axis2ndX
        layerLine.AxisY = axisFeedAmt


        ' TitleTop must be assigned here before the date range is appended below. If this order is
        ' reversed, the range text is overwritten.
        Select Case myChartType
            Case "Bottle"

                ucFeedChartComposite.TitleLeft.Text = "Bottle Fed Amount (mls)"
                ucFeedChartComposite.TitleRight.Text = ""
                ucFeedChartComposite.TitleTop.Text = "BOTTLE FEEDING TIMES PER DAY - FORMULA, BREASTMILK & TOTAL"


            Case "Breast"

                ucFeedChartComposite.TitleRight.Text = ""
                ucFeedChartComposite.TitleLeft.Text = "Time Spent Breast Feeding (Mins)"
                ucFeedChartComposite.TitleTop.Text = "BREAST FEEDING TIMES PER DAY - LEFT,RIGHT & TOTAL"

        End Select


        ' "Short Date" uses the machine's regional date format, unlike the fixed "yyyy/MM/dd" of
        ' the axis labels.
        ucFeedChartComposite.TitleTop.Text &= " FROM " & Format(DateFrom, "Short Date") & " TO " & Format(DateTo, "Short Date")
        ucFeedChartComposite.TitleTop.VerticalAlign = StringAlignment.Far
        ucFeedChartComposite.TitleTop.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleTop.Font = New Font("Arial", 8)
        ucFeedChartComposite.TitleTop.Visible = True

        ' The spline appearance applies only to the line layer. MidPointAnchors adds anchor points
        ' between data points on the curve.
        Dim splineChartAppearance As New SplineChartAppearance()
        splineChartAppearance.Thickness = 2
        splineChartAppearance.MidPointAnchors = True
        splineChartAppearance.DrawStyle = LineDrawStyle.Solid
        layerLine.ChartTypeAppearance = splineChartAppearance


        ' All three series read from the same dtRefine rows, each with feed_time as label and one
        ' value column. Their values therefore line up day for day.
        Dim series1 As New NumericSeries()
        Dim series2 As New NumericSeries()
        Dim series3 As New NumericSeries()

        series1.Data.DataSource = dtRefine
        series1.Data.LabelColumn = "feed_time"
        series1.Data.ValueColumn = "series1"
        series2.Data.DataSource = dtRefine
        series2.Data.LabelColumn = "feed_time"
        series2.Data.ValueColumn = "series2"
        series3.Data.DataSource = dtRefine
        series3.Data.LabelColumn = "feed_time"
        series3.Data.ValueColumn = "total"

        ' The order of these Series.Add calls on each layer sets the index that the PaintElement
        ' lines below colour.
        ucFeedChartComposite.CompositeChart.Series.Add(series1)
        layerColumn.Series.Add(series1)

        ucFeedChartComposite.Series.Add(series2)
        layerColumn.Series.Add(series2)

        ucFeedChartComposite.CompositeChart.Series.Add(series3)
        layerLine.Series.Add(series3)

        ' Swapping rows and columns on the column layer groups its two series by day rather than
        ' by series.
        layerColumn.SwapRowsAndColumns = True


        ' The layer's Series(0) is series1 (formula or left), drawn orange; Series(1) is series2
        ' (breastmilk or right), drawn red. Reordering the Series.Add calls above swaps these
        ' colours.
        layerColumn.Series(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Orange))
        layerColumn.Series(1).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Red))
        ucFeedChartComposite.Axis.PE.FillGradientStyle = GradientStyle.BackwardDiagonal
        ' The totals spline is the line layer's only series and is drawn blue.
        layerLine.Series(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Blue))

        ' The layers are added only after their axes, series and appearances are fully set, so the
        ' chart picks up the finished configuration.
        ucFeedChartComposite.CompositeChart.ChartLayers.Add(layerColumn)
        ucFeedChartComposite.CompositeChart.ChartLayers.Add(layerLine)


    End Sub

    ''' <summary>
    ''' Takes the same chart type and date range as FillFeedChartCompositeColumnLine. Its body
    ''' displays a message box and leaves the chart unchanged.
    ''' </summary>
    Private Sub FillFeedChartCompositeInstance(ByVal myChartType As String, ByVal DateFrom As System.DateTime, ByVal DateTo As System.DateTime)
        Dim dtBottleTimes As New DataTable
        Dim dtBreastTimes As New DataTable
        Dim dtScratchFeeds As New DataTable
        Dim dtScratchFeedsByFeed As New DataTable

        MsgBox("HellO")

    End Sub


End Class
