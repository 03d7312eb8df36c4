' Loads the baby's feed records from tblBaby into the grid, fills each row's minutes since the
' previous feed, and draws the feed chart that matches the selected tab. UpdateFeedDataAndCharts
' drives the work: it reloads the data first and then picks a chart from the tab key and
' uceFeedChoose. uceFeedChoose also sets the feed_type filters in FillAccumulativeChart and
' UpdateTimeBetweenFeeds. daBabyFeed is shared: UpdateTimeBetweenFeeds borrows its command and
' puts the grid query back afterwards.
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Private variables declaration"

#End Region

#Region "Form Events"

    ''' <summary>
    ''' Handles UltraButton10 and only closes the form.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        Close()
    End Sub
#End Region

#Region "Private Methods"
    Private Sub RefreshCalcFeeds()

        ' Takes the first row of DsNyDetails1 and converts it to minutes, so 3 hours and 15
        ' minutes gives 195.
        FeedTime = (DsNyDetails1.Tables(0).Rows(0).Item("feed_hours") * 60) + DsNyDetails1.Tables(0).Rows(0).Item("feed_mins")
    End Sub
    ''' <summary>
    ''' Refreshing first means the grid and its tbf values are current before any chart is drawn.
    ''' </summary>
    Private Sub UpdateFeedDataAndCharts()
        'Refresh the data and the timebetween feeds
        RefreshFeedData()
        ' The feed type combo is hidden here and shown again only on the Charts tab.
        uceFeedType.Visible = False
        Dim startDate, endDate As DateTime
        ' The week, fortnight and month choices count back 7, 14 or 30 days from now. History and
        ' any other value use the text of the two date controls, converted to DateTime.
        Select Case uceFeedPeriod.Value
            Case "week"
                startDate = DateAdd(DateInterval.Day, -7, Now)
                endDate = Now
            Case "fortnight"
                startDate = DateAdd(DateInterval.Day, -14, Now)
                endDate = Now
            Case "month"
                startDate = DateAdd(DateInterval.Day, -30, Now)
                endDate = Now
            Case "history"
                startDate = uccFeedFrom.Text
                endDate = uccFeedTo.Text
            Case Else
                startDate = uccFeedFrom.Text
                endDate = uccFeedTo.Text
        End Select

        ' On the Day tab, single feed types get a composite column chart and the Breast or Bottle
        ' groups get a column-line chart; any other choice draws nothing. The Accumulated tab
        ' ignores the date range.
        Select Case utFeedCharts.SelectedTab.Key
            Case "Day"
                Select Case uceFeedChoose.Value
                    Case "BreastL", "BreastR", "BottleB", "BottleF", "Solids"
                        FillFeedChartCompositeColumn(uceFeedChoose.Value, startDate, endDate)
                    Case "Breast", "Bottle"
                        FillFeedChartCompositeColumnLine(uceFeedChoose.Value, startDate, endDate)
                End Select
            Case "Instance"
                FillFeedChartPeriod(uceFeedChoose.Value, startDate, endDate)
            Case "Accumulated"
                FillAccumulativeChart()
            Case "Charts"
                uceFeedType.Visible = True
                GetFeedingChart(uceFeedType.Value, startDate, endDate)
        End Select
    End Sub

    ''' <summary>
    ''' Plots a running total of daily amounts, with a point for the first day and then one for
    ''' every seventh day after it.
    ''' </summary>
    Private Sub FillAccumulativeChart()
        Dim dt As New DataTable
        Dim dr As DataRow
        Dim whereClause As String = ""
        ' The five single types match exactly, Bottle and Breast match by prefix, and anything
        ' else matches every feed type.
        Select Case uceFeedChoose.Value
            Case "BreastL"
                whereClause = whereClause & " feed_type=" & "'" & uceFeedChoose.Value & "'"
            Case "BreastR"
                whereClause = whereClause & " feed_type=" & "'" & uceFeedChoose.Value & "'"
            Case "BottleF"
                whereClause = whereClause & " feed_type=" & "'" & uceFeedChoose.Value & "'"
            Case "BottleB"
                whereClause = whereClause & " feed_type=" & "'" & uceFeedChoose.Value & "'"
            Case "Solids"
                whereClause = whereClause & " feed_type=" & "'" & uceFeedChoose.Value & "'"
            Case "Bottle"
                whereClause = whereClause & " feed_type LIKE 'Bottle%'"
            Case "Breast"
                whereClause = whereClause & " feed_type LIKE 'Breast%'"
            Case Else
                whereClause = whereClause & " feed_type LIKE '%'"
        End Select
        Dim TotalSum As Double = 0
        ' The zero-padded, year-first day text groups rows by day and also sorts them in date
        ' order.
        daAccumulative.SelectCommand.CommandText = " SELECT Format(feed_time,""yyyy/mm/dd"") as feed_time ,sum(amount) as amount FROM tblBaby WHERE " & whereClause & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"
        DsAccumulative1.Clear()
        daAccumulative.Fill(DsAccumulative1)
        dt.Columns.Add("feed_time", GetType(System.String))
        dt.Columns.Add("amount", GetType(System.Double))
        ' With no days for the chosen feeds the chart is shown empty.
        If DsAccumulative1.Tables(0).Rows.Count = 0 Then
            ucAccumulated.DataSource = dt
            Exit Sub
        End If
        ' The first point is the first day's own amount, and TotalSum runs on from it.
        dr = dt.NewRow
        dr("feed_time") = Format(DsAccumulative1.Tables(0).Rows(0).Item("feed_time"), "short date")
        dr("amount") = DsAccumulative1.Tables(0).Rows(0).Item("amount")
        dt.Rows.Add(dr)
        ' If the first day's amount is null, the running total starts at zero.
        If Not IsDBNull(dr("amount")) Then TotalSum = dr("amount")
        Dim counter As Integer = 0
        For i As Integer = 1 To DsAccumulative1.Tables(0).Rows.Count - 1
            counter += 1
            If Not IsDBNull(DsAccumulative1.Tables(0).Rows(i).Item("amount")) Then
                TotalSum += DsAccumulative1.Tables(0).Rows(i).Item("amount")
            End If
            ' With 15 days, points fall at rows 0, 7 and 14. With 10 days, rows 8 and 9 add to the
            ' total but get no point of their own.
            If counter >= 7 Then
                dr = dt.NewRow
                dr("feed_time") = Format(DsAccumulative1.Tables(0).Rows(i).Item("feed_time"), "short date")
                dr("amount") = TotalSum
                dt.Rows.Add(dr)
                counter = 0
            End If
        Next
        ucAccumulated.DataSource = dt
    End Sub

    Private Sub RefreshFeedData()
        'Load the data grid from scratch
        DsBabyFeed1.Clear()
        ' Rows are sorted by feed_time, which UpdateTimeBetweenFeeds needs so that each row comes
        ' after the row above it.
        daBabyFeed.SelectCommand.CommandText = "Select * from tblBaby WHERE" & GetFeedDateCriteria("Data") & " ORDER BY feed_time"
        daBabyFeed.Fill(DsBabyFeed1)
        'Cahnge time betwwen feeds based on the selected item in the combo
        UpdateTimeBetweenFeeds()
    End Sub

    Private Sub UpdateTimeBetweenFeeds()
        Dim dt As New DataTable
        Dim whereClause As String
        ' An empty grid has no first row to measure from.
        If UltraGrid1.Rows.Count = 0 Then
            Exit Sub
        End If

        Select Case uceFeedChoose.Value
            Case "BreastL", "BreastR", "BottleB", "BottleF", "Solids"
                whereClause = " and feed_type=" & "'" & uceFeedChoose.Value & "'"
            Case "Breast", "Bottle"
                whereClause = " and feed_type Like '" & uceFeedChoose.Value & "%'"
            Case Else
                whereClause = ""
        End Select
        dt.Clear()
        Dim io As Integer
        ' The adapter is borrowed for a one-off query, and its grid query is restored at the end.
        Dim cmdTxt As String = daBabyFeed.SelectCommand.CommandText
        ' "Long Date" carries no time, so this finds the latest matching feed before the first
        ' row's day. That feed lies outside the grid.
        daBabyFeed.SelectCommand.CommandText = "SELECT top 1 feed_time from tblBaby WHERE feed_time < #" & Format(UltraGrid1.Rows(0).Cells("feed_time").Value, "Long Date") & "# " & whereClause & " order by feed_time desc"
        daBabyFeed.Fill(dt)
        If dt.Rows.Count = 1 Then
            ' A previous feed at 23:30 and a first row at 02:00 the next day give 150.
            UltraGrid1.Rows(0).Cells("tbf").Value = DateDiff(DateInterval.Minute, dt.Rows(0).Item(0), UltraGrid1.Rows(0).Cells("feed_time").Value)
        End If
        If UltraGrid1.Rows.Count > 1 Then
            ' Each later row is measured against the grid row above it, so rows at 08:00 and 10:45
            ' give 165. The feed type filter applies only to the first row's lookup.
            For io = 1 To UltraGrid1.Rows.Count - 1
                UltraGrid1.Rows(io).Cells("tbf").Value = DateDiff(DateInterval.Minute, UltraGrid1.Rows(io - 1).Cells("feed_time").Value, UltraGrid1.Rows(io).Cells("feed_time").Value)
            Next
        End If
        daBabyFeed.SelectCommand.CommandText = cmdTxt
    End Sub

#End Region

End Class
