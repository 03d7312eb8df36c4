' Computes and displays feeding statistics for the form. RefreshStats reads every row of tblBaby
' through daBabyFeed and totals amounts, counts and gaps for today, for yesterday and for the
' previous three and seven days. It writes these into labels together with the last and next feed
' times. GetFeedDateCriteria and GetFeedingChart turn the date pickers and the feed-type combo
' into a WHERE clause with dates wrapped in #, and GetFeedingChart loads one of several grouped
' queries through daFeedChart into ucFeed. The grid handlers push edits and deletions in
' DsBabyFeed1 back through daBabyFeed, whose SelectCommand text is shared state: RefreshStats
' swaps it for its own query and puts the saved text back at the end.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices.Marshal
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.Win.UltraWinSchedule

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Methods that deals with feeding"

    ''' <summary>
    ''' Recomputes every statistic from a full fresh read of tblBaby into a new table, so nothing
    ''' accumulates between calls. FeedTime, used below as a number of minutes, must be set for the
    ''' next-feed labels to mean anything.
    ''' </summary>
    Private Sub RefreshStats()

        Dim tblBabyFeed As New DataTable
        tblBabyFeed.Clear()

        ' The adapter's own query is saved here and restored at the end, because daBabyFeed is
        ' also the adapter that fills and updates DsBabyFeed1 for the grid.
        Dim myLastFeed As String = daBabyFeed.SelectCommand.CommandText
        ' Ordering by feed_time makes the last row the most recent feed, which the last-feed and
        ' next-feed labels below rely on.
        daBabyFeed.SelectCommand.CommandText = "SELECT * FROM (tblBaby)ORDER BY feed_time"
        daBabyFeed.Fill(tblBabyFeed)

        Dim LastMinute As Integer
        If tblBabyFeed.Rows.Count <> 0 Then
            LastMinute = DateDiff(DateInterval.Minute, tblBabyFeed.Rows(tblBabyFeed.Rows.Count - 1)("Feed_time"), Now)

        End If

        ' work out feeding for current day
        Dim i As Integer
        Dim AmountOfFeedForDay As Integer = 0
        Dim AmountOfFeedTimes As Integer = 0
        Dim AmountOfTimeBetweenFeedsForDay As Integer = 0
        For i = 0 To tblBabyFeed.Rows.Count - 1
            ' Days are matched by comparing short-date strings, so the time of day is ignored and
            ' a feed late yesterday counts only for yesterday.
            If Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(Now, "d") Then

                AmountOfFeedForDay += tblBabyFeed.Rows(i)("amount")
                AmountOfFeedTimes = AmountOfFeedTimes + 1
                AmountOfTimeBetweenFeedsForDay += tblBabyFeed.Rows(i)("time_from_last_feed")

            End If
        Next

        ' work out feeding for yesterday
        Dim AmountOfFeedForYesterday As Integer = 0
        Dim AmountOfFeedTimesYesterday As Integer = 0
        Dim AmountOfTimeBetweenFeedsForYesterday As Integer = 0
        For i = 0 To tblBabyFeed.Rows.Count - 1
            If Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -1, Now), "d") Then

                AmountOfFeedForYesterday += tblBabyFeed.Rows(i)("amount")
                AmountOfFeedTimesYesterday = AmountOfFeedTimesYesterday + 1
                AmountOfTimeBetweenFeedsForYesterday += tblBabyFeed.Rows(i)("time_from_last_feed")

            End If
        Next

        ' work out feeding for last three days
        Dim AmountOfFeedDayThree As Integer = 0
        Dim AmountOfFeedTimeThree As Integer = 0
        Dim AmountOfTimeBetweenFeedsForThree As Integer = 0
        ' The three-day window is yesterday and the two days before it; today is not part of it.
        For i = 0 To tblBabyFeed.Rows.Count - 1
            If (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -1, Now), "d")) Or (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -2, Now), "d")) Or (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -3, Now), "d")) Then

                AmountOfFeedDayThree += tblBabyFeed.Rows(i)("amount")
                AmountOfFeedTimeThree = AmountOfFeedTimeThree + 1
                AmountOfTimeBetweenFeedsForThree += tblBabyFeed.Rows(i)("time_from_last_feed")

            End If
        Next

        ' Work out the feeding for the last week
        Dim AmountOfFeedDayWeek As Integer = 0
        Dim AmountOfFeedTimeWeek As Integer = 0
        Dim AmountOfTimeBetweenFeedsForWeek As Integer = 0
        ' Same scheme over yesterday and the six days before it, again leaving today out.
        For i = 0 To tblBabyFeed.Rows.Count - 1
            If (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -1, Now), "d")) Or (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -2, Now), "d")) Or (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -3, Now), "d")) Or (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -4, Now), "d")) Or (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -5, Now), "d")) Or (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -6, Now), "d")) Or (Format(tblBabyFeed.Rows(i)("feed_time"), "d") = Format(DateAdd(DateInterval.Day, -7, Now), "d")) Then

                AmountOfFeedDayWeek += tblBabyFeed.Rows(i)("amount")
                AmountOfFeedTimeWeek = AmountOfFeedTimeWeek + 1
                AmountOfTimeBetweenFeedsForWeek += tblBabyFeed.Rows(i)("time_from_last_feed")

            End If
        Next

        'Fill in the appropriate labels found on the form.
        lblCurrentFeedTotal.Text = AmountOfFeedForDay
        lblFeedTimesToday.Text = AmountOfFeedTimes
        If AmountOfFeedTimes <> 0 Then
            ' Format with "###,##0" rounds to a whole number, e.g. 470 over 3 feeds is 156.67,
            ' shown as 157.
            lblFeedAvgToday.Text = Format((AmountOfFeedForDay / AmountOfFeedTimes), "###,##0")
        Else
            lblFeedAvgToday.Text = 0
        End If
        If AmountOfFeedTimes <> 0 Then
            ' The rounded string is converted back into the Integer i, so the split works on whole
            ' minutes. For example, 530 minutes over 3 feeds is 176.67 and is stored as 177;
            ' Truncate of 177/60 supplies the hours and 177 Mod 60 = 57 supplies the minutes.
            i = Format((AmountOfTimeBetweenFeedsForDay / AmountOfFeedTimes), "###,##0")
            lblFeedAvgTime.Text = Truncate((i / 60), 0) & " hrs " & Format(i Mod 60, "##0") & " mins"
        Else
            lblFeedAvgTime.Text = 0
        End If

        lblFeedTotalYesterday.Text = AmountOfFeedForYesterday
        lblFeedYestTimes.Text = AmountOfFeedTimesYesterday
        If AmountOfFeedTimesYesterday <> 0 Then
            lblFeedAvgYest.Text = Format(AmountOfFeedForYesterday / AmountOfFeedTimesYesterday, "###,##0")
        Else
            lblFeedAvgYest.Text = 0
        End If
        If AmountOfFeedTimesYesterday <> 0 Then
            i = Format((AmountOfTimeBetweenFeedsForYesterday / AmountOfFeedTimesYesterday), "###,##0")
            ' With no feeds yesterday the else branch resets this label to 0, like the others.
            lblFeedAvgTimesYest.Text = Truncate((i / 60), 0) & " hrs " & Format(i Mod 60, "##0") & " mins"
        Else
            lblFeedAvgTimesYest.Text = 0
        End If

        If AmountOfFeedTimeThree <> 0 Then
            ' Shows three values: the average per feed, the average daily total and the average
            ' feeds per day. The last two divide by a fixed 3 whether or not every day has data,
            ' so 1500 over 18 feeds gives 83 / 500 / 6.
            lblAvgThreeFeed.Text = Format((AmountOfFeedDayThree / AmountOfFeedTimeThree), "###,##0") & " / " & Format((AmountOfFeedDayThree / 3), "###,##0") & " / " & Format((AmountOfFeedTimeThree / 3), "###,##0")
        Else
            lblAvgThreeFeed.Text = 0
        End If
        If AmountOfFeedTimeThree <> 0 Then
            i = (Format((AmountOfTimeBetweenFeedsForThree / AmountOfFeedTimeThree), "###,##0"))
            lblFeedAvgTimeThree.Text = Truncate((i / 60), 0) & " hrs " & Format(i Mod 60, "##0") & " mins"
        Else
            lblFeedAvgTimeThree.Text = 0
        End If

        If AmountOfFeedTimeWeek <> 0 Then
            ' Same three values over seven days, dividing by a fixed 7, so 4200 over 49 feeds
            ' gives 86 / 600 / 7.
            lblFeedAvgWeek.Text = Format((AmountOfFeedDayWeek / AmountOfFeedTimeWeek), "###,##0") & " / " & Format((AmountOfFeedDayWeek / 7), "###,##0") & " / " & Format((AmountOfFeedTimeWeek / 7), "###,##0")
        Else
            lblFeedAvgWeek.Text = 0
        End If
        If AmountOfFeedTimeWeek <> 0 Then
            i = (Format((AmountOfTimeBetweenFeedsForWeek / AmountOfFeedTimeWeek), "###,##0"))
            lblFeedAvgTimeWeek.Text = Truncate((i / 60), 0) & " hrs " & Format(i Mod 60, "##0") & " mins"
        Else
            lblFeedAvgTimeWeek.Text = 0
        End If

        ' Calculate the next feed time (by last time plus defined time)
        If tblBabyFeed.Rows.Count <> 0 Then
            ' "f" gives the full date with a short time.
            lblLastTime.Text = Format(tblBabyFeed.Rows(tblBabyFeed.Rows.Count - 1)("Feed_time"), "f")

            ' Calculate when the previous feed was
            i = DateDiff(DateInterval.Minute, tblBabyFeed.Rows(tblBabyFeed.Rows.Count - 1)("Feed_time"), Now)              ' when the previous feed was (in minutes)
            lblminutes.Text = Truncate((i / 60), 0) & " hrs " & Format(i Mod 60, "##0") & " mins"

            ' calculate time till next feed based on timespan
            i = FeedTime - DateDiff(DateInterval.Minute, tblBabyFeed.Rows(tblBabyFeed.Rows.Count - 1)("Feed_time"), Now)     ' when the next feed should be (in minutes)
            lblNextFeed.Text = Truncate((i / 60), 0) & " hrs " & Format(i Mod 60, "##0") & " mins"

            ' Work out the correct estimated next feed time
            lblNextFeedTime.Text = Format(DateAdd(DateInterval.Minute, FeedTime, CType(tblBabyFeed.Rows(tblBabyFeed.Rows.Count - 1)("Feed_time"), Date)), "Short time")
            lblNextFeedHeader.Text = "Next Feed At : " & lblNextFeedTime.Text
        End If

        ' Refresh the distinct dates dataset used for the previous feeds
        DsDistinctDate1.Clear()
        daDistinctDate.Fill(DsDistinctDate1)

        ' Restores the query saved at the start, so any later Fill through daBabyFeed, such as the
        ' button's, runs that query again.
        daBabyFeed.SelectCommand.CommandText = myLastFeed
    End Sub

    ''' <summary>
    ''' Returns only the WHERE text, without the keyword, built from the feed date pickers and the
    ''' feed-type combo. Only myCaller = "Chart" lets the "LastSeven" choice replace the From date.
    ''' </summary>
    Private Function GetFeedDateCriteria(ByVal myCaller As String) As String

        Dim strResult As String
        Dim mydateFrom As Date = CDate(uccFeedFrom.Value)
        Dim mydateTo As Date = CDate(uccFeedTo.Text)

        ' because we need to get the whole of the selected dates
        ' (if not then the sql qauery wont work because of the dates
        mydateTo = DateAdd(DateInterval.Day, 1, mydateTo)

        If myCaller = "Chart" Then
            If uceFeedType.Value = "LastSeven" Then
                ' The lower bound becomes midnight seven days before today, because Long Date has
                ' no time part; the upper bound still comes from the To picker.
                strResult = "(feed_time >=#" & Format(DateAdd(DateInterval.Day, -7, Now), "Long Date") & "#) and (feed_time <=#" & Format(mydateTo, "Long Date") & "#) "
            Else
                strResult = "(feed_time >=#" & Format(uccFeedFrom.Text, "Long Date") & "#) and (feed_time <=#" & Format(mydateTo, "Long Date") & "#) "
            End If
        Else
            strResult = "(feed_time >=#" & Format(uccFeedFrom.Text, "Long Date") & "#) and (feed_time <=#" & Format(mydateTo, "Long Date") & "#) "
        End If


        ' Retrieves the type of feed we want to view (in combo box)
        Dim myDateCriteria As Object = uceFeedChoose.Value
        ' Breast and Bottle match every subtype by prefix through LIKE. Any value not listed adds
        ' no type filter, so all feed types are returned.
        Select Case myDateCriteria
            Case "BreastL"
                strResult = strResult & " and feed_type='BreastL' "
            Case "BreastR"
                strResult = strResult & " and feed_type='BreastR' "
            Case "Breast"
                strResult = strResult & " and feed_type LIKE 'Breast%' "
            Case "Bottle"
                strResult = strResult & " and feed_type LIKE 'Bottle%' "
            Case "BottleB"
                strResult = strResult & " and feed_type = 'BottleB' "
            Case "BottleF"
                strResult = strResult & " and feed_type = 'BottleF' "
            Case "Solids"
                strResult = strResult & " and feed_type = 'Solids' "
        End Select


        Return strResult
    End Function

    ''' <summary>
    ''' Rebuilds the chart data on each call: it builds a date and type filter, picks a query by the
    ''' chart name in myChart and binds the result to ucFeed as a new table. A name that matches no
    ''' branch leaves the chart's data source unchanged.
    ''' </summary>
    Private Sub GetFeedingChart(ByVal myChart As String, ByVal FromDate As Date, ByVal ToDate As Date)

        Dim mydata As New DataTable

        ' Taking only the date part drops the time of day, so the range starts at
        ' midnight.
        FromDate = FromDate.Date
        ' ToDate likewise becomes midnight at its start, and the <= test below compares against
        ' that instant.
        ToDate = ToDate.Date

        Dim myDateCriteria As String

        ' Find out what feed we have to choose from
        Dim myFeedType As String

        ' Retrieve the dates for the criteria
        Dim strFromDate As String = Format(FromDate, "Long Date")
        Dim strToDate As String = Format(ToDate, "Long Date")

        ' Build the WHERE criteria from the dates...
        myDateCriteria = "(feed_time >=#" & strFromDate & "#) and (feed_time <=#" & strToDate & "#) "

        ' Unlike GetFeedDateCriteria there is no Solids case here, so Solids or any other value
        ' adds no feed-type filter.
        Select Case uceFeedChoose.Value

            Case "BreastL"
                ' Single subtypes are matched exactly by inserting the combo value itself, which
                ' equals the case label.
                myDateCriteria = myDateCriteria & " and feed_type='" & uceFeedChoose.Value & "'"

            Case "BreastR"
                myDateCriteria = myDateCriteria & " and feed_type='" & uceFeedChoose.Value & "'"

            Case "BottleF"
                myDateCriteria = myDateCriteria & " and feed_type='" & uceFeedChoose.Value & "'"

            Case "BottleB"
                myDateCriteria = myDateCriteria & " and feed_type='" & uceFeedChoose.Value & "'"

            Case "Bottle"
                myDateCriteria = myDateCriteria & " and feed_type LIKE 'Bottle%'"

            Case "Breast"
                myDateCriteria = myDateCriteria & " and feed_type LIKE 'Breast%'"

        End Select

        ' Defined charts based on the criteria of the form. all feed amounts by instance
        If myChart = "Feed amounts by instance" Then

            myFeedType = " SELECT feed_time,amount FROM tblBaby WHERE " & myDateCriteria & " ORDER BY feed_time"

            daFeedChart.SelectCommand.CommandText = myFeedType
            DsFeedChart1.Clear()
            daFeedChart.Fill(mydata)
            ucFeed.DataSource = mydata
        End If

        ' Total feed amounts by day
        If myChart = "Feed amounts by day" Then

            ' Formatting as yyyy/mm/dd buckets rows by calendar day, and because the year comes
            ' first the text also sorts in date order.
            myFeedType = " SELECT Format(feed_time,""yyyy/mm/dd"") ,sum(amount) FROM tblBaby WHERE " & myDateCriteria & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"

            daFeedChart.SelectCommand.CommandText = myFeedType
            DsFeedChart1.Clear()
            daFeedChart.Fill(mydata)
            ucFeed.DataSource = mydata

        End If

        ' THE FEED OF ONLY THE LAST SEVEN DAYS
        ' TOTAL FEED AMOUNTS BY DAY
        If myChart = "LastSeven" Then

            ' Same query as the by-day chart; the seven-day span comes only from the FromDate and
            ' ToDate the caller passes.
            myFeedType = " SELECT Format(feed_time,""yyyy/mm/dd"") ,sum(amount) FROM tblBaby WHERE " & myDateCriteria & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"

            daFeedChart.SelectCommand.CommandText = myFeedType
            DsFeedChart1.Clear()
            daFeedChart.Fill(mydata)
            ucFeed.DataSource = mydata

        End If

        If myChart = "Feeding hours (By Instance)" Then

            ' Counts feeds per hour of the day across every day in range by grouping on the
            ' formatted hour.
            myFeedType = " SELECT Format(feed_time,""hh"") ,count(amount) FROM tblBaby WHERE " & myDateCriteria & " GROUP BY Format(feed_time,""hh"")  ORDER BY Format(feed_time,""hh"")"

            daFeedChart.SelectCommand.CommandText = myFeedType
            DsFeedChart1.Clear()
            daFeedChart.Fill(mydata)
            ucFeed.DataSource = mydata

        End If

        If myChart = "Feeding hours (Avg Amount)" Then

            ' Sum divided by count per hour gives the average amount of a feed in that hour, e.g.
            ' 600 over 5 feeds gives 120.
            myFeedType = " SELECT Format(feed_time,""hh"") ,(Sum(amount)/count(amount)) FROM tblBaby WHERE " & myDateCriteria & " GROUP BY Format(feed_time,""hh"")  ORDER BY Format(feed_time,""hh"")"

            daFeedChart.SelectCommand.CommandText = myFeedType
            DsFeedChart1.Clear()
            daFeedChart.Fill(mydata)
            ucFeed.DataSource = mydata

        End If

        If myChart = "Average Time between feeds in minutes (Per Day)" Then

            ' The average gap per day is the sum of time_from_last_feed divided by the number of
            ' rows with a non-null amount.
            myFeedType = " SELECT Format(feed_time,""yyyy/mm/dd"") ,(Sum(time_from_last_feed)/count(amount)) FROM tblBaby WHERE " & myDateCriteria & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"

            daFeedChart.SelectCommand.CommandText = myFeedType
            DsFeedChart1.Clear()
            daFeedChart.Fill(mydata)
            ucFeed.DataSource = mydata

        End If

        If myChart = "Average Time since last feed - in minutes (Per Hour)" Then

            myFeedType = " SELECT Format(feed_time,""hh"") ,(Sum(time_from_last_feed)/count(amount)) FROM tblBaby WHERE " & myDateCriteria & " GROUP BY Format(feed_time,""hh"")  ORDER BY Format(feed_time,""hh"")"

            daFeedChart.SelectCommand.CommandText = myFeedType
            DsFeedChart1.Clear()
            daFeedChart.Fill(mydata)
            ucFeed.DataSource = mydata

        End If

    End Sub

    ''' <summary>
    ''' Validate and EndCurrentEdit commit any edit still pending in the bound row so that Update
    ''' sees it. Update then writes inserts, updates and deletes through daBabyFeed, and
    ''' AcceptChanges marks the rows unchanged so they are not sent again. On an exception the full
    ''' text is shown and AcceptChanges is skipped.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowsDeleted(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.Validate()
            Dim currencyManager1 As BindingManagerBase = Me.BindingContext(DsBabyFeed1, "tblBaby")
            currencyManager1.EndCurrentEdit()

            daBabyFeed.Update(DsBabyFeed1.Tables("tblBaby"))
            DsBabyFeed1.AcceptChanges()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same save path as the delete handler, run after a grid row is committed, so each row edit is
    ''' written through daBabyFeed at once.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowEventArgs)
        Try
            Me.Validate()
            Dim currencyManager1 As BindingManagerBase = Me.BindingContext(DsBabyFeed1, "tblBaby")
            currencyManager1.EndCurrentEdit()

            daBabyFeed.Update(DsBabyFeed1.Tables("tblBaby"))
            DsBabyFeed1.AcceptChanges()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Refills DsBabyFeed1 with daBabyFeed's current query; Fill does not clear the dataset first.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        daBabyFeed.Fill(DsBabyFeed1)
    End Sub

#End Region

End Class
