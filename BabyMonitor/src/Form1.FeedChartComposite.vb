' Builds a per-day feeding summary over a date range and draws it as an Infragistics composite
' chart in ucFeedChartComposite. A DataTable first gets one row per calendar day. Then, depending
' on the chart type string, each day's summed amounts are queried through daFeedChart into the
' amount, left, right and both columns. Axis maxima are taken from the largest daily value by
' briefly re-sorting the table's DefaultView, and the sort is set back to feed_time afterwards.
' Finally the chart's series, areas and layers are cleared and rebuilt, so repeated calls replace
' the previous chart instead of adding to it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' myChartType selects the mode ("BottleB", "BottleF", "Breast", "Left", "Right" or "All") and
    ''' decides which columns are queried, which axes and layers are built and which series are
    ''' attached. DateFrom and DateTo are both included. For example, 1 to 3 March gives three rows.
    ''' If DateTo is before DateFrom, no rows are made, the Count guards skip the range lookups, and
    ''' the bottle axis maximum stays 0.
    ''' </summary>
    Private Sub FillFeedChartComposite(ByVal myChartType As String, ByVal DateFrom As Date, ByVal DateTo As Date)

        'Fill a table with one row per day, from DateFrom up to and including DateTo.
        'Needs -
        '   daFeedChart
        '   a chart
        Dim maxRange As Double, dr As DataRow
        ' dtMyFeed holds the per-day results that the chart series bind to. dtMyFeedBoth and
        ' dtMyFeedLeft are scratch tables, refilled for each single-value query.
        Dim dtMyFeed As New DataTable, dtMyFeedLeft As New DataTable, dtMyFeedBoth As New DataTable, dtMyFeedR As New DataTable
        Dim axX As Infragistics.UltraChart.Resources.Appearance.AxisItem
        Dim axY1 As Infragistics.UltraChart.Resources.Appearance.AxisItem
        Dim axY2 As Infragistics.UltraChart.Resources.Appearance.AxisItem
        Dim layerBottle As Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        Dim layerBreast1 As Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        Dim layerBreast2 As Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        Dim layerBreastSpline As Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        Dim seriesBottle As Infragistics.UltraChart.Resources.Appearance.NumericSeries
        Dim seriesLeft As Infragistics.UltraChart.Resources.Appearance.NumericSeries
        Dim seriesR As Infragistics.UltraChart.Resources.Appearance.NumericSeries
        Dim seriesBreast As Infragistics.UltraChart.Resources.Appearance.NumericSeries
        Dim layerSeriesLeft As Infragistics.UltraChart.Resources.Appearance.NumericSeries
        Dim layerSeriesRight As Infragistics.UltraChart.Resources.Appearance.NumericSeries
        Dim layerSeriesBoth As Infragistics.UltraChart.Resources.Appearance.NumericSeries

        ' feed_time is stored as "yyyy/MM/dd" text, so it doubles as the category label. Because
        ' the fields are fixed width, largest unit first, sorting this column as text also puts
        ' the days in date order.
        dtMyFeed.Columns.Add("feed_time", GetType(System.String))
        dtMyFeed.Columns.Add("amount", GetType(System.Double))
        dtMyFeed.Columns.Add("left", GetType(System.Double))
        dtMyFeed.Columns.Add("right", GetType(System.Double))
        dtMyFeed.Columns.Add("both", GetType(System.Double))


        Dim f As Integer
        ' DateDiff counts day boundaries between the two dates, and the loop runs from 0 to that
        ' count inclusive, which adds the end day as well.
        Dim result As Integer = CInt(DateDiff(DateInterval.Day, DateFrom, DateTo))
        For f = 0 To result
            dr = dtMyFeed.NewRow
            ' Only the date part is formatted, so any time of day carried in DateFrom does not
            ' appear in the labels.
            dr("feed_time") = CStr(Format(DateAdd(DateInterval.Day, f, DateFrom), "yyyy/MM/dd"))
            dtMyFeed.Rows.Add(dr)
        Next

        'Fill in for Bottle data
        Dim sqlCmd As String
        ' Each case runs one aggregate query per day for each value it needs. Columns that a mode
        ' does not fill stay DBNull in every row.
        Select Case myChartType
            Case "BottleB", "BottleF"
                For f = 0 To dtMyFeed.Rows.Count - 1
                    'The sql string to retrieve all values for a particular period
                    sqlCmd = " SELECT sum(amount) FROM tblBaby WHERE feed_type LIKE 'Bottle%' and feed_time >= #" & Format(dtMyFeed.Rows(f)("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, CDate(dtMyFeed.Rows(f)("feed_time"))), "Long Date") & "#"
                    ' Each query covers the half-open window from the day's start up to the next
                    ' day's start, so a feed is counted in exactly one day. Fill adds rows rather
                    ' than replacing them, so the scratch table is cleared first; otherwise
                    ' Rows(0) would keep returning the first day's total.
                    dtMyFeedBoth.Clear()
                    daFeedChart.SelectCommand.CommandText = sqlCmd
                    daFeedChart.Fill(dtMyFeedBoth)
                    ' SUM with no GROUP BY always returns one row, even when no feeds match, so
                    ' Rows(0) exists. For a day with no feeds its value is NULL and is stored as
                    ' 0.
                    If IsDBNull(dtMyFeedBoth.Rows(0)(0)) Then
                        dtMyFeed.Rows(f)("amount") = 0
                    Else
                        dtMyFeed.Rows(f)("amount") = dtMyFeedBoth.Rows(0)(0)
                    End If
                Next
            ' Breast mode makes three passes over the days: left-side total, right-side total, and
            ' the total of all breast feeds whatever the side, which goes into "both".
            Case "Breast"
                For f = 0 To dtMyFeed.Rows.Count - 1
                    'The sql string to retrieve all values for a particular period
                    sqlCmd = " SELECT sum(amount) FROM tblBaby WHERE feed_type='Breast' and breast='Left' and feed_time >= #" & Format(dtMyFeed.Rows(f)("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, CDate(dtMyFeed.Rows(f)("feed_time"))), "Long Date") & "#"
                    dtMyFeedLeft.Clear()
                    daFeedChart.SelectCommand.CommandText = sqlCmd
                    daFeedChart.Fill(dtMyFeedLeft)
                    If IsDBNull(dtMyFeedLeft.Rows(0)(0)) Then
                        dtMyFeed.Rows(f)("left") = 0
                    Else
                        dtMyFeed.Rows(f)("left") = dtMyFeedLeft.Rows(0)(0)
                    End If
                Next
                For f = 0 To dtMyFeed.Rows.Count - 1
                    'The sql string to retrieve all values for a particular period
                    sqlCmd = " SELECT sum(amount) FROM tblBaby WHERE feed_type='Breast' and breast='Right' and feed_time >= #" & Format(dtMyFeed.Rows(f)("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, CDate(dtMyFeed.Rows(f)("feed_time"))), "Long Date") & "#"
                    dtMyFeedLeft.Clear()
                    daFeedChart.SelectCommand.CommandText = sqlCmd
                    daFeedChart.Fill(dtMyFeedLeft)
                    If IsDBNull(dtMyFeedLeft.Rows(0)(0)) Then
                        dtMyFeed.Rows(f)("right") = 0
                    Else
                        dtMyFeed.Rows(f)("right") = dtMyFeedLeft.Rows(0)(0)
                    End If
                Next
                For f = 0 To dtMyFeed.Rows.Count - 1
                    'The sql string to retrieve all values for a particular period
                    sqlCmd = " SELECT sum(amount) FROM tblBaby WHERE feed_type='Breast' and feed_time >= #" & Format(dtMyFeed.Rows(f)("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, CDate(dtMyFeed.Rows(f)("feed_time"))), "Long Date") & "#"
                    dtMyFeedLeft.Clear()
                    daFeedChart.SelectCommand.CommandText = sqlCmd
                    daFeedChart.Fill(dtMyFeedLeft)
                    If IsDBNull(dtMyFeedLeft.Rows(0)(0)) Then
                        dtMyFeed.Rows(f)("both") = 0
                    Else
                        dtMyFeed.Rows(f)("both") = dtMyFeedLeft.Rows(0)(0)
                    End If
                Next
            ' Left and Right modes fill only their own column, using the same per-day query as the
            ' first two Breast passes.
            Case "Left"
                For f = 0 To dtMyFeed.Rows.Count - 1
                    'The sql string to retrieve all values for a particular period
                    sqlCmd = " SELECT sum(amount) FROM tblBaby WHERE feed_type='Breast' and breast='Left' and feed_time >= #" & Format(dtMyFeed.Rows(f)("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, CDate(dtMyFeed.Rows(f)("feed_time"))), "Long Date") & "#"
                    dtMyFeedLeft.Clear()
                    daFeedChart.SelectCommand.CommandText = sqlCmd
                    daFeedChart.Fill(dtMyFeedLeft)
                    If IsDBNull(dtMyFeedLeft.Rows(0)(0)) Then
                        dtMyFeed.Rows(f)("left") = 0
                    Else
                        dtMyFeed.Rows(f)("left") = dtMyFeedLeft.Rows(0)(0)
                    End If
                Next
            Case "Right"
                For f = 0 To dtMyFeed.Rows.Count - 1
                    'The sql string to retrieve all values for a particular period
                    sqlCmd = " SELECT sum(amount) FROM tblBaby WHERE feed_type='Breast' and breast='Right' and feed_time >= #" & Format(dtMyFeed.Rows(f)("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, CDate(dtMyFeed.Rows(f)("feed_time"))), "Long Date") & "#"
                    dtMyFeedLeft.Clear()
                    daFeedChart.SelectCommand.CommandText = sqlCmd
                    daFeedChart.Fill(dtMyFeedLeft)
                    If IsDBNull(dtMyFeedLeft.Rows(0)(0)) Then
                        dtMyFeed.Rows(f)("right") = 0
                    Else
                        dtMyFeed.Rows(f)("right") = dtMyFeedLeft.Rows(0)(0)
                    End If
                Next
            ' All mode stores the bottle total in "amount". It stores the total breast time for
            ' all sides in the "left" column, not a left-side figure, and the "All" layer and axis
            ' code further down reads it from there.
            Case "All"
                For f = 0 To dtMyFeed.Rows.Count - 1
                    'The sql string to retrieve all values for a particular period
                    sqlCmd = " SELECT sum(amount) FROM tblBaby WHERE feed_type LIKE 'Bottle%' and feed_time >= #" & Format(dtMyFeed.Rows(f)("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, CDate(dtMyFeed.Rows(f)("feed_time"))), "Long Date") & "#"
                    dtMyFeedBoth.Clear()
                    daFeedChart.SelectCommand.CommandText = sqlCmd
                    daFeedChart.Fill(dtMyFeedBoth)
                    If IsDBNull(dtMyFeedBoth.Rows(0)(0)) Then
                        dtMyFeed.Rows(f)("amount") = 0
                    Else
                        dtMyFeed.Rows(f)("amount") = dtMyFeedBoth.Rows(0)(0)
                    End If
                Next
                For f = 0 To dtMyFeed.Rows.Count - 1
                    'The sql string to retrieve all values for a particular period
                    sqlCmd = " SELECT sum(amount) FROM tblBaby WHERE feed_type='Breast' and feed_time >= #" & Format(dtMyFeed.Rows(f)("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, CDate(dtMyFeed.Rows(f)("feed_time"))), "Long Date") & "#"
                    dtMyFeedLeft.Clear()
                    daFeedChart.SelectCommand.CommandText = sqlCmd
                    daFeedChart.Fill(dtMyFeedLeft)
                    If IsDBNull(dtMyFeedLeft.Rows(0)(0)) Then
                        dtMyFeed.Rows(f)("left") = 0
                    Else
                        dtMyFeed.Rows(f)("left") = dtMyFeedLeft.Rows(0)(0)
                    End If
                Next
        End Select

        'Get the maximum range, for the y axis.
        Select Case myChartType
            ' The left axis maximum is the largest daily bottle amount: sort descending, take the
            ' first row, then restore the date sort. For example, daily amounts of 120, 0 and 90
            ' give a maxRange of 120. Breast modes leave maxRange at 0 because they size a
            ' different axis.
            Case "Bottle", "BottleB", "BottleF", "All"
                dtMyFeed.DefaultView.Sort = "amount DESC"
                If dtMyFeed.DefaultView.Count > 0 Then maxRange = CDbl(dtMyFeed.DefaultView.Item(0)("amount"))
                dtMyFeed.DefaultView.Sort = "feed_time"
            Case "Breast", "Left", "Right"
        End Select

        'Setup the chart area
        ucFeedChartComposite.ResetAxis()
        ' The chart is switched to composite mode and its series, areas and layers are emptied.
        ' Without this, each call would stack new layers on top of the previous ones.
        ucFeedChartComposite.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.CompositeChart
        ucFeedChartComposite.CompositeChart.Series.Clear()
        ucFeedChartComposite.CompositeChart.ChartAreas.Clear()
        ucFeedChartComposite.CompositeChart.ChartLayers.Clear()
        ucFeedChartComposite.TitleLeft.Visible = True
        ucFeedChartComposite.TitleLeft.VerticalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleLeft.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleLeft.Font = New Font("Arial", 8)
        ucFeedChartComposite.TitleRight.Visible = True
        ucFeedChartComposite.TitleRight.VerticalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleRight.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleRight.Font = New Font("Arial", 8)
        ucFeedChartComposite.TitleBottom.Visible = True
        ucFeedChartComposite.TitleBottom.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleBottom.Font = New Font("Arial", 6.5F)

        ' ZeroAligned makes the numeric axes include zero, matching the explicit RangeMin of 0 set
        ' on both Y axes.
        ucFeedChartComposite.Data.ZeroAligned = True

        ucFeedChartComposite.TitleBottom.Text = "Day of feed"

        'Create an area and add it to the composite chart
        Dim area As New Infragistics.UltraChart.Resources.Appearance.ChartArea
        ' One chart area holds every axis and layer. Which axes go into it depends on the mode,
        ' further down.
        ucFeedChartComposite.CompositeChart.ChartAreas.Add(area)

        'Create X axis
        axX = New Infragistics.UltraChart.Resources.Appearance.AxisItem
        ' axX is the category axis that shows the day labels. The column layers in every mode are
        ' placed on it.
        axX.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.X_Axis
        axX.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.String
        axX.Extent = 65
        axX.LineThickness = 1
        axX.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.Automatic
        axX.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Percentage
        axX.Labels.ItemFormatString = "<ITEM_LABEL>"
        axX.Labels.SeriesLabels.Visible = True
        axX.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        axX.Labels.SeriesLabels.Font = New Font("Arial", 7)
        axX.Visible = True
        axX.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        axX.MajorGridLines.Visible = True
        axX.MinorGridLines.Visible = True
        axX.MinorGridLines.Color = Color.DarkGray
        axX.MajorGridLines.Color = Color.DarkGray
        axX.Labels.Font = New Font("Arial", 7)

        ' axXfeedtime is a second X axis with continuous label placement. Only spline layers use
        ' it, so the line layer can be positioned separately from the column layer's category
        ' slots.
        Dim axXfeedtime As New Infragistics.UltraChart.Resources.Appearance.AxisItem
        axXfeedtime.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.X_Axis
        axXfeedtime.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.String
        axXfeedtime.Extent = 65
        axXfeedtime.LineThickness = 1
        axXfeedtime.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.ContinuousData
        axXfeedtime.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Percentage
        axXfeedtime.MinorGridLines.Color = Color.DarkGray
        axXfeedtime.MajorGridLines.Color = Color.DarkGray
        axXfeedtime.Labels.Font = New Font("Arial", 7)

        'Create Y axis
        axY1 = New Infragistics.UltraChart.Resources.Appearance.AxisItem
        axY1.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.Y_Axis
        axY1.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.Numeric
        axY1.Labels.ItemFormatString = "<DATA_VALUE:###0>"
        axY1.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.ContinuousData
        axY1.LineThickness = 1
        axY1.Extent = 35
        axY1.Labels.Font = New Font("Arial", 7)
        axY1.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        axY1.MajorGridLines.Visible = True
        axY1.MinorGridLines.Visible = True
        axY1.MinorGridLines.Color = Color.DarkGray
        axY1.MajorGridLines.Color = Color.DarkGray
        ' The custom range fixes the bottle axis from 0 to the largest daily amount found above.
        ' The tallest column reaches the top of the axis exactly.
        axY1.RangeType = Infragistics.UltraChart.Shared.Styles.AxisRangeType.Custom
        axY1.RangeMin = 0
        axY1.RangeMax = maxRange

        Dim axY2withoutline As New Infragistics.UltraChart.Resources.Appearance.AxisItem
        ' In "All" mode this axis sits on the Y2 (right) side, next to the right-hand title for
        ' breast time. In breast modes it is the main Y axis. In the bottle-only modes it is never
        ' added to the area.
        Select Case myChartType
            Case "Bottle", "All"
                axY2withoutline.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.Y2_Axis
            Case "Breast", "Left", "Right"
                axY2withoutline.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.Y_Axis
        End Select
        axY2withoutline.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.Numeric
        axY2withoutline.Labels.ItemFormatString = "<DATA_VALUE:###0>"
        axY2withoutline.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.ContinuousData
        axY2withoutline.LineThickness = 1
        axY2withoutline.Extent = 35
        axY2withoutline.Labels.Font = New Font("Arial", 7)
        axY2withoutline.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        axY2withoutline.RangeType = Infragistics.UltraChart.Shared.Styles.AxisRangeType.Custom
        ' RangeMax is not set here. Each breast and All branch below sets it to the largest
        ' relevant daily value plus 20.
        axY2withoutline.RangeMin = 0

        'Setup the layers
        layerBottle = New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        layerBreast1 = New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        layerBreast2 = New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        layerBreastSpline = New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance

        ' Layers are configured per mode. Layers a mode does not configure stay at their defaults
        ' but are still added to the chart at the end.
        Select Case myChartType
            Case "BottleB", "BottleF"
                ucFeedChartComposite.TitleLeft.Text = "Bottle Fed Amount (mls)"
                area.Axes.Add(axX)
                area.Axes.Add(axY1)
                layerBottle.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.ColumnChart
                layerBottle.ChartArea = area
                layerBottle.AxisX = axX
                layerBottle.AxisY = axY1
                ucFeedChartComposite.TitleRight.Text = ""
            ' Breast modes use two column layers on axX and a spline layer on axXfeedtime. All
            ' three share the single Y axis, so columns and line use the same minutes scale.
            Case "Breast", "Left", "Right"
                ucFeedChartComposite.TitleRight.Text = ""
                ucFeedChartComposite.TitleLeft.Text = "Time Spent Breast Feeding (Mins)"
                area.Axes.Add(axXfeedtime)
                area.Axes.Add(axX)
                area.Axes.Add(axY2withoutline)
                layerBreast1.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.ColumnChart
                layerBreast1.ChartArea = area
                layerBreast1.AxisX = axX
                layerBreast1.AxisY = axY2withoutline
                layerBreast2.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.ColumnChart
                layerBreast2.ChartArea = area
                layerBreast2.AxisX = axX
                layerBreast2.AxisY = axY2withoutline
                layerBreastSpline.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.SplineChart
                layerBreastSpline.ChartArea = area
                layerBreastSpline.AxisX = axXfeedtime
                layerBreastSpline.AxisY = axY2withoutline
                ucFeedChartComposite.TitleRight.Text = ""

                ' The spline is drawn as a thin dashed line. TreatDateTimeAsString keeps the layer
                ' treating labels as text rather than dates.
                Dim tempChartTypeAppearance As New Infragistics.UltraChart.Resources.Appearance.SplineChartAppearance()
                tempChartTypeAppearance.Thickness = 1
                tempChartTypeAppearance.TreatDateTimeAsString = True
                tempChartTypeAppearance.MidPointAnchors = True
                tempChartTypeAppearance.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dash
                layerBreastSpline.ChartTypeAppearance = tempChartTypeAppearance
                ' Headroom above the tallest value: for example, a largest left-side day of 35
                ' minutes gives an axis top of 55. Breast mode sizes the axis from "both", the
                ' all-sides total, which is at least either single side as long as amounts are not
                ' negative.
                Select Case myChartType
                    Case "Left"
                        dtMyFeed.DefaultView.Sort = "left DESC"
                        If dtMyFeed.DefaultView.Count > 0 Then axY2withoutline.RangeMax = dtMyFeed.DefaultView.Item(0)("left") + 20
                    Case "Breast"
                        dtMyFeed.DefaultView.Sort = "both DESC"
                        If dtMyFeed.DefaultView.Count > 0 Then axY2withoutline.RangeMax = dtMyFeed.DefaultView.Item(0)("both") + 20
                    Case "Right"
                        dtMyFeed.DefaultView.Sort = "right DESC"
                        If dtMyFeed.DefaultView.Count > 0 Then axY2withoutline.RangeMax = dtMyFeed.DefaultView.Item(0)("right") + 20
                End Select
                ' The date sort is restored so rows are back in day order after the descending
                ' sorts used to find the maxima.
                dtMyFeed.DefaultView.Sort = "feed_time"
            ' All mode puts bottle columns on axX with the left axis axY1, and the breast-time
            ' line on axXfeedtime with the Y2 axis. This lets millilitres and minutes each have
            ' their own scale.
            Case "All"
                ucFeedChartComposite.TitleLeft.Text = "Bottle Fed Amount (mls)"
                ucFeedChartComposite.TitleRight.Text = "Time Spent Breast Feeding (Mins)"
                area.Axes.Add(axX)
                area.Axes.Add(axY1)
                area.Axes.Add(axXfeedtime)
                area.Axes.Add(axY2withoutline)
                layerBottle.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.ColumnChart
                layerBottle.ChartArea = area
                layerBottle.AxisX = axX
                layerBottle.AxisY = axY1
                layerBreast1.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.SplineChart
                layerBreast1.ChartArea = area
                layerBreast1.AxisX = axXfeedtime
                layerBreast1.AxisY = axY2withoutline
                ' A solid line of thickness 2 distinguishes the breast-time line in All mode from
                ' the dashed spline used in the breast modes.
                Dim tempChartTypeAppearance As New Infragistics.UltraChart.Resources.Appearance.LineChartAppearance()
                tempChartTypeAppearance.Thickness = 2
                tempChartTypeAppearance.TreatDateTimeAsString = True
                tempChartTypeAppearance.MidPointAnchors = True
                tempChartTypeAppearance.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
                layerBreast1.ChartTypeAppearance = tempChartTypeAppearance
                ' In All mode the "left" column holds total breast time, so this maximum covers
                ' every breast feed, with 20 added as headroom.
                dtMyFeed.DefaultView.Sort = "left DESC"
                If dtMyFeed.DefaultView.Count > 0 Then axY2withoutline.RangeMax = dtMyFeed.DefaultView.Item(0)("left") + 20
                dtMyFeed.DefaultView.Sort = "feed_time"
        End Select

        'Setup the series
        Dim tempSeries As New Infragistics.UltraChart.Resources.Appearance.NumericSeries
        ' The bottle series is bound in every mode, but it is attached to a layer only in the
        ' bottle and All modes.
        tempSeries.Data.DataSource = dtMyFeed
        tempSeries.Data.LabelColumn = "feed_time"
        tempSeries.Data.ValueColumn = "amount"
        seriesBottle = tempSeries

        'Get the left, right and 'both' columns
        seriesLeft = New Infragistics.UltraChart.Resources.Appearance.NumericSeries
        seriesR = New Infragistics.UltraChart.Resources.Appearance.NumericSeries
        seriesBreast = New Infragistics.UltraChart.Resources.Appearance.NumericSeries
        ' The BottleF and BottleB cases are listed only so they bind nothing here.
        Select Case myChartType
            Case "BottleF"
            Case "BottleB"
            Case "Breast"
                seriesLeft.Data.DataSource = dtMyFeed
                seriesLeft.Data.LabelColumn = "feed_time"
                seriesLeft.Data.ValueColumn = "left"
                seriesR.Data.DataSource = dtMyFeed
                seriesR.Data.LabelColumn = "feed_time"
                seriesR.Data.ValueColumn = "right"
                seriesBreast.Data.DataSource = dtMyFeed
                seriesBreast.Data.LabelColumn = "feed_time"
                seriesBreast.Data.ValueColumn = "both"
            Case "Left"
                seriesLeft.Data.DataSource = dtMyFeed
                seriesLeft.Data.LabelColumn = "feed_time"
                seriesLeft.Data.ValueColumn = "left"
            Case "Right"
                seriesR.Data.DataSource = dtMyFeed
                seriesR.Data.LabelColumn = "feed_time"
                seriesR.Data.ValueColumn = "right"
            Case "All"
                seriesLeft.Data.DataSource = dtMyFeed
                seriesLeft.Data.LabelColumn = "feed_time"
                seriesLeft.Data.ValueColumn = "left"
        End Select

        ' These are the same series objects under the names used when adding to layers, not
        ' copies.
        layerSeriesLeft = seriesLeft
        layerSeriesRight = seriesR
        layerSeriesBoth = seriesBreast


        'Place the series in the proper layer
        Select Case myChartType
            ' Each series is added both to the composite chart's series collection and to the
            ' layer that draws it.
            Case "BottleB", "BottleF"
                ucFeedChartComposite.CompositeChart.Series.Add(seriesBottle)
                layerBottle.Series.Add(seriesBottle)
            Case "Breast"
                ' Breast mode draws left and right together in the first column layer, and the
                ' all-sides total as the spline in the same layer that uses the feed-time axis.
                ' SwapRowsAndColumns on the column layer changes how its two series are grouped
                ' per day.
                ucFeedChartComposite.Series.Add(layerSeriesRight)
                ucFeedChartComposite.Series.Add(layerSeriesLeft)
                ucFeedChartComposite.CompositeChart.Series.Add(layerSeriesBoth)
                layerBreast1.Series.Add(layerSeriesLeft)
                layerBreast1.Series.Add(layerSeriesRight)
                layerBreastSpline.Series.Add(layerSeriesBoth)
                layerBreast1.SwapRowsAndColumns = True
            Case "Left"
                ucFeedChartComposite.CompositeChart.Series.Add(layerSeriesLeft)
                layerBreast1.Series.Add(layerSeriesLeft)
                ' The single series gets a fixed fill colour: green for left and blue-violet for
                ' right.
                layerBreast1.Series(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Green))
            Case "Right"
                ucFeedChartComposite.CompositeChart.Series.Add(layerSeriesRight)
                layerBreast1.Series.Add(layerSeriesRight)
                layerBreast1.Series(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.BlueViolet))
            Case "All"
                ucFeedChartComposite.CompositeChart.Series.Add(seriesBottle)
                layerBottle.Series.Add(seriesBottle)
                ucFeedChartComposite.CompositeChart.Series.Add(layerSeriesLeft)
                layerBreast1.Series.Add(layerSeriesLeft)
        End Select


        ' All four layers are added in every mode, in this fixed order, whether or not the branch
        ' above configured them.
        ucFeedChartComposite.CompositeChart.ChartLayers.Add(layerBottle)
        ucFeedChartComposite.CompositeChart.ChartLayers.Add(layerBreast1)
        ucFeedChartComposite.CompositeChart.ChartLayers.Add(layerBreast2)
        ucFeedChartComposite.CompositeChart.ChartLayers.Add(layerBreastSpline)


    End Sub

End Class
