' The feed jobs: Form1's FEEDING page and frmFeed (record, edit, cancel, delete), the feed grid,
' the date and type filters, the statistics and the charts on the Day, Instance, Charts and
' Accumulated sub-tabs.
Imports System.Linq
Imports System.Windows.Forms
Imports BabyMonitor

''' <summary>
''' Each test writes tblBaby rows directly with AddFeed, opens the FEEDING page through OpenFeeding,
''' and checks the grid, the labels and the charts' data sources; private controls are reached by
''' reflection.
''' </summary>
Public Class FeedTests

    ''' <summary>
    ''' Shared and read once, so AddFeed times and the expected values in every test are measured
    ''' from the same midnight.
    ''' </summary>
    Private Shared ReadOnly Day0 As Date = Date.Today

    ' A tblBaby row as frmFeed stores it.
    Private Shared Sub AddFeed(ByVal time As Date, ByVal amount As Integer, ByVal type As String, Optional ByVal fromLast As Integer = 0)
        ' The SQL is built by concatenation: feed_time is written as "yyyy-MM-dd HH:mm:ss" text,
        ' candour_after and solid_name as empty strings, and fromLast goes to time_from_last_feed,
        ' which the statistics test reads as minutes (180 shows as "3 hrs 0 mins").
        Execute("INSERT INTO tblBaby (amount, candour_after, feed_time, time_from_last_feed, feed_type, solid_name) VALUES (" & amount & ", '', '" & time.ToString("yyyy-MM-dd HH:mm:ss") & "', " & fromLast & ", '" & type & "', '')")
    End Sub

    ' Raises a protected On... method as the user's action does (a double-click on a grid cell,
    ' a timer's tick).
    Private Shared Sub Raise(ByVal c As Object, ByVal method As String, ByVal e As EventArgs)
        ' GetMethod looks only at non-public instance methods; when the name is not found it
        ' returns Nothing and the Invoke call throws NullReferenceException.
        c.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {e})
    End Sub

    ' Form1's charts are Private (declared without Friend in the designer).
    Private Shared Function Chart(ByVal f As Form1, ByVal name As String) As Object
        ' VB compiles a WithEvents field into a property of the same name over an
        ' underscore-prefixed field, so GetProperty finds the chart; the Object result lets
        ' callers reach CompositeChart and DataSource by late binding.
        Return GetType(Form1).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)
    End Function

    Private Shared Sub Choose(ByVal f As Form1, ByVal feedType As String)
        f.uceFeedChoose.Value = feedType
        ' Setting Value from code alone is not taken as a choice, so Commit follows to make the
        ' form react as it would to the user.
        Commit(f.uceFeedChoose)
    End Sub

    Private Shared Function OpenFeeding() As Form1
        Dim f As New Form1
        f.Show()
        ' UltraButton11 opens the FEEDING page; the caller owns the returned form and disposes it
        ' with Using.
        Click(f.UltraButton11)
        Return f
    End Function

    Private Shared Function FeedDialog(ByVal fill As Action(Of frmFeed)) As Action(Of Form)
        Return Sub(d As Form)
                   ' Dialogs other than frmFeed are passed over without an answer.
                   If TypeOf d Is frmFeed Then fill(DirectCast(d, frmFeed))
               End Sub
    End Function

    <Fact>
    Public Sub RecordingAFeedStoresItAndListsIt()
        FreshDatabase()
        Using f As Form1 = OpenFeeding()
            Answering(FeedDialog(Sub(d)
                                     d.uneHour.Value = 8
                                     d.uneMin.Value = 15
                                     d.uneAmount.Value = 120
                                     d.txtComment.Text = "first bottle"
                                     Click(d.btnSave)
                                 End Sub), Sub() Click(f.btnNew))
            Dim row As DataRow = Query("SELECT * FROM tblBaby").Rows(0)
            ' Hour 8 and minute 15 are combined with today's date into a feed_time of 08:15.
            Assert.Equal(Day0.AddHours(8).AddMinutes(15), CDate(row("feed_time")))
            Assert.Equal(120.0, CDbl(row("amount")))
            ' No type was chosen in the dialog, so the stored type is BottleF, the default.
            Assert.Equal("BottleF", row("feed_type"))
            Assert.Equal("first bottle", row("candour_after"))
            Assert.Equal(1, f.UltraGrid1.Rows.Count)
            ' The grid shows the descriptive text for the BottleF code, not the code itself.
            Assert.Equal("Bottle Feed (Formula)", f.UltraGrid1.Rows(0).Cells("type_of_feed").Value)
        End Using
    End Sub

    <Fact>
    Public Sub EditingAFeedByButtonOrDoubleClickSavesItAndCancelOrExitLeaveIt()
        FreshDatabase()
        AddFeed(Day0.AddHours(8), 100, "BottleF")
        AddFeed(Day0.AddHours(11), 140, "BottleF")
        Using f As Form1 = OpenFeeding()
            f.UltraGrid1.ActiveRow = f.UltraGrid1.Rows(0)
            Answering(FeedDialog(Sub(d)
                                     d.uneAmount.Value = 130
                                     d.uneMin.Value = 20
                                     Click(d.btnSave)
                                 End Sub), Sub() Click(f.btnEdit))
            ' Only the minutes changed, so 08:00 becomes 08:20 and the hour is kept.
            Assert.Equal(Day0.AddHours(8).AddMinutes(20), CDate(Query("SELECT feed_time FROM tblBaby WHERE ID = 1").Rows(0)(0)))
            Assert.Equal(130.0, CDbl(Query("SELECT amount FROM tblBaby WHERE ID = 1").Rows(0)(0)))

            f.UltraGrid1.ActiveRow = f.UltraGrid1.Rows(1)
            Dim grid As DataGridView = View(f.UltraGrid1)
            Answering(FeedDialog(Sub(d)
                                     d.txtComment.Text = "sleepy"
                                     Click(d.btnSave)
                                 End Sub), Sub() Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 1)))
            Assert.Equal("sleepy", Query("SELECT candour_after FROM tblBaby WHERE ID = 2").Rows(0)(0))

            ' Both ways out of frmFeed, btnCancel and UltraButton10, are tried in turn, and
            ' neither may store the 999 typed before leaving.
            For Each leave As Func(Of frmFeed, Control) In {Function(d As frmFeed) d.btnCancel, Function(d As frmFeed) d.UltraButton10}
                f.UltraGrid1.ActiveRow = f.UltraGrid1.Rows(0)
                Answering(FeedDialog(Sub(d)
                                         d.uneAmount.Value = 999
                                         Click(leave(d))
                                     End Sub), Sub() Click(f.btnEdit))
                Assert.Equal(130.0, CDbl(Query("SELECT amount FROM tblBaby WHERE ID = 1").Rows(0)(0)))
            Next
            Assert.Equal(2, Query("SELECT * FROM tblBaby").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DeletingAFeedRemovesItFromTheDatabaseAndTheGrid()
        FreshDatabase()
        AddFeed(Day0.AddHours(8), 100, "BottleF")
        AddFeed(Day0.AddHours(11), 140, "BottleF")
        Using f As Form1 = OpenFeeding()
            f.UltraGrid1.ActiveRow = f.UltraGrid1.Rows(0)
            Click(f.btnDelete)
            ' SQLite integer columns come back as Long, so the expected ID is written 2L; a boxed
            ' Integer 2 would not compare equal.
            Assert.Equal(New Object() {2L}, Query("SELECT ID FROM tblBaby").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
            Assert.Equal(1, f.UltraGrid1.Rows.Count)
            Assert.Equal(140.0, CDbl(f.UltraGrid1.Rows(0).Cells("amount").Value))
        End Using
    End Sub

    <Fact>
    Public Sub TheGridShowsTimeBetweenFeedsOfTheChosenTypeItsTextAndTintsOddRows()
        FreshDatabase()
        AddFeed(Day0.AddDays(-1).AddHours(22).AddMinutes(30), 90, "BottleF")
        AddFeed(Day0.AddHours(8).AddMinutes(15), 100, "BottleF")
        AddFeed(Day0.AddHours(11), 20, "BreastL")
        AddFeed(Day0.AddHours(12).AddMinutes(30), 140, "BottleF")
        Using f As Form1 = OpenFeeding()
            ' BottleF (the details' default type): the first gap reaches back to yesterday's bottle.
            Dim g = f.UltraGrid1
            ' By default only today's feeds of the chosen type are listed: the two BottleF rows of
            ' today, not yesterday's or the BreastL one.
            Assert.Equal(2, g.Rows.Count)
            ' Gaps are measured between feeds of the chosen type and reach outside the listed day:
            ' 22:30 yesterday to 08:15 is 9 hrs 45 mins, and 08:15 to 12:30 skips the 11:00 breast
            ' feed, giving 4 hrs 15 mins.
            Assert.Equal("9 hrs 45 mins", g.Rows(0).Cells("feed_diff").Value)
            Assert.Equal("4 hrs 15 mins", g.Rows(1).Cells("feed_diff").Value)
            Assert.NotEqual(Drawing.Color.Azure, g.Rows(0).Appearance.BackColor)
            ' Row index 1, the second row, is tinted Azure, while row 0 keeps its colour.
            Assert.Equal(Drawing.Color.Azure, g.Rows(1).Appearance.BackColor)

            ' "Breast" covers BreastL, so one row is left.
            Choose(f, "Breast")
            Assert.Equal(1, g.Rows.Count)
            Assert.Equal("Breast Feed (Left)", g.Rows(0).Cells("type_of_feed").Value)

            Choose(f, "All")
            Assert.Equal(3, g.Rows.Count)
            ' With all types the gaps follow every feed: 22:30 to 08:15, then 08:15 to 11:00 (2
            ' hrs 45 mins), then 11:00 to 12:30 (1 hrs 30 mins).
            Assert.Equal(New String() {"9 hrs 45 mins", "2 hrs 45 mins", "1 hrs 30 mins"}, g.Rows.Cast(Of Object).Select(Function(r) CStr(r.Cells("feed_diff").Value)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub TheDateRangeFiltersTheGridAndAFromAfterToIsRefusedAndReset()
        FreshDatabase()
        AddFeed(Day0.AddDays(-3).AddHours(9), 80, "BottleF")
        AddFeed(Day0.AddDays(-1).AddHours(9), 90, "BottleF")
        AddFeed(Day0.AddHours(9), 100, "BottleF")
        Using f As Form1 = OpenFeeding()
            ' The range starts as today only, so just the 100 feed shows.
            Assert.Equal(1, f.UltraGrid1.Rows.Count)
            PickDate(f.uccFeedFrom, Day0.AddDays(-1))
            Assert.Equal(2, f.UltraGrid1.Rows.Count)

            PickDate(f.uccFeedTo, Day0.AddDays(-1))
            ' With both ends on yesterday, only the 90 feed is left.
            Assert.Equal(90.0, CDbl(f.UltraGrid1.Rows(0).Cells("amount").Value))
            Assert.Equal(1, f.UltraGrid1.Rows.Count)

            ' A date set from code is no choice: the grid stays as it is.
            f.uccFeedFrom.Value = Day0.AddDays(-3)
            Assert.Equal(1, f.UltraGrid1.Rows.Count)

            Dim said As New List(Of String)
            Answering(Sub(d As Form)
                          ' Mono's message box keeps its text in a field of its own.
                          said.Add(String.Join(" ", d.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(d)))))
                          d.Close()
                      End Sub, Sub() PickDate(f.uccFeedFrom, Day0))
            Assert.Equal(1, said.Count)
            Assert.Contains("The feed from date cannot be later than the feed to date", said(0))
            ' After the refusal both ends are reset to today, and the grid shows today's 100 feed
            ' again.
            Assert.Equal(Day0, CDate(f.uccFeedFrom.Value))
            Assert.Equal(Day0, CDate(f.uccFeedTo.Value))
            Assert.Equal(100.0, CDbl(f.UltraGrid1.Rows(0).Cells("amount").Value))
        End Using
    End Sub

    <Fact>
    Public Sub TheStatisticsSumTodayYesterdayThreeDaysAndTheWeekAndPredictTheNextFeed()
        FreshDatabase()
        Execute("UPDATE tblMyDetails SET feed_hours = 2, feed_mins = 30")
        AddFeed(Day0.AddDays(-8).AddHours(10), 500, "BottleF", 500)
        AddFeed(Day0.AddDays(-5).AddHours(10), 150, "BottleF", 100)
        AddFeed(Day0.AddDays(-3).AddHours(10), 120, "BottleF", 200)
        AddFeed(Day0.AddDays(-1).AddHours(10), 90, "BottleF", 240)
        AddFeed(Day0.AddHours(8), 100, "BottleF", 180)
        AddFeed(Day0.AddHours(11), 140, "BreastL", 180)
        Using f As Form1 = OpenFeeding()
            ' Today's total counts every type: 100 bottle plus 140 breast is 240, over 2 feeds
            ' that average 120, each with a 180 minute gap.
            Assert.Equal("240", f.lblCurrentFeedTotal.Text)
            Assert.Equal("2", f.lblFeedTimesToday.Text)
            Assert.Equal("120", f.lblFeedAvgToday.Text)
            Assert.Equal("3 hrs 0 mins", f.lblFeedAvgTime.Text)
            ' Yesterday has one feed, 90, with a 240 minute gap, shown as 4 hrs 0 mins.
            Assert.Equal("90", f.lblFeedTotalYesterday.Text)
            Assert.Equal("4 hrs 0 mins", f.lblFeedAvgTimesYest.Text)
            ' The three days before today hold 120 and 90: 210 / 2 = 105 per feed, 210 / 3 = 70
            ' per day, and 2 / 3 feeds per day shown as 1; their gaps, 200 and 240, average 220
            ' minutes, or 3 hrs 40 mins.
            Assert.Equal("105 / 70 / 1", f.lblAvgThreeFeed.Text)
            Assert.Equal("3 hrs 40 mins", f.lblFeedAvgTimeThree.Text)
            ' The week before today holds 150, 120 and 90, leaving out the feed 8 days back: 360 /
            ' 3 = 120, 360 / 7 = 51, and 3 / 7 shown as 0; the gaps 100, 200 and 240 average 3
            ' hrs.
            Assert.Equal("120 / 51 / 0", f.lblFeedAvgWeek.Text)
            Assert.Equal("3 hrs 0 mins", f.lblFeedAvgTimeWeek.Text)
            Assert.Equal(Format(Day0.AddHours(11), "f"), f.lblLastTime.Text)
            ' The next feed is the last one, at 11:00, plus the 2 hours 30 minutes set in the
            ' details above.
            Assert.Equal("Next Feed At : 13:30", f.lblNextFeedHeader.Text)

            ' A feed recorded later shows on the timer's next tick.
            AddFeed(Day0.AddHours(12), 60, "BottleF", 60)
            ' OnTick is called directly instead of waiting for the timer to fire.
            Raise(f.Timer1, "OnTick", EventArgs.Empty)
            Assert.Equal("300", f.lblCurrentFeedTotal.Text)
            ' The 12:00 feed adds 60 to the total and moves the next feed to 12:00 plus 2 hrs 30
            ' mins.
            Assert.Equal("Next Feed At : 14:30", f.lblNextFeedHeader.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheChartsSumTheChosenFeedsOverTheWeekOnEachSubTab()
        FreshDatabase()
        Dim yday As Date = Day0.AddDays(-1)
        AddFeed(yday.AddHours(8).AddMinutes(30), 120, "BottleF")
        AddFeed(yday.AddHours(10), 90, "BottleF")
        AddFeed(yday.AddHours(14), 60, "BottleB")
        AddFeed(Day0.AddHours(8).AddMinutes(15), 100, "BottleF")
        Using f As Form1 = OpenFeeding()
            ' Day: one column a day from a week ago to today.
            Dim days As DataTable = Chart(f, "ucFeedChartComposite").CompositeChart.Series(0).Data.DataSource
            ' One row per day from seven days ago to today inclusive makes 8 rows, and days
            ' without feeds are included.
            Assert.Equal(8, days.Rows.Count)
            ' The day chart sums only the chosen BottleF feeds, 120 + 90 yesterday without the 60
            ' BottleB; its feed_time column holds "yyyy/MM/dd" text, hence the string filter.
            Assert.Equal(210.0, days.Select("feed_time = '" & yday.ToString("yyyy/MM/dd") & "'")(0)("amount"))
            Assert.Equal(100.0, days.Select("feed_time = '" & Day0.ToString("yyyy/MM/dd") & "'")(0)("amount"))

            ' Instance: yesterday's bottles of formula by part of the day (the end day is left out).
            Click(f.lblPeriod)
            Dim parts As DataTable = Chart(f, "ucChartByInstance").DataSource
            Dim y As DataRow = parts.Select("feed_date = '" & yday.ToString("dd/MM/yyyy") & "'")(0)
            ' Both of yesterday's bottles, at 08:30 and 10:00, fall in the morning part: 120 + 90
            ' = 210.
            Assert.Equal({210.0, 0.0, 0.0, 0.0}, {y("morning"), y("afternoon"), y("evening"), y("night")})

            ' Charts: the feed type combo's chart, here the totals by day.
            Click(f.lblInstanceCharts)
            Assert.True(f.uceFeedType.Visible)
            f.uceFeedType.Value = "Feed amounts by day"
            Commit(f.uceFeedType)
            Dim byDay As DataTable = Chart(f, "ucFeed").DataSource
            Assert.Equal(1, byDay.Rows.Count)
            ' Only yesterday's row appears; today's 100 is not in this chart.
            Assert.Equal(210.0, CDbl(byDay.Rows(0)(1)))

            ' Accumulated: the first point is the first day's total, for each type chosen in turn.
            Click(f.lblAccumulativeCharts)
            Assert.Equal(210.0, CType(Chart(f, "ucAccumulated").DataSource, DataTable).Rows(0)("amount"))
            Choose(f, "BottleB")
            Assert.Equal(60.0, CType(Chart(f, "ucAccumulated").DataSource, DataTable).Rows(0)("amount"))
            Choose(f, "All")
            Dim all As DataTable = Chart(f, "ucAccumulated").DataSource
            Assert.Equal(yday.ToString("dd/MM/yyyy"), all.Rows(0)("feed_time"))
            ' With all types the first point is yesterday's 120 + 90 + 60 = 270, keyed by
            ' "dd/MM/yyyy" text.
            Assert.Equal(270.0, all.Rows(0)("amount"))
            ' With no feeds of the chosen type the chart is empty.
            Choose(f, "Solids")
            Assert.Equal(0, CType(Chart(f, "ucAccumulated").DataSource, DataTable).Rows.Count)

            ' With seven days of feeds a month back, the point after the seventh day is the running total from the first day.
            For d As Integer = 0 To 6
                AddFeed(Day0.AddDays(d - 30).AddHours(9), 10 * (d + 1), "BottleF")
            Next
            Choose(f, "All")
            all = Chart(f, "ucAccumulated").DataSource
            ' The month-old week adds 10 + 20 + ... + 70 = 280, and yesterday's 270 brings the
            ' running total to 550; today's 100 is not counted, and only these two points are
            ' shown.
            Assert.Equal({Day0.AddDays(-30).ToString("dd/MM/yyyy") & " 10", yday.ToString("dd/MM/yyyy") & " 550"},
                         all.Rows.Cast(Of DataRow).Select(Function(r) $"{r("feed_time")} {r("amount")}"))
        End Using
    End Sub

End Class
