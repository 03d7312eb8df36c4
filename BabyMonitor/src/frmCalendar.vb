''' <summary>
''' Shows the scheduled tasks in a month view and a day view, both filled from a data set at load
''' time, with a label that tracks the month on display. A caller can set myDate before showing the
''' form to choose the starting day, and Load clears it once used. Note edits and day-view actions
''' are cancelled, so new tasks are entered through the task form that opens on double-click. Moving
''' between months reads the label text, so the label must always hold a "MMMM yyyy" value.
''' </summary>
Public Class frmCalendar
    ' ********************************************************************
    ' Project: Baby Monitor
    ' Form Function: Calendar view to show tasks set
    ' ********************************************************************
    Public myDate As String

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        ' Function: Close current form
        '
        Me.Close()
    End Sub

    Private Sub UltraMonthViewSingle1_BeforeNoteEdit(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinSchedule.BeforeNoteEditEventArgs) Handles UltraMonthViewSingle1.BeforeNoteEdit
        '
        ' Function: stop notes being edited in the calendar
        '
        e.Cancel = True
    End Sub

    Private Sub UltraMonthViewSingle1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraMonthViewSingle1.Click
    End Sub

    Private Sub frmCalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myDate1 As Date
        OleDbConnection1.ConnectionString = mlPublic1.MyConnectionString
        ' An empty string means no start date was passed, so today becomes the active day.
        If myDate = "" Then
            UltraCalendarInfo1.ActiveDay = UltraCalendarInfo1.GetDay(Date.Today.Date, True)
        Else
            ' The string is converted using the current culture, and text that cannot be parsed
            ' throws here, before the data is loaded.
            myDate1 = CType(myDate, Date)
            UltraCalendarInfo1.ActiveDay = UltraCalendarInfo1.GetDay(CType(myDate, Date), True)
            ' The date is cleared so that a later load of the same instance starts on today unless
            ' a new date is set.
            myDate = ""
        End If
        ' Comparing to Nothing tests for the default Date, which is what myDate1 holds when no
        ' date was passed.
        If myDate1 = Nothing Then myDate1 = Now

        daScheduler.Fill(DsScheduler1)
        UltraMonthViewSingle1.ScrollDayIntoView(myDate1)
        lblSleepMonth.Text = Format(myDate1, "MMMM yyyy")

    End Sub

    Private Sub UltraDayView1_BeforePerformAction(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinSchedule.BeforeDayViewPerformActionEventArgs) Handles UltraDayView1.BeforePerformAction
        e.Cancel = True
    End Sub

    Private Sub UltraDayView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraDayView1.DoubleClick
        '
        ' Function: open task form
        '
        Dim frmTask1 As New frmTask
        frmTask1.myTask = -1
        frmTask1.ShowDialog()
    End Sub

    Private Sub lblSleepForwardMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSleepForwardMonth.Click
        '
        ' Function: go forward a month
        '
        Dim myDate As Date
        ' Building the first day of the shown month keeps DateAdd away from month-end clamping.
        ' For example, a label showing January becomes the 1st of January, then the 1st of
        ' February.
        myDate = "1 " & lblSleepMonth.Text
        myDate = DateAdd(DateInterval.Month, 1, myDate)
        lblSleepMonth.Text = Format(myDate, "MMMM yyyy")
        UltraMonthViewSingle1.ScrollDayIntoView(myDate, True)
    End Sub

    Private Sub lblSleepBackMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSleepBackMonth.Click
        '
        ' Function: go back a month
        '
        Dim myDate As Date
        myDate = "1 " & lblSleepMonth.Text
        ' Going back from January gives December of the previous year.
        myDate = DateAdd(DateInterval.Month, -1, myDate)
        lblSleepMonth.Text = Format(myDate, "MMMM yyyy")
        UltraMonthViewSingle1.ScrollDayIntoView(myDate, True)
    End Sub

    Private Sub UltraButton10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        '
        ' Function: Close current form
        '
        Me.Close()
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        ' Function: to save changes in table
        '
        Me.Validate()
        Dim bndTasks As BindingManagerBase
        bndTasks = Me.BindingContext(Me.DsScheduler1, "tblTasks")
        ' EndCurrentEdit pushes pending bound edits into the data set so that Update writes them.
        ' AcceptChanges then marks the rows as unchanged.
        bndTasks.EndCurrentEdit()
        daScheduler.Update(DsScheduler1)
        DsScheduler1.AcceptChanges()
    End Sub
End Class
