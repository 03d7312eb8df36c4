' The home page jobs: the summary, tasks (frmTask), a medicine opened from the home list, the calendar
' (frmCalendar), the recently added media and the gallery buttons.
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports BabyMonitor
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Each test opens Form1 on a fresh database and drives it through clicks, reflection-raised events
''' and Answering. It then checks the labels, grids and tables.
''' </summary>
Public Class HomeTests

    ' Raises a protected On<Event> of a control as the user's action does (e.g. "OnDoubleClick").
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String)
        ' The protected method taking one EventArgs is found on Control and invoked. Because the
        ' call dispatches to the control's own override, the control raises its event just as a
        ' user's action would.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' Double-clicks a grid row: the row becomes the active one, then its cell is double-clicked.
    Private Shared Sub DoubleClickRow(ByVal grid As UltraGrid, ByVal row As UltraGridRow)
        grid.ActiveRow = row
        ' ActiveRow is set first so the double-click handler sees this row. The double-click
        ' itself is raised through the protected OnCellDoubleClick of the DataGridView that View
        ' gives for the grid, using column 0 and the row's index.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(View(grid), New Object() {New DataGridViewCellEventArgs(0, row.Index)})
    End Sub

    ' Answers a message box with its OK button; gives the form's type name.
    Private Shared Function Ok(ByVal d As Form) As String
        ' Breadth-first walk: the list grows while it is read by index, and the loop stops once i
        ' passes the last control added. Integer.MaxValue is only an upper bound.
        Dim all As New List(Of Control)({d})
        For i As Integer = 0 To Integer.MaxValue
            If i >= all.Count Then Exit For
            all.AddRange(all(i).Controls.Cast(Of Control)())
        Next
        ' First throws if the box has no button with exactly the text "OK".
        CType(all.First(Function(c) TypeOf c Is Button AndAlso c.Text = "OK"), Button).PerformClick()
        Return d.GetType().Name
    End Function

    Private Shared Function TaskRow(ByVal f As Form1, ByVal description As String) As UltraGridRow
        ' Returns the first row whose description matches, or Nothing when the task is not listed,
        ' for example because it is hidden by the outstanding-only box.
        For Each r As UltraGridRow In f.ugTasks.Rows
            If r.Cells("description").Value.ToString() = description Then Return r
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub HomeShowsTheSummaryAgainAfterNewFeedsAndNappies()
        FreshDatabase()
        ' The baby's details are set so the name and age labels have something to show; the birth
        ' date is 40 days ago.
        Execute("UPDATE tblMyDetails SET forename = 'Tom', surname = 'Hart', sex = 'Male', hospital_born = 'City Hospital', date_of_birth = '" & Now.AddDays(-40).ToString("yyyy-MM-dd HH:mm:ss") & "'")
        Using f As New Form1
            f.Show()
            Assert.Equal("I have not yet been bottlefed. ", f.lblBottleFeedSum.Text)
            ' Traced: the bottle feeds BottleF and BottleB give 120 + 80 = 200. The breast feeds
            ' give 100 + 35 = 135 minutes, which is 2 hrs 15 mins. There is one solid, and there
            ' are three nappies, the dry one included.
            Execute("INSERT INTO tblBaby (feed_time, feed_type, amount) VALUES ('2026-12-01 10:00:00', 'BottleF', 120), ('2026-12-01 13:00:00', 'BottleB', 80)," &
                    " ('2026-12-01 16:00:00', 'BreastL', 100), ('2026-12-01 18:00:00', 'BreastR', 35);" &
                    " INSERT INTO tblBaby (feed_time, feed_type, amount, solid_name) VALUES ('2026-12-02 12:00:00', 'Solid', 1, 'Carrot');" &
                    " INSERT INTO tblNappy (nappy_time, wet) VALUES ('2026-12-01 09:00:00', 'Yes'), ('2026-12-01 12:00:00', 'Yes'), ('2026-12-01 15:00:00', 'No')")
            ' Clicking Home rebuilds the summary labels from the rows just inserted.
            Click(f.btnHome)
            Assert.Equal("My name is Tom Hart and I am your son.", f.lblName.Text)
            Assert.Equal(" Today I am 1 month 1 week and 3 days  old.", f.lblHomeMyAge.Text)
            Assert.Equal("I have been bottlefed 2 times taking a total of 200.00 units.", f.lblBottleFeedSum.Text)
            Assert.Equal("I have been breastfed 2 times taking a total of 2 hrs 15 mins", f.lblBreastFeedSum.Text)
            Assert.Equal("I have had solids 1 times.", f.lblSolidFeedSum.Text)
            Assert.Equal("I have had my nappy changed 3 times.", f.lblSummaryNappy.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewTaskTypedInFrmTaskIsSavedAndListed()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            ' The handler fills frmTask with a date, hour 9 and minute 30. These are combined into
            ' 09:30 on that date, which is stored as both due_date and end_date.
            Answering(Sub(d)
                          Dim t As frmTask = CType(d, frmTask)
                          t.txtTask.Text = "Buy nappies"
                          t.uccDate.Value = #12/20/2026#
                          t.uneHour.Value = 9
                          t.uneMin.Value = 30
                          t.btnSave.PerformClick()
                      End Sub, Sub() f.btnNewTask.PerformClick())
            Dim dt As DataTable = Query("SELECT description, due_date, end_date FROM tblTasks")
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("Buy nappies", dt.Rows(0)("description"))
            Assert.Equal(#12/20/2026 9:30:00 AM#, dt.Rows(0)("due_date"))
            Assert.Equal(#12/20/2026 9:30:00 AM#, dt.Rows(0)("end_date"))
            Assert.Equal("09:30", TaskRow(f, "Buy nappies").Cells("task_time").Value)
        End Using
    End Sub

    <Fact>
    Public Sub SaveAndAddAnotherSavesAndKeepsTheFormOpenThenCancelAndExitSaveNothing()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            Dim shown As New List(Of Form)
            ' UltraButton1 saves the task and shows a message box, which the inner Answering
            ' records and answers with OK. The task form then stays open with the date reset to
            ' today, ready for the next task.
            Answering(Sub(d)
                          Dim t As frmTask = CType(d, frmTask)
                          t.txtTask.Text = "Feed"
                          t.uccDate.Value = #12/21/2026#
                          t.uneHour.Value = 7
                          t.uneMin.Value = 5
                          Answering(Sub(m)
                                        shown.Add(m)
                                        Ok(m)
                                    End Sub, Sub() Click(t.UltraButton1))
                          ' The task form goes first so shown(0) can be checked once it is closed.
                          ' The second message box is answered by Ok without being recorded, so
                          ' shown ends with two forms.
                          shown.Insert(0, t)
                          Assert.True(t.Visible)
                          Assert.Equal(Today, CDate(t.uccDate.Value))
                          t.txtTask.Text = "Bath"
                          t.uccDate.Value = #12/22/2026#
                          t.uneHour.Value = 19
                          t.uneMin.Value = 0
                          Answering(AddressOf Ok, Sub() Click(t.UltraButton1))
                          ' Cancel after the second save closes the form without storing "Not
                          ' saved".
                          t.txtTask.Text = "Not saved"
                          t.btnCancel.PerformClick()
                      End Sub, Sub() f.btnNewTask.PerformClick())
            Assert.Equal(2, shown.Count)
            Assert.False(shown(0).Visible)
            Dim dt As DataTable = Query("SELECT description, due_date FROM tblTasks ORDER BY ID")
            Assert.Equal(2, dt.Rows.Count)
            Assert.Equal("Feed", dt.Rows(0)("description"))
            Assert.Equal(#12/21/2026 7:05:00 AM#, dt.Rows(0)("due_date"))
            Assert.Equal("Bath", dt.Rows(1)("description"))
            Assert.Equal(#12/22/2026 7:00:00 PM#, dt.Rows(1)("due_date"))
            ' UltraButton10 leaves a fresh task form without saving, so the count stays at 2.
            Answering(Sub(d) CType(d, frmTask).UltraButton10.PerformClick(), Sub() f.btnNewTask.PerformClick())
            Assert.Equal(2, Query("SELECT ID FROM tblTasks").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EditTaskByButtonAndByDoubleClickThenDeleteIt()
        FreshDatabase()
        Execute("INSERT INTO tblTasks (description, due_date, end_date) VALUES ('Bath', '2026-12-22 18:15:00', '2026-12-22 18:15:00')")
        Using f As New Form1
            f.Show()
            ' The row is made active so Edit opens frmTask on it. Its 18:15 is split into hour 18
            ' and minute 15.
            f.ugTasks.ActiveRow = TaskRow(f, "Bath")
            Answering(Sub(d)
                          Dim t As frmTask = CType(d, frmTask)
                          Assert.Equal("Bath", t.txtTask.Text)
                          Assert.Equal(18, CInt(t.uneHour.Value))
                          Assert.Equal(15, CInt(t.uneMin.Value))
                          t.txtTask.Text = "Evening bath"
                          t.uneHour.Value = 19
                          ' Only the hour changes, so the minute is kept: 19:15, which is 7:15 PM.
                          t.btnSave.PerformClick()
                      End Sub, Sub() f.btnEditTask.PerformClick())
            Assert.Equal(#12/22/2026 7:15:00 PM#, Query("SELECT due_date FROM tblTasks WHERE description = 'Evening bath'").Rows(0)(0))
            Answering(Sub(d)
                          Dim t As frmTask = CType(d, frmTask)
                          Assert.Equal("Evening bath", t.txtTask.Text)
                          t.uccDate.Value = #12/23/2026#
                          t.btnSave.PerformClick()
                      End Sub, Sub() DoubleClickRow(f.ugTasks, TaskRow(f, "Evening bath")))
            Assert.Equal(#12/23/2026 7:15:00 PM#, Query("SELECT due_date FROM tblTasks").Rows(0)(0))
            f.ugTasks.ActiveRow = TaskRow(f, "Evening bath")
            ' The delete removes both the table row and the grid row, with no confirmation box
            ' shown.
            f.btnDeleteTask.PerformClick()
            Assert.Equal(0, Query("SELECT ID FROM tblTasks").Rows.Count)
            Assert.Equal(0, f.ugTasks.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CompleteAndNotCompleteWithTheOutstandingOnlyBox()
        FreshDatabase()
        Execute("INSERT INTO tblTasks (description, due_date) VALUES ('Jab', '2026-12-22 10:00:00'), ('Weigh', '2026-12-23 10:00:00')")
        Using f As New Form1
            f.Show()
            f.ugTasks.ActiveRow = TaskRow(f, "Jab")
            ' Completing a task stores "Complete" and ticks cbTasks, the outstanding-only box. The
            ' ticked box hides Jab, leaving one row.
            f.btnCompleteTask.PerformClick()
            Assert.Equal("Complete", Query("SELECT complete FROM tblTasks WHERE description = 'Jab'").Rows(0)(0))
            Assert.True(f.cbTasks.Checked)
            Assert.Equal(1, f.ugTasks.Rows.Count)
            Assert.Null(TaskRow(f, "Jab"))
            ' Unticking shows completed tasks again, so Jab can be made active for Not Complete.
            Click(f.cbTasks)
            Assert.False(f.cbTasks.Checked)
            f.ugTasks.ActiveRow = TaskRow(f, "Jab")
            f.btnNotComplete.PerformClick()
            ' complete <> '' counts no row whose complete is empty or NULL, so Jab's flag must
            ' have been cleared.
            Assert.Equal(0, Query("SELECT ID FROM tblTasks WHERE complete <> ''").Rows.Count)
            Click(f.cbTasks)
            Assert.Equal(2, f.ugTasks.Rows.Count)
            ' Once every task is complete the list is empty, and both buttons do nothing.
            For Each d As String In {"Jab", "Weigh"}
                f.ugTasks.ActiveRow = TaskRow(f, d)
                f.btnCompleteTask.PerformClick()
            Next
            ' With both tasks complete and the box ticked, the grid is empty. The two clicks below
            ' then have no row to act on.
            Assert.Equal(0, f.ugTasks.Rows.Count)
            f.btnCompleteTask.PerformClick()
            f.btnNotComplete.PerformClick()
            Assert.Equal(2, Query("SELECT ID FROM tblTasks WHERE complete = 'Complete'").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub MedicineTaskOpensInMedModeAndMedicineOpensFromTheHomeList()
        FreshDatabase()
        ' Medicines 4 and 5 are seeded, and one task is linked to medicine 5 through medical_id.
        Execute("INSERT INTO tblMedicine (ID, description, complete, date_of_purchase) VALUES (4, 'Calpol', 'No', '2026-12-01 00:00:00'), (5, 'Gripe water', 'No', '2026-12-02 00:00:00');" &
                " INSERT INTO tblTasks (description, due_date, medical_id) VALUES ('Gripe water', '2026-12-22 08:00:00', 5)")
        Using f As New Form1
            f.Show()
            Answering(Sub(d)
                          Dim t As frmTask = CType(d, frmTask)
                          Assert.Equal("Med", t.TaskType)
                          Assert.True(t.uceMedicine.Visible)
                          Assert.Equal(5, CInt(t.uceMedicine.Value))
                          t.uneHour.Value = 20
                          t.btnSave.PerformClick()
                      End Sub, Sub() DoubleClickRow(f.ugTasks, TaskRow(f, "Gripe water")))
            Dim dt As DataTable = Query("SELECT due_date, medical_id FROM tblTasks")
            Assert.Equal(#12/22/2026 8:00:00 PM#, dt.Rows(0)("due_date"))
            Assert.Equal(5, CInt(dt.Rows(0)("medical_id")))
            Dim calpol As UltraGridRow = f.ugMedicine.Rows.Cast(Of UltraGridRow)().First(Function(r) r.Cells("description").Value.ToString() = "Calpol")
            Dim opened As String = Nothing
            Answering(Sub(d)
                          opened = CType(d, frmMedicine).Med
                          ' Close is queued with BeginInvoke, so the medicine form closes after
                          ' the handler returns rather than during it.
                          d.BeginInvoke(New MethodInvoker(AddressOf d.Close))
                      End Sub, Sub() DoubleClickRow(f.ugMedicine, calpol))
            ' The form's Med holds the double-clicked medicine's ID as text.
            Assert.Equal("4", opened)
        End Using
    End Sub

    <Fact>
    Public Sub CalendarOpensOnTheDayTurnsMonthsAndMakesANewTask()
        FreshDatabase()
        ' A day of next month, double-clicked on the home calendar.
        Dim day14 As Date = New Date(Today.Year, Today.Month, 14).AddMonths(1)
        Dim due As String = day14.ToString("yyyy-MM-dd")
        Execute("INSERT INTO tblTasks (description, due_date, complete) VALUES ('Clinic', '" & due & " 11:00:00', NULL), ('Done', '" & due & " 12:00:00', 'Complete')")
        Using f As New Form1
            f.Show()
            ' The calendar form opens on the day made active in Form1's calendar.
            f.UltraCalendarInfo1.ActiveDay = f.UltraCalendarInfo1.GetDay(day14, True)
            Dim seen As New List(Of String)
            Answering(Sub(d)
                          Dim c As frmCalendar = CType(d, frmCalendar)
                          Assert.Equal(day14, c.UltraCalendarInfo1.ActiveDay.Date)
                          ' Only the outstanding "Clinic" task is loaded; "Done" is already
                          ' complete.
                          Assert.Equal(New Object() {"Clinic"}, c.DsScheduler1.Tables("tblTasks").Rows.Cast(Of DataRow)().Select(Function(r) r("description")).ToArray())
                          Assert.Equal(Format(day14, "MMMM yyyy"), c.lblSleepMonth.Text)
                          ' The month view shows the first of that month.
                          Assert.Equal(day14.AddDays(-13), c.UltraMonthViewSingle1.GetType().GetField("mMonth", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(c.UltraMonthViewSingle1))
                          ' Forward once and back twice leaves the view one month before day14, as
                          ' the seen list records.
                          Click(c.lblSleepForwardMonth)
                          seen.Add(c.lblSleepMonth.Text)
                          Click(c.lblSleepBackMonth)
                          Click(c.lblSleepBackMonth)
                          seen.Add(c.lblSleepMonth.Text)
                          Answering(Sub(n)
                                        Dim t As frmTask = CType(n, frmTask)
                                        ' A task made from the day view starts with myTask -1.
                                        seen.Add(t.myTask.ToString())
                                        t.txtTask.Text = "From calendar"
                                        t.btnSave.PerformClick()
                                    End Sub, Sub() Raise(c.UltraDayView1, "OnDoubleClick"))
                          c.UltraButton10.PerformClick()
                      End Sub, Sub() Raise(f.UltraMonthViewMulti1, "OnDoubleClick"))
            Assert.Equal({Format(day14.AddMonths(1), "MMMM yyyy"), Format(day14.AddMonths(-1), "MMMM yyyy"), "-1"}, seen.ToArray())
            Assert.Equal(1, Query("SELECT ID FROM tblTasks WHERE description = 'From calendar'").Rows.Count)
            Dim day As Date = Nothing, month As String = Nothing
            Answering(Sub(d)
                          day = CType(d, frmCalendar).UltraCalendarInfo1.ActiveDay.Date
                          month = CType(d, frmCalendar).lblSleepMonth.Text
                          d.Close()
                      End Sub, Sub() f.UltraButton18.PerformClick())
            Assert.Equal(Today, day)
            Assert.Equal(Format(Today, "MMMM yyyy"), month)
        End Using
    End Sub

    <Fact>
    Public Sub RecentMediaListsTheTenNewestAndTheGalleryButtonsOpenTheGallery()
        FreshDatabase()
        ' Each gallery row's ID names a jpg file in the BabyGallery folder next to the
        ' application.
        Dim gallery As String = Path.Combine(Application.StartupPath, "BabyGallery")
        For i As Integer = 1 To 12
            Execute("INSERT INTO tblGallery (ID, caption) VALUES (" & i & ", 'Pic " & i & "')")
            Using b As New Drawing.Bitmap(4, 4)
                b.Save(Path.Combine(gallery, i & ".jpg"), Drawing.Imaging.ImageFormat.Jpeg)
            End Using
        Next
        Using f As New Form1
            f.Show()
            ' The ten highest IDs, 12 down to 3, become ";"-separated "ID.*" patterns, so 1 and 2
            ' are not shown.
            Assert.Equal("12.*;11.*;10.*;9.*;8.*;7.*;6.*;5.*;4.*;3.*", f.FileView2.FilePattern)
            For Each b As Control In {f.btnGallery, f.UltraButton14}
                Dim opened As Form = Nothing
                Answering(Sub(d)
                              opened = d
                              d.BeginInvoke(New MethodInvoker(AddressOf d.Close))
                          End Sub, Sub() CType(b, Object).PerformClick())
                Assert.IsType(Of frmGallery)(opened)
            Next
            Execute("DELETE FROM tblGallery")
            Click(f.btnHome)
            ' With the gallery table empty, Home sets the pattern used when there is no media.
            Assert.Equal("lpl.opo", f.FileView2.FilePattern)
        End Using
        For i As Integer = 1 To 12
            File.Delete(Path.Combine(gallery, i & ".jpg"))
        Next
    End Sub

    <Fact>
    Public Sub EditWithoutASelectedTaskOnlyWarns()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            Dim said As New List(Of String)
            ' Edit with no selected task shows one box answered by OK. The box is not frmTask, so
            ' no editor opens.
            Answering(Sub(d) said.Add(Ok(d)), Sub() f.btnEditTask.PerformClick())
            Assert.Equal(1, said.Count)
            Assert.NotEqual("frmTask", said(0))
            ' Delete with no selected task removes nothing.
            f.btnDeleteTask.PerformClick()
            Assert.Equal(0, Query("SELECT ID FROM tblTasks").Rows.Count)
        End Using
    End Sub

End Class
