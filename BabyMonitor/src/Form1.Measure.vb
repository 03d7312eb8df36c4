' Draws the measurement chart for the selected measure: length, weight or head circumference
' readings plotted over the reference percentile curves for the child's sex. GetMeasureData
' borrows the daDiary adapter by swapping in a query for that measure, then writes the saved query
' text back. It turns each reading's date into a day count from the birth date and loads the
' matching curve table from daGrowth up to the chosen period. The selected item's Tag names the
' measure, picks the queries and labels, and names the tables built in both datasets. Seven line
' layers and one scatter layer then share a single chart area and one legend.
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System
Imports System.Data
Imports System.Data.SqlClient 
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Resources
Imports System.Math
Imports Microsoft.Win32
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.UltraChart.Shared
Imports Infragistics.UltraChart.Shared.Styles
Imports Infragistics.UltraChart.Data
Imports Infragistics.UltraChart.Resources
Imports Infragistics.UltraChart.Core
Imports Infragistics.UltraChart.Core.Layers
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.UltraChart.Resources.Appearance

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the birth date and sex from the first row of DsNyDetails1.Tables(0), so that table
    ''' must hold a row before this runs. The ucMeasure chart is cleared and rebuilt on each call,
    ''' so calling it again after the measure or period changes replaces the previous drawing
    ''' instead of adding to it.
    ''' </summary>
    Private Sub GetMeasureData()
        Dim dr As DataRow
        Dim dcDay As DataColumn
        Dim dcLength As DataColumn
        Dim daRawChart As New DataSet
        Dim dsWeight As New DataSet
        Dim ds As New DataSet
        Dim dcAct As DataColumn

        ' daDiary's query is saved here so it can be written back once the readings are loaded.
        Dim strOldSQL As String = Me.daDiary.SelectCommand.CommandText

        ' Each query renames its value column to "length", so the loop below reads one column name
        ' whatever the measure. Rows with a zero value are left out. A tag other than these three
        ' leaves the saved query in place.
        Select Case ucFrontChart.SelectedItem.Tag

            Case "Length"
                daDiary.SelectCommand.CommandText = "SELECT date_of_measure,length from tblMeasure WHERE length >0 ORDER BY length"


            Case "Weight"
                daDiary.SelectCommand.CommandText = "SELECT date_of_measure,weight as length from tblMeasure WHERE weight >0  ORDER BY weight"

            Case "Head"
                daDiary.SelectCommand.CommandText = "SELECT date_of_measure,head as length from tblMeasure WHERE head > 0  ORDER BY head"

        End Select
        Me.daDiary.Fill(ds)

        daRawChart.Clear()
        daRawChart.Reset()

        ' The table is named after the tag. The later lookups by tag and by index 0 both reach
        ' this single table.
        daRawChart.Tables.Add(ucFrontChart.SelectedItem.Tag)
        ' The day is stored as a number, so the readings sort by day below.
        dcDay = New DataColumn("day", System.Type.GetType("System.Int32"))
        dcLength = New DataColumn("length", System.Type.GetType("System.Double"))

        daRawChart.Tables(ucFrontChart.SelectedItem.Tag).Columns.Add(dcDay)
        daRawChart.Tables(ucFrontChart.SelectedItem.Tag).Columns.Add(dcLength)

        Dim i As Integer
        ' An empty result leaves the table with no rows, and the chart then shows only the curves.
        For i = 0 To ds.Tables(0).Rows.Count() - 1

            dr = daRawChart.Tables(ucFrontChart.SelectedItem.Tag).NewRow()

            ' DateDiff with DateInterval.Day counts whole days from birth, so a reading taken 30
            ' days after date_of_birth gets day 30. The week arguments only affect week intervals
            ' and change nothing here. A reading dated before the birth date gets a negative day.
            dr("day") = DateDiff(DateInterval.Day, DsNyDetails1.Tables(0).Rows(0).Item("date_of_birth"), ds.Tables(0).Rows(i).Item("date_of_measure"), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            dr("length") = ds.Tables(0).Rows(i).Item("length")
            daRawChart.Tables(ucFrontChart.SelectedItem.Tag).Rows.Add(dr)

        Next i


        ' The curve table is chosen by measure and sex, and any value of sex other than "Female"
        ' selects the boy tables. ucePeriod.Value caps the curves, so a period of 365 loads only
        ' days 0 to 365.
        If ucFrontChart.SelectedItem.Tag = "Length" Then
            If DsNyDetails1.Tables(0).Rows(0).Item("sex") = "Female" Then
                daGrowth.SelectCommand.CommandText = " SELECT  Day,P1,P3,P15,P50, P85, P97,P99 FROM tblDailyGrowthHeightGirl WHERE day <=" & ucePeriod.Value & " ORDER BY Day"
            Else
                daGrowth.SelectCommand.CommandText = " SELECT  Day,P1,P3,P15,P50, P85, P97,P99 FROM tblDailyGrowthHeightBoy WHERE day <=" & ucePeriod.Value & " ORDER BY Day"
            End If
        End If

        If ucFrontChart.SelectedItem.Tag = "Weight" Then
            If DsNyDetails1.Tables(0).Rows(0).Item("sex") = "Female" Then
                daGrowth.SelectCommand.CommandText = " SELECT  Day,P1,P3,P15,P50, P85, P97,P99 FROM tblDailyWeightGirl WHERE day <=" & ucePeriod.Value & " ORDER BY Day"
            Else
                daGrowth.SelectCommand.CommandText = " SELECT  Day,P1,P3,P15,P50, P85, P97,P99 FROM tblDailyWeightBoy WHERE day <=" & ucePeriod.Value & " ORDER BY Day"
            End If
        End If
        If ucFrontChart.SelectedItem.Tag = "Head" Then
            If DsNyDetails1.Tables(0).Rows(0).Item("sex") = "Female" Then
                daGrowth.SelectCommand.CommandText = " SELECT  Day,P1,P3,P15,P50, P85, P97,P99 FROM tblDailyHeadGirl WHERE day <=" & ucePeriod.Value & " ORDER BY Day"
            Else
                daGrowth.SelectCommand.CommandText = " SELECT  Day,P1,P3,P15,P50, P85, P97,P99 FROM tblDailyHeadBoy WHERE day <=" & ucePeriod.Value & " ORDER BY Day"
            End If
        End If

        dsWeight.Clear()
        ' dsWeight was created empty above, so this fill makes exactly one table, named by the
        ' tag. That is why it can also be reached as Tables(0) further down.
        Me.daGrowth.Fill(dsWeight, ucFrontChart.SelectedItem.Tag)

        ' Act receives the measured value on each curve row whose Day equals a reading's day. All
        ' other rows keep a null Act.
        dcAct = New DataColumn("Act", System.Type.GetType("System.Double"))
        dsWeight.Tables(ucFrontChart.SelectedItem.Tag).Columns.Add(dcAct)
        ' Each reading is compared with every curve row. When two readings share a day, the one
        ' reached later in the loop wins, and since the queries sort by value ascending, that is
        ' the larger value. A reading after the period finds no matching row and sets nothing.
        For i = 0 To daRawChart.Tables(ucFrontChart.SelectedItem.Tag).Rows.Count() - 1

            For j As Integer = 0 To dsWeight.Tables(ucFrontChart.SelectedItem.Tag).Rows.Count() - 1
                If dsWeight.Tables(ucFrontChart.SelectedItem.Tag).Rows(j)("Day") = daRawChart.Tables(ucFrontChart.SelectedItem.Tag).Rows(i)("day") Then
                    dsWeight.Tables(ucFrontChart.SelectedItem.Tag).Rows(j)("Act") = daRawChart.Tables(ucFrontChart.SelectedItem.Tag).Rows(i)("length")
                End If
            Next j

        Next i

        ' The query is restored as soon as the readings are loaded, before any chart setup; the
        ' same restore is repeated at the end of the method.
        daDiary.SelectCommand.CommandText = strOldSQL

        ' Resetting the axes and clearing series, areas and layers removes everything the previous
        ' call added. Without it, the layers below would stack on top of the old ones.
        ucMeasure.ResetAxis()
        ucMeasure.ChartType = ChartType.Composite
        ucMeasure.CompositeChart.Series.Clear()
        ucMeasure.CompositeChart.ChartAreas.Clear()
        ucMeasure.CompositeChart.ChartLayers.Clear()

        ucMeasure.TitleLeft.Visible = True
        If ucFrontChart.SelectedItem.Tag = "Length" Then
            ucMeasure.TitleLeft.Text = "Centimetres"
        End If
        If ucFrontChart.SelectedItem.Tag = "Weight" Then
            ucMeasure.TitleLeft.Text = "Weight (Kilograms)"
        End If
        If ucFrontChart.SelectedItem.Tag = "Head" Then
            ucMeasure.TitleLeft.Text = "Head Circumference (Centimetres)"
        End If
        ucMeasure.TitleLeft.VerticalAlign = StringAlignment.Center
        ucMeasure.TitleLeft.HorizontalAlign = StringAlignment.Center
        ucMeasure.TitleLeft.Font = New Font("Calibri", 8)

        ucMeasure.TitleBottom.Visible = True

        If ucFrontChart.SelectedItem.Tag = "Length" Then
            ucMeasure.TitleBottom.Text = "Day"
        End If
        If ucFrontChart.SelectedItem.Tag = "Weight" Then
            ucMeasure.TitleBottom.Text = "Day"
        End If
        If ucFrontChart.SelectedItem.Tag = "Head" Then
            ucMeasure.TitleBottom.Text = "Day"
        End If

        ucMeasure.TitleBottom.HorizontalAlign = StringAlignment.Center
        ucMeasure.TitleBottom.Font = New Font("Calibri", 8)

        ' Turning zero alignment off keeps the value axis from being pulled down to 0, so it can
        ' start at the lowest curve value.
        ucMeasure.Data.ZeroAligned = False

        Dim ca As New ChartArea
        ucMeasure.CompositeChart.ChartAreas.Add(ca)
        Dim dayX As New AxisItem
        dayX.OrientationType = AxisNumber.X_Axis
        dayX.DataType = AxisDataType.Numeric
        dayX.Extent = 30
        dayX.LineThickness = 1
        dayX.SetLabelAxisType = SetLabelAxisType.ContinuousData
        dayX.TickmarkStyle = AxisTickStyle.Smart
        dayX.Labels.ItemFormatString = "<ITEM_LABEL>"
        dayX.Labels.Orientation = TextOrientation.Horizontal
        dayX.MajorGridLines.Visible = True
        dayX.MinorGridLines.Visible = False
        dayX.MinorGridLines.Color = Color.DarkGray
        dayX.MajorGridLines.Color = Color.DarkGray
        dayX.Labels.Font = New Font("Calibri", 8)
        ' Both X axes run from day 0 to the period, so a period of 365 gives the curves on dayX
        ' and the readings on dayX2 the same 0 to 365 span. Keeping the two ranges equal lines the
        ' readings up with the curves.
        dayX.RangeType = AxisRangeType.Custom
        dayX.RangeMin = 0
        If ucFrontChart.SelectedItem.Tag = "Length" Then
            dayX.RangeMax = ucePeriod.Value
        End If
        If ucFrontChart.SelectedItem.Tag = "Weight" Then
            dayX.RangeMax = ucePeriod.Value
        End If
        If ucFrontChart.SelectedItem.Tag = "Head" Then
            dayX.RangeMax = ucePeriod.Value
        End If

        ' This second X axis serves only the scatter layer of readings, and its range is set to
        ' match dayX.
        Dim dayX2 As New AxisItem
        dayX2.OrientationType = AxisNumber.X_Axis
        dayX2.DataType = AxisDataType.String
        dayX2.TickmarkStyle = AxisTickStyle.Percentage
        dayX2.Labels.Visible = True
        dayX2.Labels.SeriesLabels.Visible = True
        dayX2.LineThickness = 1

        dayX2.Extent = 30
        dayX2.RangeType = AxisRangeType.Custom

        dayX2.RangeMin = 0
        If ucFrontChart.SelectedItem.Tag = "Length" Then
            dayX2.RangeMax = ucePeriod.Value
        End If
        If ucFrontChart.SelectedItem.Tag = "Weight" Then
            dayX2.RangeMax = ucePeriod.Value
        End If
        If ucFrontChart.SelectedItem.Tag = "Head" Then
            dayX2.RangeMax = ucePeriod.Value
        End If



        Dim getY As New AxisItem
        getY.OrientationType = AxisNumber.Y_Axis
        getY.DataType = AxisDataType.String
        ' The label format shows whole numbers only, so a weight tick at 3.6 reads as 4.
        getY.Labels.ItemFormatString = "<DATA_VALUE:###0>"
        getY.SetLabelAxisType = SetLabelAxisType.ContinuousData
        getY.LineThickness = 1
        getY.Extent = 25
        getY.Labels.Font = New Font("Calibri", 8)


        ' The value range runs from the lowest P1 to the highest P99 in the period. Readings
        ' outside the curves fall outside the axis. With no curve rows both stay 0.
        Dim high As Double
        Dim low As Double
        ' For example, if P1 is lowest at 2.1 and P99 is highest at 12.5 within the period, the
        ' value axis spans 2.1 to 12.5.
        If dsWeight.Tables(0).DefaultView.Count > 0 Then
            dsWeight.Tables(0).DefaultView.Sort = "P99 DESC"
            high = dsWeight.Tables(0).DefaultView(0).Item("P99")
            dsWeight.Tables(0).DefaultView.Sort = "P1 ASC"
            low = dsWeight.Tables(0).DefaultView(0).Item("P1")
        End If

        ' Orders the readings' default view by day before the scatter series is built from this
        ' table.
        daRawChart.Tables(0).DefaultView.Sort = "Day"

        If ucFrontChart.SelectedItem.Tag = "Length" Then
            getY.RangeType = AxisRangeType.Custom
            getY.RangeMin = low
            getY.RangeMax = high
        End If
        If ucFrontChart.SelectedItem.Tag = "Weight" Then
            getY.RangeType = AxisRangeType.Custom
            getY.RangeMin = low
            getY.RangeMax = high
        End If
        If ucFrontChart.SelectedItem.Tag = "Head" Then
            getY.RangeType = AxisRangeType.Custom
            getY.RangeMin = low
            getY.RangeMax = high
        End If

        getY.TickmarkStyle = AxisTickStyle.Smart

        getY.MajorGridLines.Visible = True

        getY.MinorGridLines.Visible = True
        getY.MinorGridLines.Color = Color.DarkGray
        getY.MajorGridLines.Color = Color.DarkGray

        ca.Axes.Add(dayX)
        ca.Axes.Add(dayX2)
        ca.Axes.Add(getY)

        ' Seven line layers follow, one per percentile, all on dayX and getY. Each gets its colour
        ' only after the layers are added to the chart.
        Dim k As New ChartLayerAppearance
        k.ChartType = ChartType.LineChart
        k.ChartArea = ca
        k.AxisX = dayX
        k.AxisY = getY
        Dim linea3 As New LineChartAppearance
        linea3.Thickness = 1
        linea3.MidPointAnchors = False
        linea3.DrawStyle = LineDrawStyle.Dash
        k.ChartTypeAppearance = linea3

        Dim l As New ChartLayerAppearance
        l.ChartType = ChartType.LineChart

        l.ChartArea = ca
        l.AxisX = dayX
        l.AxisY = getY
        Dim linea2 As New LineChartAppearance
        linea2.Thickness = 1
        linea2.MidPointAnchors = False
        linea2.DrawStyle = LineDrawStyle.Dash
        l.ChartTypeAppearance = linea2

        Dim q As New ChartLayerAppearance
        q.ChartType = ChartType.LineChart
        q.ChartArea = ca
        q.AxisX = dayX
        q.AxisY = getY
        Dim linea1 As New LineChartAppearance
        linea1.Thickness = 1
        linea1.MidPointAnchors = False
        linea1.DrawStyle = LineDrawStyle.Dash
        q.ChartTypeAppearance = linea1


        ' The P50 layer is the only one drawn solid; the other six percentile lines are dashed.
        Dim p As New ChartLayerAppearance
        p.ChartType = ChartType.LineChart
        p.ChartArea = ca
        p.AxisX = dayX
        p.AxisY = getY
        Dim linea As New LineChartAppearance
        linea.Thickness = 1
        linea.MidPointAnchors = False
        linea.DrawStyle = LineDrawStyle.Solid
        p.ChartTypeAppearance = linea


        Dim n As New ChartLayerAppearance
        n.ChartType = ChartType.LineChart
        n.ChartArea = ca
        n.AxisX = dayX
        n.AxisY = getY
        Dim linec As New LineChartAppearance
        linec.Thickness = 1
        linec.MidPointAnchors = False
        linec.DrawStyle = LineDrawStyle.Dash
        n.ChartTypeAppearance = linec

        Dim l4 As New ChartLayerAppearance
        l4.ChartType = ChartType.LineChart
        l4.ChartArea = ca
        l4.AxisX = dayX
        l4.AxisY = getY
        Dim linea4 As New LineChartAppearance
        linea4.Thickness = 1
        linea4.MidPointAnchors = False
        linea4.DrawStyle = LineDrawStyle.Dash
        l4.ChartTypeAppearance = linea4

        Dim l5 As New ChartLayerAppearance
        l5.ChartType = ChartType.LineChart
        l5.ChartArea = ca
        l5.AxisX = dayX
        l5.AxisY = getY
        Dim linea5 As New LineChartAppearance
        linea5.Thickness = 1
        linea5.MidPointAnchors = False
        linea5.DrawStyle = LineDrawStyle.Dash
        l5.ChartTypeAppearance = linea5

        ' Readings go on a scatter layer over dayX2, so each point sits at its own day rather than
        ' on the curves' points. The points are joined by lines, and InterpolateSimple bridges
        ' null values instead of breaking the line.
        Dim m As New ChartLayerAppearance
        m.ChartType = ChartType.ScatterChart
        m.ChartArea = ca
        m.AxisX = dayX2
        m.AxisY = getY
        Dim s As New ScatterChartAppearance
        s.NullHandling = Infragistics.UltraChart.Shared.Styles.NullHandling.InterpolateSimple
        s.Icon = Infragistics.UltraChart.Shared.Styles.SymbolIcon.Diamond
        s.LineAppearance.Thickness = 1
        s.IconSize = Infragistics.UltraChart.Shared.Styles.SymbolIconSize.Large
        s.ConnectWithLines = True
        m.ChartTypeAppearance = s

        ' Each call passes the curve table and one percentile column name and gets back a
        ' NumericSeries for that column.
        Dim perc1 As NumericSeries = Me.GetP25(dsWeight.Tables.Item(ucFrontChart.SelectedItem.Tag), "P1")

        Dim perc3 As NumericSeries = Me.GetP25(dsWeight.Tables.Item(ucFrontChart.SelectedItem.Tag), "P3")
        Dim perc15 As NumericSeries = Me.GetP25(dsWeight.Tables.Item(ucFrontChart.SelectedItem.Tag), "P15")
        Dim perc50 As NumericSeries = Me.GetP25(dsWeight.Tables.Item(ucFrontChart.SelectedItem.Tag), "P50")
        Dim perc85 As NumericSeries = Me.GetP25(dsWeight.Tables.Item(ucFrontChart.SelectedItem.Tag), "P85")
        Dim perc97 As NumericSeries = Me.GetP25(dsWeight.Tables.Item(ucFrontChart.SelectedItem.Tag), "P97")
        Dim perc99 As NumericSeries = Me.GetP25(dsWeight.Tables.Item(ucFrontChart.SelectedItem.Tag), "P99")


        ' Each series is registered with the composite chart and then with its own layer. This
        ' pairing decides each percentile's style and colour: P1 on k, P3 on l, P15 on q, P50 on
        ' p, P85 on n, P97 on l4, P99 on l5.
        ucMeasure.CompositeChart.Series.Add(perc1)
        k.Series.Add(perc1)
        ucMeasure.CompositeChart.Series.Add(perc3)
        l.Series.Add(perc3)
        ucMeasure.CompositeChart.Series.Add(perc15)
        q.Series.Add(perc15)
        ucMeasure.CompositeChart.Series.Add(perc50)
        p.Series.Add(perc50)
        ucMeasure.CompositeChart.Series.Add(perc85)
        n.Series.Add(perc85)
        ucMeasure.CompositeChart.Series.Add(perc97)
        l4.Series.Add(perc97)
        ucMeasure.CompositeChart.Series.Add(perc99)
        l5.Series.Add(perc99)

        ' Builds the readings series from the "length" column of the day-numbered table. Because
        ' of the query aliases, that column also holds weight or head values.
        Dim moment As XYSeries = Me.GetScatter(daRawChart.Tables.Item(ucFrontChart.SelectedItem.Tag), "length")
        ucMeasure.CompositeChart.Series.Add(moment)
        m.Series.Add(moment)


        ' Layers are added in percentile order, with the readings last.
        ucMeasure.CompositeChart.ChartLayers.Add(k)
        ucMeasure.CompositeChart.ChartLayers.Add(l)
        ucMeasure.CompositeChart.ChartLayers.Add(q)
        ucMeasure.CompositeChart.ChartLayers.Add(p)
        ucMeasure.CompositeChart.ChartLayers.Add(n)
        ucMeasure.CompositeChart.ChartLayers.Add(l4)
        ucMeasure.CompositeChart.ChartLayers.Add(l5)
        ucMeasure.CompositeChart.ChartLayers.Add(m)


        ' Series.Item(0) is the single series each layer received above. So, for example, the P50
        ' line is blue and the readings are black.
        k.Series.Item(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.DimGray))
        l.Series.Item(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Green))
        q.Series.Item(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Red))
        p.Series.Item(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Blue))
        n.Series.Item(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.HotPink))
        l4.Series.Item(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Purple))
        l5.Series.Item(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.LightSlateGray))
        m.Series.Item(0).PEs.Add(New Infragistics.UltraChart.Resources.Appearance.PaintElement(Color.Black))

        ' The legend lists the readings layer first, then the percentiles from P1 to P99.
        Dim comp As New CompositeLegend
        comp.ChartLayers.Add(m)

        comp.ChartLayers.Add(k)

        comp.ChartLayers.Add(l)
        comp.ChartLayers.Add(q)
        comp.ChartLayers.Add(p)
        comp.ChartLayers.Add(n)
        comp.ChartLayers.Add(l4)
        comp.ChartLayers.Add(l5)


        comp.LabelStyle.Font = New Font("Calibri", 8)
        ' With Percentage as the measure type, the rectangle is read as percentages of the chart.
        ' This places the legend 8 in and 2 down, 44 wide and 20 tall.
        comp.Bounds = New Rectangle(8, 2, 44, 20)
        comp.BoundsMeasureType = MeasureType.Percentage
        comp.PE.Fill = System.Drawing.Color.White
        comp.PE.FillStopColor = System.Drawing.Color.Transparent
        comp.Border.CornerRadius = 8
        comp.Border.Thickness = 1

        ucMeasure.CompositeChart.Legends.Add(comp)


        ' Writes the saved query back a second time; the text matches what was already restored
        ' after the readings were loaded.
        Me.daDiary.SelectCommand.CommandText = strOldSQL

    End Sub

End Class
