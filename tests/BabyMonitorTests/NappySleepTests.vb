' The nappy pages (NAPPIES button) and the sleep page (SLEEP button) of Form1.
Imports System.Windows.Forms
Imports BabyMonitor
Imports Infragistics.Win.UltraWinGrid

Public Class NappySleepTests

    ' The first of the month now shown, as the month grids start from it.
    Private Shared ReadOnly Month1 As Date = New Date(Now.Year, Now.Month, 1)

    ' Presses the mouse on the cell of column key of a grid's row, drags along the row to column toKey and lets go there.
    Private Shared Sub Drag(ByVal g As UltraGrid, ByVal row As Integer, ByVal key As String, Optional ByVal toKey As String = Nothing, Optional ByVal toRow As Integer = -1)
        ' The mouse events go to the DataGridView inside the UltraGrid, because that view does the
        ' hit testing.
        Dim v As DataGridView = View(g)
        ' The end point is found before any event is raised, so it is taken from the layout as it
        ' stands before the press. toKey defaults to key and a negative toRow to row, so Drag(g,
        ' 9, "7") presses and releases on one cell.
        Dim b As Drawing.Point = PointOf(v, If(toRow < 0, row, toRow), v.Columns(If(toKey, key)).Index)
        Mouse(v, "OnMouseDown", MouseButtons.Left, PointOf(v, row, v.Columns(key).Index))
        ' A single move goes straight to the end point, and the release lands on that same point.
        Mouse(v, "OnMouseMove", MouseButtons.Left, b)
        Mouse(v, "OnMouseUp", MouseButtons.Left, b)
    End Sub

    ' A point that the view's own hit test puts in that cell.
    Private Shared Function PointOf(ByVal v As DataGridView, ByVal row As Integer, ByVal col As Integer) As Drawing.Point
        ' Scans the view in 2-pixel steps, top to bottom and then left to right, and returns the
        ' first point whose hit test matches. The point therefore lies near the cell's top-left
        ' corner.
        For y As Integer = 0 To v.Height Step 2
            For x As Integer = 0 To v.Width Step 2
                Dim h As DataGridView.HitTestInfo = v.HitTest(x, y)
                If h.RowIndex = row AndAlso h.ColumnIndex = col Then Return New Drawing.Point(x, y)
            Next
        Next
        ' Reached when no sampled point hits the cell, as for a cell scrolled out of sight. The
        ' test then fails here rather than clicking the wrong cell.
        Throw New InvalidOperationException("cell not shown")
    End Function

    ' The sleep page's last row, in the day, slot and total grids, and the footer lie whole inside the page's panel.
    Private Shared Sub WholeMonthInSight(ByVal f As Form1)
        ' The panel is taken in screen coordinates so that rectangles from the grids and the
        ' footer, each in its own client coordinates, can be compared with it.
        Dim panel As Drawing.Rectangle = f.Panel2.RectangleToScreen(f.Panel2.ClientRectangle)
        For Each g As UltraGrid In {f.ugsleepLeft, f.ugSleep, f.ugSleepRight}
            Dim v As DataGridView = View(g), last As Integer = g.Rows.Count - 1
            ' With cutOverflow True the rectangle is cut to the view's visible area. Equal heights
            ' show the last row is not clipped by its own grid, and the next assert checks it
            ' against the panel.
            Dim r As Drawing.Rectangle = v.GetRowDisplayRectangle(last, True)
            Assert.Equal(v.Rows(last).Height, r.Height)
            Assert.True(panel.Contains(v.RectangleToScreen(r)), g.Name)
        Next
        Assert.True(panel.Contains(f.ugSleepFooter.RectangleToScreen(f.ugSleepFooter.ClientRectangle)))
    End Sub

    ''' <summary>
    ''' Shows the form and presses the nappy page's button. It returns the same form so a test can
    ''' open it in its Using line.
    ''' </summary>
    Private Shared Function OpenNappies(ByVal f As Form1) As Form1
        f.Show()
        Click(f.UltraButton16)
        Return f
    End Function

    <Fact>
    Public Sub HourCellMenuRecordsWetThenBothAndDeletesTheEntry()
        ' Each test starts from a freshly made database, so rows from earlier tests never count in
        ' the row totals below.
        FreshDatabase()
        Using f As Form1 = OpenNappies(New Form1)
            ' Row 9 is the tenth day of the shown month. A press and release on one cell selects
            ' it before the menu item acts on it.
            Drag(f.ugNappyMonth, 9, "7")          ' day 10, 07:00
            f.WetToolStripMenuItem.PerformClick()
            Dim dt As DataTable = Query("SELECT ID, wet, dirty, nappy_time FROM tblNappy")
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("Yes", dt.Rows(0)("wet"))
            Assert.Equal("No", dt.Rows(0)("dirty"))
            ' The stored time for the 07:00 cell is asserted as two minutes past the hour.
            Assert.Equal(Month1.AddDays(9).AddHours(7).AddMinutes(2), CDate(dt.Rows(0)("nappy_time")))
            ' The column keyed "7" is read at cell index 8, one past the hour, as the 12:00 column
            ' is Cells(13) later. Blue marks a wet-only nappy.
            Assert.Equal(Drawing.Color.Blue, f.ugNappyMonth.Rows(9).Cells(8).Appearance.BackColor)

            Drag(f.ugNappyMonth, 9, "7")
            ' Both on the same cell updates the one row rather than adding another. The count
            ' stays 1, dirty turns Yes, and the cell turns from blue to this green.
            f.BothToolStripMenuItem.PerformClick()
            dt = Query("SELECT wet, dirty FROM tblNappy")
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("Yes", dt.Rows(0)("dirty"))
            Assert.Equal(Drawing.Color.FromArgb(59, 151, 121), f.ugNappyMonth.Rows(9).Cells(8).Appearance.BackColor)

            Drag(f.ugNappyMonth, 9, "7")
            f.DeleteEntryToolStripMenuItem.PerformClick()
            Assert.Equal(0, Query("SELECT ID FROM tblNappy").Rows.Count)
            ' After the delete, the cell's Tag no longer holds a number.
            Assert.False(IsNumeric(f.ugNappyMonth.Rows(9).Cells(8).Tag))
        End Using
    End Sub

    <Fact>
    Public Sub NappyMonthStepsBackAndForwardShowingThatMonthsEntries()
        FreshDatabase()
        ' The entry goes on the third day of last month at 05:00, which is row 2 and cell index 6
        ' of the month grid.
        Dim prev As Date = Month1.AddMonths(-1)
        Execute("INSERT INTO tblNappy (wet, dirty, nappy_time) VALUES ('No', 'Yes', '" & prev.AddDays(2).AddHours(5).ToString("yyyy-MM-dd HH:mm:ss") & "')")
        Using f As Form1 = OpenNappies(New Form1)
            ' One step back shows last month: its name in the label, one row per day, and the
            ' dirty-only entry in brown.
            Click(f.lblNappyMonthBack)
            Assert.Equal(prev.ToString("MMMM yyyy"), f.lblNappyMonth.Text)
            Assert.Equal(Date.DaysInMonth(prev.Year, prev.Month), f.ugNappyMonth.Rows.Count)
            Assert.Equal(Drawing.Color.Brown, f.ugNappyMonth.Rows(2).Cells(6).Appearance.BackColor)
            Click(f.lblNappyMonthForward)
            Assert.Equal(Month1.ToString("MMMM yyyy"), f.lblNappyMonth.Text)
            ' Back on this month, the same cell no longer shows last month's brown.
            Assert.NotEqual(Drawing.Color.Brown, f.ugNappyMonth.Rows(2).Cells(6).Appearance.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub NappyListShowsTheNappiesOfTheChosenDates()
        FreshDatabase()
        ' Three nappies fall on 1, 2 and 4 March. A range of 1 to 2 March lists the first two, and
        ' listing the 23:30 entry shows the end date covers that whole day.
        Execute("INSERT INTO tblNappy (wet, dirty, nappy_time) VALUES ('Yes', 'No', '2026-03-01 08:00:00'), ('Yes', 'Yes', '2026-03-02 23:30:00'), ('No', 'Yes', '2026-03-04 10:00:00')")
        Using f As Form1 = OpenNappies(New Form1)
            ' Before any dates are typed, none of these March 2026 entries are listed.
            Assert.Equal(0, f.ugNappy.Rows.Count)
            TypeDate(f.uccNappyFrom, New Date(2026, 3, 1))
            TypeDate(f.uccNappyTo, New Date(2026, 3, 2))
            Assert.Equal(2, f.ugNappy.Rows.Count)
            Assert.Equal(New Date(2026, 3, 2, 23, 30, 0), CDate(f.ugNappy.Rows(1).Cells("nappy_time").Value))
        End Using
    End Sub

    <Fact>
    Public Sub NewNappyIsSavedAndCancelSavesNothing()
        FreshDatabase()
        Using f As Form1 = OpenNappies(New Form1)
            ' Answering hands the dialog opened by the New Nappy click to this lambda, from a
            ' timer that runs while the dialog is open.
            Answering(Sub(d)
                          Dim n As frmNappy = CType(d, frmNappy)
                          n.uccDate.Value = New Date(2026, 3, 5)
                          n.uneHour.Value = 14
                          n.uneMin.Value = 5
                          n.uceWet.Value = "Yes"
                          n.txtComment.Text = "rash"
                          ' Dirty is left at its default, which the assert below shows is saved as
                          ' "No".
                          n.btnSave.PerformClick()
                      End Sub, Sub() Click(f.btnNewNappy))
            Dim dt As DataTable = Query("SELECT wet, dirty, comments, nappy_time FROM tblNappy")
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal(New Date(2026, 3, 5, 14, 5, 0), CDate(dt.Rows(0)("nappy_time")))
            Assert.Equal("Yes", dt.Rows(0)("wet"))
            Assert.Equal("No", dt.Rows(0)("dirty"))
            Assert.Equal("rash", dt.Rows(0)("comments"))

            ' Cancel closes the dialog without writing, so the table still holds only the row
            ' saved above.
            Answering(Sub(d) CType(d, frmNappy).btnCancel.PerformClick(), Sub() Click(f.btnNewNappy))
            Assert.Equal(1, Query("SELECT ID FROM tblNappy").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EditedNappyIsSavedOverTheOldOne()
        FreshDatabase()
        Execute("INSERT INTO tblNappy (wet, dirty, nappy_time, comments) VALUES ('Yes', 'No', '2026-03-01 08:00:00', 'first')")
        Using f As Form1 = OpenNappies(New Form1)
            ' With no nappy listed, Edit does nothing.
            TypeDate(f.uccNappyFrom, New Date(2026, 3, 2))
            TypeDate(f.uccNappyTo, New Date(2026, 3, 2))
            ' No Answering wraps this click, so the click must open no dialog.
            Click(f.btnEditNappy)
            TypeDate(f.uccNappyFrom, New Date(2026, 3, 1))
            TypeDate(f.uccNappyTo, New Date(2026, 3, 1))
            ' The listed nappy is made the active row, and Edit opens that row.
            f.ugNappy.ActiveRow = f.ugNappy.Rows(0)
            Answering(Sub(d)
                          Dim n As frmNappy = CType(d, frmNappy)
                          Assert.Equal("first", n.txtComment.Text)
                          ' Only the hour changes and the minutes stay 0, so 08:00 becomes 09:00.
                          ' The count of 1 below shows the old row was overwritten rather than a
                          ' new one added.
                          n.uneHour.Value = 9
                          n.uceDirty.Value = "Yes"
                          n.btnSave.PerformClick()
                      End Sub, Sub() Click(f.btnEditNappy))
            Dim dt As DataTable = Query("SELECT wet, dirty, nappy_time FROM tblNappy")
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal(New Date(2026, 3, 1, 9, 0, 0), CDate(dt.Rows(0)("nappy_time")))
            Assert.Equal("Yes", dt.Rows(0)("dirty"))
        End Using
    End Sub

    <Fact>
    Public Sub DeletedNappyLeavesTheListTheMonthGridAndTheDatabase()
        FreshDatabase()
        Dim day2 As Date = Month1.AddDays(1)
        ' Two nappies go on the month's second day: one at 08:00 with comment 'a' and one at 12:00
        ' with no comment.
        Execute("INSERT INTO tblNappy (wet, dirty, nappy_time, comments) VALUES ('Yes', 'No', '" & day2.AddHours(8).ToString("yyyy-MM-dd HH:mm:ss") & "', 'a'), ('No', 'Yes', '" & day2.AddHours(12).ToString("yyyy-MM-dd HH:mm:ss") & "', NULL)")
        Using f As Form1 = OpenNappies(New Form1)
            TypeDate(f.uccNappyFrom, day2)
            TypeDate(f.uccNappyTo, day2)
            ' List row 1 is the 12:00 nappy, since after Delete the remaining row holds comment
            ' 'a'.
            f.ugNappy.ActiveRow = f.ugNappy.Rows(1)
            Click(f.btnNappyDelete)
            Assert.Equal(1, f.ugNappy.Rows.Count)
            Dim dt As DataTable = Query("SELECT comments FROM tblNappy")
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("a", dt.Rows(0)("comments"))
            ' The month grid's 12:00 cell is empty again, and a nappy recorded there is a new entry.
            Assert.False(IsNumeric(f.ugNappyMonth.Rows(1).Cells(13).Tag))
            Drag(f.ugNappyMonth, 1, "12")
            f.WetToolStripMenuItem.PerformClick()
            ' The one row left plus the new wet entry make two rows.
            Assert.Equal(2, Query("SELECT ID FROM tblNappy").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SleepAndNapOverSelectedSlotsAreSavedAndTotalled()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            Click(f.btnNappy)
            ' Slots are half hours, so slot 3 starts at 01:00 and slot 6 ends at 03:00. This
            ' four-slot selection on row 4 therefore reads 01:00 - 03:00.
            Drag(f.ugSleep, 4, "3", "6")    ' day 5, slots 3 to 6
            Assert.Equal(Month1.AddDays(4).ToString("dd/MM/yyyy") & " 01:00 - 03:00", f.lblSleepTimePeriod.Text)
            ' The grid's tooltip carries the same period text as the label.
            Assert.Equal(f.lblSleepTimePeriod.Text, f.ToolTip1.GetToolTip(f.ugSleep))
            ' This item saves the selection as Sleep, one row per slot, and the label still shows
            ' the period afterwards.
            f.ToolStripMenuItem1.PerformClick()
            Assert.Equal(Month1.AddDays(4).ToString("dd/MM/yyyy") & " 01:00 - 03:00", f.lblSleepTimePeriod.Text)
            ' Slot 27 starts 26 half hours past midnight, at 13:00, and this item saves it as a
            ' Nap.
            Drag(f.ugSleep, 4, "27")         ' 13:00 - 13:30
            f.DaytimeNapToolStripMenuItem.PerformClick()
            Dim dt As DataTable = Query("SELECT type_of_sleep, hour_of_sleep, sleep_date FROM tblSleep ORDER BY hour_of_sleep")
            ' Ordered by slot, rows 0 to 3 are the sleeps in slots 3 to 6 and row 4 is the nap in
            ' slot 27.
            Assert.Equal(5, dt.Rows.Count)
            Assert.Equal(Month1.AddDays(4), CDate(dt.Rows(0)("sleep_date")))
            Assert.Equal("Sleep", dt.Rows(3)("type_of_sleep"))
            Assert.Equal("Nap", dt.Rows(4)("type_of_sleep"))
            Assert.Equal(27, CInt(dt.Rows(4)("hour_of_sleep")))
            ' Here the grid's cell index equals the slot number, so Cells(3) is slot 3.
            Assert.Equal("Sleep", f.ugSleep.Rows(4).Cells(3).Value)
            ' The day's totals are in sight beside the slots, under their group captions.
            Assert.Equal({"Awake Time: 21½ hours", "Sleep Time: 2 hours", "Daytime Nap: 0½ hours"}, Shown(f.ugSleepRight, 4))
            ' A selection over two days stores each slot under its own day.
            Drag(f.ugSleep, 9, "40", "40", 10)
            f.ToolStripMenuItem1.PerformClick()
            dt = Query("SELECT sleep_date FROM tblSleep WHERE hour_of_sleep = 40 ORDER BY sleep_date")
            Assert.Equal({Month1.AddDays(9), Month1.AddDays(10)}, {CDate(dt.Rows(0)(0)), CDate(dt.Rows(1)(0))})
        End Using
    End Sub

    <Fact>
    Public Sub SleepDeleteRemovesTheSelectedEntriesAndClearDropsTheSelection()
        FreshDatabase()
        Dim d5 As String = Month1.AddDays(4).ToString("yyyy-MM-dd HH:mm:ss")
        ' Day 5 gets sleeps in slots 3 and 4 and a nap in slot 27.
        Execute("INSERT INTO tblSleep (type_of_sleep, hour_of_sleep, sleep_date) VALUES ('Sleep', 3, '" & d5 & "'), ('Sleep', 4, '" & d5 & "'), ('Nap', 27, '" & d5 & "')")
        Using f As New Form1
            f.Show()
            Click(f.btnNappy)
            Assert.Equal("Nap", f.ugSleep.Rows(4).Cells(27).Value)
            ' The drag runs from slot 4 to slot 27 on day 5. It takes in the sleep in slot 4 and
            ' the nap in slot 27 but not slot 3.
            Drag(f.ugSleep, 4, "4", "27")
            ' Delete removes only the selected entries, leaving the sleep in slot 3.
            f.ToolStripMenuItem4.PerformClick()
            Dim dt As DataTable = Query("SELECT hour_of_sleep FROM tblSleep")
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal(3, CInt(dt.Rows(0)("hour_of_sleep")))

            Drag(f.ugSleep, 6, "10", "12")
            ' This item drops the selection without touching the table.
            f.ToolStripMenuItem5.PerformClick()
            Assert.Equal(0, f.ugSleep.Selected.Cells.Count)
            Drag(f.ugSleep, 6, "10", "12")
            ' Slots 10 to 12 give three selected cells.
            Assert.Equal(3, f.ugSleep.Selected.Cells.Count)
            ' A right-button release on the grid also clears the selection.
            Mouse(View(f.ugSleep), "OnMouseUp", MouseButtons.Right, PointOf(View(f.ugSleep), 6, View(f.ugSleep).Columns("12").Index))
            Assert.Equal(0, f.ugSleep.Selected.Cells.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SleepMonthStepsBackAndForward()
        FreshDatabase()
        Dim prev As Date = Month1.AddMonths(-1)
        ' One sleep goes in slot 48, the last half hour, on the second day of last month.
        Execute("INSERT INTO tblSleep (type_of_sleep, hour_of_sleep, sleep_date) VALUES ('Sleep', 48, '" & prev.AddDays(1).ToString("yyyy-MM-dd HH:mm:ss") & "')")
        Using f As New Form1
            f.Show()
            Click(f.btnNappy)
            Click(f.lblSleepBackMonth)
            Assert.Equal(prev.ToString("MMMM yyyy"), f.lblSleepMonth.Text)
            Assert.Equal(Date.DaysInMonth(prev.Year, prev.Month), f.ugSleep.Rows.Count)
            Assert.Equal("Sleep", f.ugSleep.Rows(1).Cells(48).Value)
            ' One slot totals half an hour asleep for that day.
            Assert.Equal("0½ hours", f.ugSleepRight.Rows(1).Cells("asleep").Value)
            ' Of two months running one has 31 days: its last day, that day's totals and the footer are in sight.
            Dim longer As Boolean = f.ugSleep.Rows.Count = 31
            If longer Then WholeMonthInSight(f)
            Click(f.lblSleepForwardMonth)
            Assert.Equal(Month1.ToString("MMMM yyyy"), f.lblSleepMonth.Text)
            ' This month has no entry, so the same cell is empty.
            Assert.Equal("", f.ugSleep.Rows(1).Cells(48).Value)
            If Not longer Then WholeMonthInSight(f)
        End Using
    End Sub

End Class
