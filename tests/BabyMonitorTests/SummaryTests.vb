' The monthly summary (SUMMARY), the internet tab (RESOURCES and the logo) and Exit, driven from Form1.
Imports System.Drawing
Imports System.Linq
Imports BabyMonitor

Public Class SummaryTests

    ' A stored date-time on the given day of the month that starts at first.
    Private Shared Function OnDay(ByVal first As Date, ByVal day As Integer, Optional ByVal hour As Integer = 10) As String
        ' Day 1 is first itself and day 0 is the last day of the month before. For example,
        ' OnDay(first, 5, 8) is the fifth at 08:00 and OnDay(first, 0, 23) is the previous month's
        ' last day at 23:00.
        Return first.AddDays(day - 1).AddHours(hour).ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    ' Opens the summary from Form1's SUMMARY button and hands the shown form to look, then closes it with Close.
    Private Shared Sub WithSummary(ByVal look As Action(Of frmSummary))
        Using f As New Form1
            f.Show()
            Answering(Sub(frm As Form)
                          Dim s As frmSummary = TryCast(frm, frmSummary)
                          ' Any other form that shows is passed over untouched, and each form is
                          ' handed over at most once.
                          If s Is Nothing Then Return
                          look(s)
                          ' Pressed after look so that the summary closes and the SUMMARY click
                          ' returns. If look throws, Answering closes the form instead and
                          ' rethrows once the click returns.
                          s.UltraButton10.PerformClick()
                      End Sub, Sub() f.UltraButton17.PerformClick())
        End Using
    End Sub

    <Fact>
    Public Sub SummaryShowsADayRowPerDayAndStepsMonths()
        FreshDatabase()
        Dim first As New Date(Now.Year, Now.Month, 1)
        Dim nextFirst As Date = first.AddMonths(1)
        ' Day 5 of this month gets two formula bottles, 120 and 60, plus one entry of each other
        ' kind. A 90 bottle goes on day 3 of next month.
        Execute("INSERT INTO tblBaby (amount, feed_time, feed_type) VALUES (120, '" & OnDay(first, 5, 8) & "', 'BottleF'), (60, '" & OnDay(first, 5, 14) & "', 'BottleF'), (90, '" & OnDay(nextFirst, 3) & "', 'BottleF');" &
                "INSERT INTO tblNappy (wet, dirty, nappy_time) VALUES ('Yes', 'No', '" & OnDay(first, 5) & "');" &
                "INSERT INTO tblSleep (type_of_sleep, hour_of_sleep, sleep_date) VALUES ('Sleep', 1, '" & OnDay(first, 5, 1) & "'), ('Sleep', 2, '" & OnDay(first, 5, 2) & "'), ('Sleep', 3, '" & OnDay(first, 5, 3) & "'), ('Sleep', 4, '" & OnDay(first, 5, 4) & "');" &
                "INSERT INTO tblMeasure (length, weight, head, date_of_measure) VALUES (55.5, 4.2, 38, '" & OnDay(first, 5) & "');" &
                "INSERT INTO tblGallery (ID, path, date_added, media_type) VALUES (1, 'a.jpg', '" & OnDay(first, 5) & "', 'Image');" &
                "INSERT INTO tblMedicineApplication (medicine_id, hour, application_type, time_applied) VALUES (1, 9, 'One', '" & OnDay(first, 5, 9) & "');" &
                "INSERT INTO tblDaily (actual_date, daily_caption) VALUES ('" & OnDay(first, 5, 0) & "', 'Day five')")
        Dim seen As New List(Of String)
        Dim show = Sub(s As frmSummary)
                       ' Rows(4) is day 5, and Rows(2) below is day 3.
                       Dim day5 = s.ugSummary.Rows(4)
                       ' Each visit records one line: the month label, the row count, eight day-5
                       ' cells and the day-3 formula cell.
                       seen.Add(s.lblSleepMonth.Text & "|" & s.ugSummary.Rows.Count & "|" & String.Join(",", New String() {"bottlef", "nappyw", "sleepnight", "sleepawake", "measureweight", "gallery_pics", "medication", "diary_entry"}.Select(Function(k) day5.Cells(k).Text)) & "|" & s.ugSummary.Rows(2).Cells("bottlef").Text)
                   End Sub
        WithSummary(Sub(s)
                        show(s)
                        ' Going forward once and then back twice lands on the month before this
                        ' one.
                        Click(s.lblSleepForwardMonth)
                        show(s)
                        Click(s.lblSleepBackMonth)
                        Click(s.lblSleepBackMonth)
                        show(s)
                    End Sub)
        Dim prev As Date = first.AddMonths(-1)
        ' Day 5 sums 120+60 into 180 and its four half-hour sleeps into 2 hours, leaving 24 - 2 =
        ' 22 hours awake. Next month shows only its day-3 bottle of 90, and last month shows
        ' nothing.
        Assert.Equal(New String() {
            Format(first, "MMMM yyyy") & "|" & Date.DaysInMonth(first.Year, first.Month) & "|180,1,2,22,4.2,1,1,Y|",
            Format(nextFirst, "MMMM yyyy") & "|" & Date.DaysInMonth(nextFirst.Year, nextFirst.Month) & "|,,,,,,,|90",
            Format(prev, "MMMM yyyy") & "|" & Date.DaysInMonth(prev.Year, prev.Month) & "|,,,,,,,|"}, seen)
    End Sub

    <Fact>
    Public Sub SummaryCountsEachKindOnlyWithinTheMonth()
        FreshDatabase()
        Dim first As New Date(Now.Year, Now.Month, 1)
        Dim last As Integer = Date.DaysInMonth(first.Year, first.Month)
        ' The other feeds all fall on the 2nd. One formula bottle goes at 23:00 on the month's
        ' last day and another at 23:00 on the day before the 1st.
        Execute("INSERT INTO tblBaby (amount, feed_time, feed_type, solid_name) VALUES (70, '" & OnDay(first, 2) & "', 'BottleB', NULL), (15, '" & OnDay(first, 2) & "', 'BreastL', ''), (10, '" & OnDay(first, 2) & "', 'BreastR', NULL)," &
                " (0, '" & OnDay(first, 2) & "', 'Solid', 'Carrot'), (0, '" & OnDay(first, 2) & "', 'Solid', 'Pear'), (100, '" & OnDay(first, last, 23) & "', 'BottleF', NULL), (100, '" & OnDay(first, 0, 23) & "', 'BottleF', NULL);" &
                "INSERT INTO tblNappy (wet, dirty, nappy_time) VALUES ('No', 'Yes', '" & OnDay(first, 2) & "'), ('Yes', 'Yes', '" & OnDay(first, 2) & "');" &
                "INSERT INTO tblSleep (type_of_sleep, hour_of_sleep, sleep_date) VALUES ('Sleep', 1, '" & OnDay(first, 2, 1) & "'), ('Sleep', 2, '" & OnDay(first, 2, 2) & "'), ('Sleep', 3, '" & OnDay(first, 2, 3) & "'), ('Nap', 14, '" & OnDay(first, 2, 14) & "');" &
                "INSERT INTO tblGallery (ID, path, date_added, media_type) VALUES (1, 'a.avi', '" & OnDay(first, 2) & "', 'Video'), (2, 'b.jpg', '" & OnDay(first, 0) & "', 'Image');" &
                "INSERT INTO tblMedicineApplication (medicine_id, hour, application_type, time_applied) VALUES (1, 9, 'Half', '" & OnDay(first, 2, 9) & "')")
        Dim day2 As String = Nothing, lastDay As String = Nothing, shown As New List(Of String)
        WithSummary(Sub(s)
                        ' Rows(1) is day 2.
                        day2 = String.Join(",", New String() {"bottleb", "breastl", "breastr", "solids", "nappyw", "nappyd", "sleepnight", "sleepnap", "sleepawake", "gallery_pics", "gallery_vids", "medication"}.Select(Function(k) s.ugSummary.Rows(1).Cells(k).Text))
                        ' Lists each row that has a formula bottle as day:amount, where the day is
                        ' the row index plus one.
                        lastDay = String.Join(",", Enumerable.Range(0, s.ugSummary.Rows.Count).Where(Function(i) s.ugSummary.Rows(i).Cells("bottlef").Text <> "").Select(Function(i) (i + 1) & ":" & s.ugSummary.Rows(i).Cells("bottlef").Text))
                        For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In s.ugSummary.Rows
                            ' Rows with a Lavender back colour are collected by their sum_date
                            ' text.
                            If r.Appearance.BackColor = Color.Lavender Then shown.Add(CStr(r.Cells("sum_date").Value))
                        Next
                    End Sub)
        ' Three half-hour sleeps show as 1½ hours, one nap as ½, leaving 22 hours awake.
        Assert.Equal("70,15,10,2,1,2,1" & ChrW(189) & ",0" & ChrW(189) & ",22,,1,", day2)
        ' Only the last day's bottle is counted; the one at 23:00 on the previous month's last day
        ' is not.
        Assert.Equal(last & ":100", lastDay)
        ' Only today's row is Lavender, with its date in dd/MM/yyyy form.
        Assert.Equal({Format(Now, "dd/MM/yyyy")}, shown)
    End Sub

    <Fact>
    Public Sub ResourcesAndTheLogoOpenTheInternetTabAndExitClosesTheProgram()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            ' This button selects the internet tab with its general title. The picture click below
            ' reaches the same tab with a page title instead.
            f.UltraButton8.PerformClick()
            Assert.Equal("internet", f.UltraTabControl1.SelectedTab.Key)
            Assert.Equal("Internet Resources", f.lblTitle.Text)
            ' Mono has no browser engine: WebBrowser1 keeps no Url to read back, so a good address shows as no error.
            f.UltraTabControl1.Tabs("mydetails").Selected = True
            Click(f.PictureBox1)
            Assert.Equal("internet", f.UltraTabControl1.SelectedTab.Key)
            Assert.Equal("Northwind Home Page", f.lblTitle.Text)
            Dim closed As Boolean
            ' The flag shows that Exit goes through a normal close, and the form is disposed
            ' afterwards.
            AddHandler f.FormClosed, Sub() closed = True
            f.UltraButton10.PerformClick()
            Assert.True(closed)
            Assert.True(f.IsDisposed)
        End Using
    End Sub

End Class
