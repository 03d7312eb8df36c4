' Growth, bottle-feed and nappy charts for the main form are built here, along with the buttons
' that open dialog forms and refresh the form afterwards. Chart series are created from DataTables
' and bound to their columns by name. Growth and bottle series are line or scatter data with a
' readable legend label. The composite chart splits one table into one column series per distinct
' key. Nappy and feed views rebuild their DataSets with Access-style SQL that uses #date# literals
' taken from the date pickers. The feed summary then totals each day's bottle amounts into four
' time-of-day buckets, and a grid and a chart share that table.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports LogicNP.FileView
Imports LogicNP.FolderView
Imports Infragistics.UltraChart.Shared.Events
Imports Infragistics.UltraChart.Data
Imports Infragistics.UltraChart.Resources.Appearance
Imports Element_IT.Properties
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.UltraChart.Core.Layers
Imports Infragistics.UltraChart.Core
Imports Infragistics.UltraChart.Shared.Styles
Imports Element_IT.Images
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports Infragistics.Shared
Imports Infragistics.UltraChart.Data.Series
Imports Infragistics.UltraChart.Resources
Imports Infragistics.Win.UltraWinSchedule
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "declarations"
#End Region

#Region "growth chart"
    ''' <summary>
    ''' Binds a series to the given table, with the "month" column as category labels and "length"
    ''' as values, and uses babyname as the legend text.
    ''' </summary>
    Private Function GetBabyChartData(ByVal mYTable As DataTable, ByVal babyname As String) As NumericSeries
        Dim myBaby As NumericSeries
        myBaby = New NumericSeries()
        myBaby.Label = babyname
        Dim dataTable As DataTable = mYTable
        myBaby.Data.DataSource = dataTable
        myBaby.Data.LabelColumn = "month"
        myBaby.Data.ValueColumn = "length"

        Return myBaby
    End Function
    ''' <summary>
    ''' myField does two jobs: it picks the legend text and it names the value column. Categories
    ''' come from "Day". A field outside the listed cases still binds, but Label is left unassigned.
    ''' </summary>
    Private Shared Function GetP25(ByVal mYTable As DataTable, ByVal myField As String) As NumericSeries
        Dim numericSeries1 As NumericSeries
        numericSeries1 = New NumericSeries()
        Select Case myField
            Case "P1"
                numericSeries1.Label = "1st Percentile"
            Case "P3"
                numericSeries1.Label = "3rd Percentile"
            Case "P15"
                numericSeries1.Label = "15th Percentile"
            Case "P50"
                numericSeries1.Label = "50th Percentile"
            Case "P85"
                numericSeries1.Label = "85th Percentile"
            Case "P97"
                numericSeries1.Label = "97th Percentile"
            Case "P99"
                numericSeries1.Label = "99th Percentile"
            Case "Act"
                numericSeries1.Label = "Actual"
        End Select
        Dim dataTable As DataTable = mYTable
        numericSeries1.Data.DataSource = dataTable
        numericSeries1.Data.LabelColumn = "Day"
        numericSeries1.Data.ValueColumn = myField
        Return numericSeries1
    End Function
#End Region
#Region "BottleFeedChart"
    ''' <summary>
    ''' Builds an X/Y series with "month" on X and myField on Y. For "length", the legend shows the
    ''' forename from the first row of DsNyDetails1's first table, so that table must hold at least
    ''' one row or Rows(0) throws.
    ''' </summary>
    Private Function GetBottleData(ByVal mYTable As DataTable, ByVal myField As String) As XYSeries
        Dim myBottleSeries As XYSeries
        myBottleSeries = New XYSeries()
        Select Case myField
            Case "p25"
                myBottleSeries.Label = "25th Percentile"
            Case "p50"
                myBottleSeries.Label = "50th Percentile"
            Case "p75"
                myBottleSeries.Label = "75th Percentile"
            Case "p95"
                myBottleSeries.Label = "95th Percentile"
            Case "length"
                myBottleSeries.Label = DsNyDetails1.Tables(0).Rows(0).Item("forename")
        End Select
        Dim dataTable As DataTable = mYTable
        myBottleSeries.Data.DataSource = dataTable
        myBottleSeries.Data.ValueXColumn = "month"
        myBottleSeries.Data.ValueYColumn = myField
        Return myBottleSeries
    End Function
#End Region
#Region "growth chart"
    ''' <summary>
    ''' Works like GetBottleData but plots against the "day" column and recognises the P1–P99
    ''' percentile fields. "length" is again labelled with the forename from the first row of
    ''' DsNyDetails1.
    ''' </summary>
    Private Function GetScatter(ByVal mYTable As DataTable, ByVal myField As String) As XYSeries
        Dim numericSeries1 As XYSeries

        numericSeries1 = New XYSeries()
        Select Case myField
            Case "P1"
                numericSeries1.Label = "1st Percentile"
            Case "P3"
                numericSeries1.Label = "3rd Percentile"
            Case "P15"
                numericSeries1.Label = "15th Percentile"
            Case "P50"
                numericSeries1.Label = "50th Percentile"
            Case "P85"
                numericSeries1.Label = "85th Percentile"
            Case "P97"
                numericSeries1.Label = "97th Percentile"
            Case "P99"
                numericSeries1.Label = "99th Percentile"
            Case "length"
                numericSeries1.Label = DsNyDetails1.Tables(0).Rows(0).Item("forename")
        End Select
        Dim dataTable As DataTable = mYTable
        numericSeries1.Data.DataSource = dataTable
        numericSeries1.Data.ValueXColumn = "day"
        numericSeries1.Data.ValueYColumn = myField
        Return numericSeries1
    End Function
#End Region
    ''' <summary>
    ''' Returns a series with five fixed points labelled "01" to "05". The points are not tied to
    ''' any table.
    ''' </summary>
    Private Shared Function GetNumericSeriesUnBound() As NumericSeries
        Dim numericSeries1 As NumericSeries = New NumericSeries()

        numericSeries1.Label = "Series B"
        numericSeries1.Points.Add(New NumericDataPoint(3, "01", False))
        numericSeries1.Points.Add(New NumericDataPoint(6, "02", False))
        numericSeries1.Points.Add(New NumericDataPoint(3, "03", False))
        numericSeries1.Points.Add(New NumericDataPoint(2, "04", False))
        numericSeries1.Points.Add(New NumericDataPoint(9, "05", False))
        Return numericSeries1
    End Function
    ''' <summary>
    ''' Works like GetNumericSeriesUnBound, but with fixed values rising from 43 to 65.
    ''' </summary>
    Private Shared Function GetNumericSeriesUnBound1() As NumericSeries
        Dim numericSeries1 As NumericSeries = New NumericSeries()
        numericSeries1.Label = "series1"
        numericSeries1.Points.Add(New NumericDataPoint(43, "01", False))
        numericSeries1.Points.Add(New NumericDataPoint(50, "02", False))
        numericSeries1.Points.Add(New NumericDataPoint(55, "03", False))
        numericSeries1.Points.Add(New NumericDataPoint(60, "04", False))
        numericSeries1.Points.Add(New NumericDataPoint(65, "05", False))
        Return numericSeries1
    End Function
#Region "Baby Details"
#Region "calendar"
#End Region
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Shows the gallery form modally.
    ''' </summary>
    Private Sub btnGallery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGallery.Click
        Dim myFrm As New frmGallery
        myFrm.ShowDialog()
    End Sub
#Region "appointments"
#End Region
    Private Sub UltraButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the medicine form closes, so GetTasks reloads only after any edits
    ''' have been saved there.
    ''' </summary>
    Private Sub UltraButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton9.Click
        Dim myFrm As New frmMedicine
        myFrm.ShowDialog()
        GetTasks()
    End Sub

    Private Sub UltraMonthViewMulti1_BeforeMonthScroll(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinSchedule.BeforeMonthScrollEventArgs) Handles UltraMonthViewMulti1.BeforeMonthScroll

    End Sub

    ''' <summary>
    ''' Hands the calendar form the active day as a long-date string.
    ''' </summary>
    Private Sub UltraMonthViewMulti1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraMonthViewMulti1.DoubleClick
        Dim myfrm As New frmCalendar
        myfrm.myDate = Format(Me.UltraCalendarInfo1.ActiveDay.Date, "Long Date")
        myfrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each distinct value in the first column of myDS's first table becomes one column series,
    ''' labelled with that value. For example, rows (X, 01, 50), (X, 02, 54) and (Y, 01, 49) give
    ''' series "X" with two columns and series "Y" with one. Columns 1 and 2 supply the category
    ''' labels and the values. xString is not read.
    ''' </summary>
    Function FillCompositeChart(ByVal myChart As Infragistics.Win.UltraWinChart.UltraChart, ByVal myDS As DataSet, ByVal xString As String)
        ' Series, layers and chart areas are cleared first, so calling this again rebuilds the chart rather
        ' than stacking a second copy on it.
        myChart.CompositeChart.Series.Clear()
        ' Layers hold references to series, so they are cleared together with the series.
        myChart.CompositeChart.ChartLayers.Clear()
        myChart.CompositeChart.ChartAreas.Clear()
        myChart.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.Composite

        ' Add a chart area
        Dim chartArea As ChartArea = New ChartArea()
        myChart.CompositeChart.ChartAreas.Add(chartArea)

        ' Add two axis
        Dim xAxis As AxisItem = New AxisItem()
        xAxis.OrientationType = AxisNumber.X_Axis
        xAxis.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.String
        xAxis.SetLabelAxisType = Infragistics.UltraChart.Core.Layers.SetLabelAxisType.Automatic
        xAxis.Labels.ItemFormatString = "<ITEM_LABEL>"
        xAxis.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Dim yAxis As AxisItem = New AxisItem()
        yAxis.OrientationType = AxisNumber.Y_Axis
        yAxis.DataType = Infragistics.UltraChart.Shared.Styles.AxisDataType.Numeric
        ' Whole numbers with group separators, so 12345 shows as "12,345".
        yAxis.Labels.ItemFormatString = "<DATA_VALUE:##,###,##0>"
        chartArea.Axes.Add(xAxis)
        chartArea.Axes.Add(yAxis)

        ' Add a Numeric Chart Layer
        Dim layerAppearance As ChartLayerAppearance = New ChartLayerAppearance()
        layerAppearance.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.ColumnChart
        layerAppearance.ChartArea = chartArea
        layerAppearance.AxisX = xAxis
        layerAppearance.AxisY = yAxis

        Dim i As Integer
        ' ToTable(True, ...) keeps only distinct key values, so each key yields exactly one
        ' series.
        Dim myTable As DataTable = myDS.Tables(0).DefaultView.ToTable(True, myDS.Tables(0).Columns(0).ColumnName)
        Dim series1 As NumericSeries
        For i = 0 To myTable.Rows.Count - 1

            ' Any earlier "Series1" label is replaced with the key itself.
            series1 = Me.GetNumericSeriesBound(myTable.Rows(i).Item(0), myDS)
            series1.Label = myTable.Rows(i).Item(0)
            ' The series goes into the chart's collection and also into the layer; the layer is
            ' what draws it as columns.
            myChart.CompositeChart.Series.Add(series1)
            'Add the Series to the Chart Layer.
            layerAppearance.Series.Add(series1)

        Next
        ' Add the Layer the the chart
        myChart.CompositeChart.ChartLayers.Add(layerAppearance)
        myChart.Axis.X.Labels.Visible = True
    End Function
    ''' <summary>
    ''' Copies the rows of filterds' first table whose first column equals myFilter into a new table
    ''' and binds a series to that copy. Columns 1 and 2 give labels and values, so the table needs
    ''' at least three columns.
    ''' </summary>
    Function GetNumericSeriesBound(ByVal myFilter As String, ByVal filterds As DataSet) As NumericSeries

        Dim numericSeries1 As NumericSeries = New NumericSeries()

        numericSeries1.Label = "Series1"
        Dim filterColumn As String = filterds.Tables(0).Columns(0).ColumnName
        ' Brackets allow column names that contain spaces. Each apostrophe in the value is doubled
        ' for the filter expression, so it's becomes 'it''s'. Only current rows are matched, so
        ' deleted rows are skipped.
        Dim dataTable As DataTable = New DataView(filterds.Tables(0), "[" & filterColumn & "] = '" & Replace(myFilter, "'", "''") & "'", "", DataViewRowState.CurrentRows).ToTable()
        numericSeries1.Data.DataSource = dataTable
        numericSeries1.Data.LabelColumn = filterds.Tables(0).Columns(1).ColumnName.ToString
        numericSeries1.Data.ValueColumn = filterds.Tables(0).Columns(2).ColumnName.ToString
        Return numericSeries1

    End Function

    Private Sub ucGrowthChart_ChartDataClicked(ByVal sender As System.Object, ByVal e As ChartDataEventArgs)

    End Sub


    Private Sub UltraButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the medicine form on the double-clicked row's ID, then refreshes the home page once
    ''' the dialog closes.
    ''' </summary>
    Private Sub ugMedicine_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles ugMedicine.DoubleClickRow
        Dim myFrm As New frmMedicine
        myFrm.Med = e.Row.Cells("ID").Value
        myFrm.ShowDialog()
        UpdateHomePage()
    End Sub

    Private Sub ugMedicine_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugMedicine.InitializeLayout

    End Sub
    Private Sub ugTasks_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugTasks.InitializeLayout

    End Sub

#Region "Measurements"

    ''' <summary>
    ''' Reloads measurements once the measurement dialog has closed.
    ''' </summary>
    Private Sub UltraButton12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton12.Click
        Dim myFrm As New frmMeasure
        myFrm.ShowDialog()
        GetMeasureData()
    End Sub
#End Region
    ''' <summary>
    ''' Refreshes measurement data through GetMeasureData.
    ''' </summary>
    Private Sub ucFrontChart_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        GetMeasureData()
    End Sub
#End Region
#Region "Nappy"
#Region "Layout"
#End Region
    Private Sub btnNewNappy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#Region "properties"
#End Region
    ''' <summary>
    ''' Clearing first matters because Fill adds rows to whatever the DataSet already holds. The
    ''' upper bound is midnight of the day after the To date, so all of the To day is included. A To
    ''' date of day D gives nappy_time &lt;= D+1 00:00. The pie is then refreshed over the same
    ''' range.
    ''' </summary>
    Private Sub GetNappyDetails()
        DsNappy2.Clear()

        ' Values in #...# are Access date literals built from the long-date text of the pickers.
        Me.daNappy.SelectCommand.CommandText = " SELECT * FROM tblNappy WHERE nappy_time  >=#" & Format(Me.uccNappyFrom.Value, "Long Date") & "# and nappy_time  <=#" & Format(DateAdd(DateInterval.Day, 1, CDate(Me.uccNappyTo.Value)), "Long Date") & "# ORDER BY nappy_time "
        daNappy.Fill(Me.DsNappy2)
        Me.FillNappyPie()

    End Sub
    ''' <summary>
    ''' Returns two rows, 'Dirty' with its count and 'Wet' with its count, over the same range as
    ''' GetNappyDetails. A nappy marked both dirty and wet is counted in both rows. UNION keeps the
    ''' two rows apart because their Type texts differ.
    ''' </summary>
    Private Sub FillNappyPie()
        DsNappyPie1.Clear()

        Me.daNappyPie.SelectCommand.CommandText = "SELECT 'Dirty' AS Type, COUNT(ID) AS Expr1"
        Me.daNappyPie.SelectCommand.CommandText = Me.daNappyPie.SelectCommand.CommandText & " FROM(tblNappy)"
        Me.daNappyPie.SelectCommand.CommandText = Me.daNappyPie.SelectCommand.CommandText & "WHERE     (dirty = 'Yes') and nappy_time  <=#" & Format(DateAdd(DateInterval.Day, 1, CDate(Me.uccNappyTo.Value)), "Long Date") & "# and nappy_time  >=#" & Format(Me.uccNappyFrom.Value, "Long Date") & "#"
        Me.daNappyPie.SelectCommand.CommandText = Me.daNappyPie.SelectCommand.CommandText & " UNION "
        Me.daNappyPie.SelectCommand.CommandText = Me.daNappyPie.SelectCommand.CommandText & " SELECT     'Wet' AS Type, COUNT(ID) AS Expr1"
        Me.daNappyPie.SelectCommand.CommandText = Me.daNappyPie.SelectCommand.CommandText & " FROM         tblNappy tblNappy_1"
        Me.daNappyPie.SelectCommand.CommandText = Me.daNappyPie.SelectCommand.CommandText & " WHERE     (wet = 'Yes') and nappy_time  <=#" & Format(DateAdd(DateInterval.Day, 1, CDate(Me.uccNappyTo.Value)), "Long Date") & "# and nappy_time  >=#" & Format(Me.uccNappyFrom.Value, "Long Date") & "#"
        daNappyPie.Fill(DsNappyPie1)
    End Sub
    Private Sub FillNappyTimeline()
        Dim ds As New DataSet
        Dim dc As DataColumn
        Dim dc1 As DataColumn

        ds.Tables.Add("timeline")
        dc = New DataColumn("nappy_time", Type.GetType("System.DateTime"))
        dc1 = New DataColumn("length", Type.GetType("System.Double"))
        ds.Tables("timeline").Columns.Add(dc)
        ds.Tables("timeline").Columns.Add(dc1)

    End Sub

    Private Sub btnNappyDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region
#Region "Feeds"
    ''' <summary>
    ''' Reloads the nappy grid and pie after the To date picker closes.
    ''' </summary>
    Private Sub uccNappyTo_AfterCloseUp(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.GetNappyDetails()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' The feed selector and the period selector both trigger the same full refresh.
    ''' </summary>
    Private Sub uceFeedChoose_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceFeedChoose.SelectionChangeCommitted
        UpdateFeedDataAndCharts()

    End Sub

    ''' <summary>
    ''' Passes the chosen feed value and the raw text of both date pickers.
    ''' </summary>
    Private Sub UltraButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FillFeedChartComposite(Me.uceFeedChoose.Value, Me.uccFeedFrom.Text, Me.uccFeedTo.Text)
    End Sub
    Private Sub uceFeedPeriod_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceFeedPeriod.SelectionChangeCommitted
        Me.UpdateFeedDataAndCharts()
    End Sub
#Region "Fill Feed Grid and Chart"
#Region "properties"
#End Region
#Region "updates"
#Region "main sub"
    ''' <summary>
    ''' Builds one row per day from fromDate up to the day before toDate, with four bucket totals
    ''' per row. Bottle feeds in that range are added into the buckets by matching date text. For
    ''' example, day 1 to day 10 gives 9 rows, and a 13:30 feed of 120 adds 120 to that day's
    ''' afternoon. Only 'BottleF' rows are read.
    ''' </summary>
    Private Sub FillFeedChartPeriod(ByVal charttype As String, ByVal fromDate As Date, ByVal toDate As Date)

        Dim i As Integer, n As Integer
        Dim myDatediff1 As Integer
        Dim myRow As DataRow
        Dim dtFeeds As New DataTable
        ' Only the date part is kept, so both day counting and the
        ' query start at midnight.
        fromDate = fromDate.Date
        toDate = toDate.Date
        Dim fromDate1 As String = Format(fromDate, "Long Date")
        Dim toDate1 As String = Format(toDate, "Long Date")
        dtFeeds.Columns.Add("feed_date", GetType(String))
        dtFeeds.Columns.Add("morning", GetType(Double))
        dtFeeds.Columns.Add("afternoon", GetType(Double))
        dtFeeds.Columns.Add("evening", GetType(Double))
        dtFeeds.Columns.Add("night", GetType(Double))
        ' DateDiff counts midnights crossed, so the loop below stops one day short of toDate.
        myDatediff1 = DateDiff(DateInterval.Day, fromDate, toDate)
        For i = 0 To myDatediff1 - 1
            myRow = dtFeeds.NewRow
            ' The dd/MM/yyyy text must match the dd/mm/yyyy text that the query formats in Access
            ' (where mm is the month), because rows are joined on this string.
            myRow("feed_date") = Format(DateAdd(DateInterval.Day, i, fromDate), "dd/MM/yyyy")
            myRow("morning") = 0
            myRow("afternoon") = 0
            myRow("evening") = 0
            myRow("night") = 0
            dtFeeds.Rows.Add(myRow)
        Next
        DsFeedingInstance1.Clear()
        ' The strict < on toDate matches the day rows above, so no feed can fall outside a row.
        Me.daFeedingInstance.SelectCommand.CommandText = "SELECT Format([feed_time],""dd/mm/yyyy"") AS [feed_date],feed_time,amount FROM tblBaby WHERE feed_type = 'BottleF' and feed_time >= #" & fromDate1 & "# and feed_time<#" & toDate1 & "#"
        daFeedingInstance.Fill(DsFeedingInstance1)
        For i = 0 To dtFeeds.Rows.Count - 1
            dtFeeds.Rows(i).Item("morning") = 0
            dtFeeds.Rows(i).Item("afternoon") = 0
            dtFeeds.Rows(i).Item("evening") = 0
            dtFeeds.Rows(i).Item("night") = 0
            ' Every feed is checked against every day, so the cost grows with days times feeds.
            For n = 0 To DsFeedingInstance1.Tables(0).Rows.Count - 1

                If dtFeeds.Rows(i).Item("feed_date") = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") Then
                    ' fromDate and toDate are reused here as bucket bounds. Each date-plus-time
                    ' string is implicitly converted to Date, so dd/MM/yyyy has to parse under the
                    ' current culture.
                    fromDate = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") & " 07:00:00"
                    toDate = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") & " 11:59:59"
                    If DsFeedingInstance1.Tables(0).Rows(n).Item("feed_time") >= fromDate And DsFeedingInstance1.Tables(0).Rows(n).Item("feed_time") <= toDate Then
                        dtFeeds.Rows(i).Item("morning") = dtFeeds.Rows(i).Item("morning") + DsFeedingInstance1.Tables(0).Rows(n).Item("amount")
                    End If
                    fromDate = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") & " 12:00:00"
                    toDate = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") & " 17:59:59"
                    If DsFeedingInstance1.Tables(0).Rows(n).Item("feed_time") >= fromDate And DsFeedingInstance1.Tables(0).Rows(n).Item("feed_time") <= toDate Then
                        dtFeeds.Rows(i).Item("afternoon") = dtFeeds.Rows(i).Item("afternoon") + DsFeedingInstance1.Tables(0).Rows(n).Item("amount")
                    End If
                    fromDate = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") & " 18:00:00"
                    toDate = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") & " 23:59:59"
                    If DsFeedingInstance1.Tables(0).Rows(n).Item("feed_time") >= fromDate And DsFeedingInstance1.Tables(0).Rows(n).Item("feed_time") <= toDate Then
                        dtFeeds.Rows(i).Item("evening") = dtFeeds.Rows(i).Item("evening") + DsFeedingInstance1.Tables(0).Rows(n).Item("amount")
                    End If
                    ' Night covers 00:00 to 06:59 of the same calendar day, so a 02:00 feed counts
                    ' toward that day, not the evening before.
                    fromDate = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") & " 00:00:00"
                    toDate = DsFeedingInstance1.Tables(0).Rows(n).Item("feed_date") & " 06:59:59"
                    If DsFeedingInstance1.Tables(0).Rows(n).Item("feed_time") >= fromDate And DsFeedingInstance1.Tables(0).Rows(n).Item("feed_time") <= toDate Then
                        dtFeeds.Rows(i).Item("night") = dtFeeds.Rows(i).Item("night") + DsFeedingInstance1.Tables(0).Rows(n).Item("amount")
                    End If
                End If
            Next
        Next
        ' The grid and the chart share the same table. Resetting SwapRowsAndColumns undoes any
        ' toggle from UltraButton18_Click_1.
        Me.UltraGrid4.DataSource = dtFeeds
        Me.ucChartByInstance.DataSource = dtFeeds
        Me.ucChartByInstance.Data.SwapRowsAndColumns = False
    End Sub
#End Region
#Region "grid and chart"

    ''' <summary>
    ''' Summarises the nine days before the From date. From minus 9 up to From gives nine rows, and
    ''' the From day itself is left out. The dates are turned into strings here and converted back
    ''' to Date by the call.
    ''' </summary>
    Private Sub UltraButton17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim startDate As Date = DateAdd(DateInterval.Day, -9, CDate(Me.uccFeedFrom.Value))

        Me.FillFeedChartPeriod("BottleF", Format(startDate, "Long Date"), Format(Me.uccFeedFrom.Value, "Long Date"))

    End Sub

    Private Sub UltraButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Switches the chart between dates as series and time-of-day buckets as series, using the same
    ''' table.
    ''' </summary>
    Private Sub UltraButton18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.ucChartByInstance.Data.SwapRowsAndColumns = False Then
            Me.ucChartByInstance.Data.SwapRowsAndColumns = True
        Else
            Me.ucChartByInstance.Data.SwapRowsAndColumns = False

        End If
    End Sub
#End Region
#End Region
#End Region
#End Region

    Private Sub uccNappyDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
