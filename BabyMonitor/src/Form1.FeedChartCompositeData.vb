Imports Infragistics.Win.UltraWinChart

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Feeds "

    ''' <summary>
    ''' Builds one row per day, fills each day's bottle total and left breast total from tblBaby,
    ''' then draws them as a composite chart: bottle amounts as columns on the left axis and left
    ''' breast time as a line on the right axis.
    ''' </summary>
    Private Sub GetFeedChartComposite()
        Dim dtFeedChart As New System.Data.DataTable
        Dim dtFeedChartGroupA As New System.Data.DataTable
        Dim dtFeedChartGroupB As New System.Data.DataTable
        Dim dtFeeding As New System.Data.DataTable
        Dim row As System.Data.DataRow
        Dim sSQL As String
        Dim dFeedFrom As Date
        Dim i As Integer, nNoDays As Integer
        Dim nMaxAmount As Double

        'Setup tables
        dtFeedChart.Columns.Add("feed_time", GetType(System.String))
        dtFeedChart.Columns.Add("amount", GetType(System.Double))
        dtFeedChart.Columns.Add("left", GetType(System.Double))
        dtFeedChart.Columns.Add("right", GetType(System.Double))

        'Fill Feed to & from dates
        If uceFeedType.Value = "LastSeven" Then
            For i = 0 To 6
                row = dtFeedChart.NewRow
                ' Gives seven rows, oldest first: today minus 6 days through today. In this mode
                ' the From and To pickers are not read.
                row("feed_time") = Format(DateAdd(DateInterval.Day, i, DateAdd(DateInterval.Day, -6, Now)), "yyyy/MM/dd")
                dtFeedChart.Rows.Add(row)
            Next i
        Else
            ' DateDiff counts day boundaries and the loop runs from 0 to that count inclusive, so
            ' a range from the 1st to the 3rd gives nNoDays = 2 and three rows.
            nNoDays = DateDiff(DateInterval.Day, uccFeedFrom.Value, uccFeedTo.Value)
            For i = 0 To Math.Abs(nNoDays)
                dFeedFrom = CDate(IIf(nNoDays < 0, uccFeedTo.Text, uccFeedFrom.Text))
                row = dtFeedChart.NewRow
                ' Days are stored as "yyyy/MM/dd" strings, so sorting on feed_time as text also
                ' puts them in date order.
                row("feed_time") = Format(DateAdd(DateInterval.Day, i, dFeedFrom), "yyyy/MM/dd")
                dtFeedChart.Rows.Add(row)
            Next i
        End If

        'Get the bottle feeds by day
        For i = 0 To dtFeedChart.Rows.Count - 1
            ' Each day's window runs from the start of that day up to, but not including, the
            ' start of the next day, so every feed falls in exactly one day. The # marks delimit
            ' date literals in the OleDb SQL text.
            sSQL = " SELECT sum(amount) FROM tblBaby WHERE feed_type='Bottle' and feed_time >= #" & _
                Format(dtFeedChart.Rows(i).Item("feed_time"), "Long Date") & "# and feed_time<#" & _
                Format(DateAdd(DateInterval.Day, 1, CDate(dtFeedChart.Rows(i).Item("feed_time"))), "Long Date") & "#"
            ' Fill adds rows to the table, so it is cleared first to keep Rows(0) as this day's
            ' result rather than an earlier day's.
            dtFeedChartGroupA.Clear()
            daFeedChart.SelectCommand.CommandText = sSQL
            daFeedChart.Fill(dtFeedChartGroupA)
            ' SUM over a day with no matching feeds returns NULL. Zero is stored instead so the
            ' column stays numeric for the sort and the chart.
            If IsDBNull(dtFeedChartGroupA.Rows(0).Item(0)) Then
                dtFeedChart.Rows(i).Item("amount") = 0
            Else
                dtFeedChart.Rows(i).Item("amount") = dtFeedChartGroupA.Rows(0).Item(0)
            End If
        Next i

        'Get the breast feed left time amount by day
        For i = 0 To dtFeedChart.Rows.Count - 1
            sSQL = " SELECT sum(amount) FROM tblBaby WHERE feed_type='Breast' and breast='Left' and feed_time >= #" & _
                Format(dtFeedChart.Rows(i).Item("feed_time"), "Long Date") & "# and feed_time<#" & _
                Format(DateAdd(DateInterval.Day, 1, CDate(dtFeedChart.Rows(i).Item("feed_time"))), "Long Date") & "#"
            ' Cleared before each Fill for the same reason as the bottle query.
            dtFeedChartGroupB.Clear()
            daFeedChart.SelectCommand.CommandText = sSQL
            daFeedChart.Fill(dtFeedChartGroupB)
            If IsDBNull(dtFeedChartGroupB.Rows(0).Item(0)) Then
                dtFeedChart.Rows(i).Item("left") = 0
            Else
                dtFeedChart.Rows(i).Item("left") = dtFeedChartGroupB.Rows(0).Item(0)
            End If
        Next i

        'Get the highest amount
        dtFeedChart.DefaultView.Sort = "amount DESC"
        ' Sorting descending puts the largest daily bottle total first, and that value becomes the
        ' top of the left axis. The sort is then put back to date order.
        nMaxAmount = dtFeedChart.DefaultView.Item(0).Item("amount")
        dtFeedChart.DefaultView.Sort = "feed_time"

        'Reset chart
        ucFeedChartComposite.ResetAxis()
        ucFeedChartComposite.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.CompositeChart

        'Clear chart area, netelements, layers and data source params
        ucFeedChartComposite.CompositeChart.Series.Clear()
        ucFeedChartComposite.CompositeChart.ChartAreas.Clear()
        ucFeedChartComposite.CompositeChart.ChartLayers.Clear()

        'Setup left titlebar
        ucFeedChartComposite.TitleLeft.Visible = True
        ucFeedChartComposite.TitleLeft.VerticalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleLeft.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleLeft.Font = New Font("Arial", 8)
        ucFeedChartComposite.TitleLeft.Text = "Bottle Fed Amount (mls)"

        'Setup right titlebar
        ucFeedChartComposite.TitleRight.Visible = True
        ucFeedChartComposite.TitleRight.VerticalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleRight.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleRight.Font = New Font("Arial", 8)
        ucFeedChartComposite.TitleRight.Text = "Time Spent Breast Feeding (Mins)"

        'Setup bottom titlebar
        ucFeedChartComposite.TitleBottom.Visible = True
        ucFeedChartComposite.TitleBottom.HorizontalAlign = StringAlignment.Center
        ucFeedChartComposite.TitleBottom.Font = New Font("Arial", 6.5)
        ucFeedChartComposite.Data.ZeroAligned = True
        ucFeedChartComposite.TitleBottom.Text = "DAY OF FEED"

        'Create a new chart area
        Dim caArea As New Infragistics.UltraChart.Resources.Appearance.ChartArea

        'Add it to the composite chart
        ucFeedChartComposite.CompositeChart.ChartAreas.Add(caArea)

        'Instantiate an axes for each axis you will be adding to the chart area
        'Setup primary x axis
        Dim xAxis As New Infragistics.UltraChart.Resources.Appearance.AxisItem
        xAxis.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.X_Axis
        xAxis.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.String
        xAxis.Extent = 65
        xAxis.LineThickness = 1
        xAxis.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.ContinuousData
        xAxis.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        xAxis.Labels.ItemFormatString = "<ITEM_LABEL>"
        xAxis.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        xAxis.MajorGridLines.Visible = True
        xAxis.MinorGridLines.Visible = True
        xAxis.MinorGridLines.Color = Color.DarkGray
        xAxis.MajorGridLines.Color = Color.DarkGray
        xAxis.Labels.Font = New Font("Arial", 7)

        'Setup secondary x axis
        Dim x2Axis As New Infragistics.UltraChart.Resources.Appearance.AxisItem
        x2Axis.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.X_Axis
        x2Axis.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.String
        x2Axis.Extent = 65
        x2Axis.LineThickness = 1
        x2Axis.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.GroupBySeries
        x2Axis.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        x2Axis.Labels.ItemFormatString = "<ITEM_LABEL>"
        x2Axis.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        x2Axis.MinorGridLines.Color = Color.DarkGray
        x2Axis.MajorGridLines.Color = Color.DarkGray
        x2Axis.Labels.Font = New Font("Arial", 7)

        'Setup primary y axis
        Dim yAxis As New Infragistics.UltraChart.Resources.Appearance.AxisItem
        yAxis.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.Y_Axis
        yAxis.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.Numeric
        yAxis.Labels.ItemFormatString = "<DATA_VALUE:###0>"
        yAxis.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.GroupBySeries
        yAxis.LineThickness = 1
        yAxis.Extent = 35
        yAxis.Labels.Font = New Font("Arial", 7)
        yAxis.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        yAxis.MajorGridLines.Visible = True
        yAxis.MinorGridLines.Visible = True
        yAxis.MinorGridLines.Color = Color.DarkGray
        yAxis.MajorGridLines.Color = Color.DarkGray
        yAxis.RangeType = Infragistics.UltraChart.Shared.Styles.AxisRangeType.Custom
        yAxis.RangeMin = 0
        ' The left axis runs from 0 to the highest single-day bottle total in the range, or is
        ' scaled automatically when that total is zero.
        yAxis.RangeMax = nMaxAmount
        If nMaxAmount = 0 Then yAxis.RangeType = Infragistics.UltraChart.Shared.Styles.AxisRangeType.Automatic

        'Setup secondary y axis
        Dim y2Axis As New Infragistics.UltraChart.Resources.Appearance.AxisItem
        y2Axis.OrientationType = Infragistics.UltraChart.Shared.Styles.AxisNumber.Y2_Axis
        y2Axis.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.Numeric
        y2Axis.Labels.ItemFormatString = "<DATA_VALUE:###0>"
        y2Axis.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.GroupBySeries
        y2Axis.LineThickness = 1
        y2Axis.Extent = 35
        y2Axis.Labels.Font = New Font("Arial", 7)
        y2Axis.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        y2Axis.RangeType = Infragistics.UltraChart.Shared.Styles.AxisRangeType.Custom
        y2Axis.RangeMin = 0
        dtFeedChart.DefaultView.Sort = "left DESC"
        ' The right axis uses the highest daily left breast time, found the same way as the bottle
        ' maximum. The view is then returned to date order.
        y2Axis.RangeMax = dtFeedChart.DefaultView.Item(0).Item("left")
        If y2Axis.RangeMax = 0 Then y2Axis.RangeType = Infragistics.UltraChart.Shared.Styles.AxisRangeType.Automatic
        dtFeedChart.DefaultView.Sort = "feed_time"

        'Add the axes to the chart area
        caArea.Axes.Add(xAxis)  'assign the x axis
        caArea.Axes.Add(x2Axis)
        caArea.Axes.Add(yAxis)  'assign the y axis
        caArea.Axes.Add(y2Axis)

        'Create a new layer that implements the x and y axis
        Dim laLayerA As New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        laLayerA.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.ColumnChart
        laLayerA.ChartArea = caArea
        ' The column layer is tied to the primary axes and the line layer to the secondary axes,
        ' so millilitres and minutes each get their own scale.
        laLayerA.AxisX = xAxis
        laLayerA.AxisY = yAxis

        'Create a new layer that implements the x and y axis
        Dim laLayerB As New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        laLayerB.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.LineChart
        laLayerB.ChartArea = caArea
        laLayerB.AxisX = x2Axis
        laLayerB.AxisY = y2Axis

        Dim lcaAppearance As New Infragistics.UltraChart.Resources.Appearance.LineChartAppearance
        lcaAppearance.Thickness = 2
        lcaAppearance.TreatDateTimeAsString = True
        lcaAppearance.MidPointAnchors = True
        lcaAppearance.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid       'set appearance of this layer to be that of a line chart
        laLayerB.ChartTypeAppearance = lcaAppearance

        Dim ns As Infragistics.UltraChart.Resources.Appearance.NumericSeries

        'Create a new numeric series
        Dim siNumericSeries As New Infragistics.UltraChart.Resources.Appearance.NumericSeries
        With siNumericSeries
            'Set the data source for the series to be some datatable and which columns/rows should be used for which data points
            .Data.DataSource = dtFeedChart
            .Data.LabelColumn = "feed_time"
            ' Both series read the same table. Only the value column differs, and feed_time gives
            ' the labels.
            .Data.ValueColumn = "amount"
            ns = siNumericSeries
        End With

        'Create another numeric series
        Dim secondaryNumericSeries As New Infragistics.UltraChart.Resources.Appearance.NumericSeries
        With secondaryNumericSeries
            'Set the data source for the series to be some datatable and which columns/rows should be used for which data points
            .Data.DataSource = dtFeedChart
            .Data.LabelColumn = "feed_time"
            .Data.ValueColumn = "left"
            ns = secondaryNumericSeries
        End With

        'Add the numeric series to the composite chart...
        ucFeedChartComposite.CompositeChart.Series.Add(siNumericSeries)
        ucFeedChartComposite.CompositeChart.Series.Add(secondaryNumericSeries)

        'Add numeric series to layer appearance
        laLayerA.Series.Add(siNumericSeries)
        laLayerB.Series.Add(secondaryNumericSeries)

        'Add paint element to secondary series
        laLayerB.Series(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Black))

        ucFeedChartComposite.CompositeChart.ChartLayers.Add(laLayerA)
        ucFeedChartComposite.CompositeChart.ChartLayers.Add(laLayerB)

    End Sub

#End Region

End Class
