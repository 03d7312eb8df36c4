' Handles part of the main form: the task list, the daily diary, the nappy month grid, the feed
' chart and several buttons that switch tabs or open other forms. Tasks and diary entries share
' one save pattern. The handler ends the current edit through the form's BindingContext, pushes
' the dataset back with its data adapter, calls AcceptChanges and then reloads. After any task
' change, GetTasks is the one place that refills both the task and medicine datasets, so every
' task handler finishes by calling it. The nappy grid is rebuilt from the month text in
' lblNappyMonth. The feed chart rebuilds its per-day data table and every chart layer on each
' call, so calls can be repeated.
Imports Infragistics.Win
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports System
Imports Infragistics.Win.UltraWinSchedule
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports Infragistics.UltraChart.Resources.Appearance
Imports Infragistics.UltraChart.Core.Layers
Imports Infragistics.UltraChart.Shared.Styles
Imports System.Deployment.Application

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Reloads tasks, honouring the cbTasks filter: a task counts as open when its complete column
    ''' is an empty string or null, and both queries sort by due_date. Unfinished medicine rows
    ''' (complete = 'No') are reloaded here too, so every caller refreshes both lists.
    ''' </summary>
    Private Sub GetTasks()
        If cbTasks.Checked Then
            daTasks.SelectCommand.CommandText = "select * from tblTasks where complete = '' or complete is null ORDER BY due_date"
        Else
            daTasks.SelectCommand.CommandText = "select * from tblTasks ORDER BY due_date"
        End If
        ' Each dataset is cleared before its Fill so rows from the previous query do not remain
        ' beside the new result.
        DsTasks1.Clear()
        daTasks.Fill(DsTasks1)
        DsMedicine1.Clear()
        DaMedicine.SelectCommand.CommandText = "SELECT * FROM tblMedicine WHERE complete='No'"
        DaMedicine.Fill(DsMedicine1)
    End Sub

    ''' <summary>
    ''' Removes the active task row from the grid, then writes the deletion to the database and
    ''' reloads. If saving throws, the full exception text is shown and the reload is skipped.
    ''' </summary>
    Private Sub btnDeleteTask_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteTask.Click
        If ugTasks.Rows.Count = 0 Then Exit Sub
        If ugTasks.ActiveRow Is Nothing Then Exit Sub
        ugTasks.ActiveRow.Delete()
        ugTasks.Update()

        Try
            Me.Validate()
            Dim cm As BindingManagerBase = Me.BindingContext(DsTasks1, "tblTasks")
            ' Ends any edit still in progress on the current row so the adapter's Update sees the
            ' final values.
            cm.EndCurrentEdit()
            daTasks.Update(DsTasks1.Tables("tblTasks"))
            DsTasks1.AcceptChanges()
            GetTasks()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Opens frmTask for the double-clicked row by its ID. A row with a positive medical_id opens
    ''' the form in "Med" mode. The list is reloaded after the dialog closes so edits made there
    ''' appear.
    ''' </summary>
    Private Sub ugTasks_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles ugTasks.DoubleClickRow
        Dim myTask As New frmTask
        ' A row with no ID (for example one not yet saved) cannot be edited, so the form is not
        ' shown.
        If IsDBNull(ugTasks.ActiveRow.Cells("ID").Value) Then
            MsgBox("Please select a task to edit")
            Exit Sub
        End If
        myTask.myTask = ugTasks.ActiveRow.Cells("ID").Value

        If Not IsDBNull(ugTasks.ActiveRow.Cells("medical_id").Value) Then
            If ugTasks.ActiveRow.Cells("medical_id").Value > 0 Then
                myTask.TaskType = "Med"
            End If
        End If

        myTask.ShowDialog()
        GetTasks()
    End Sub

    ''' <summary>
    ''' Runs for each row as the grid binds. It fills task_time from due_date using the culture's
    ''' short time format; for instance, a due_date at half past two in the afternoon shows as 14:30
    ''' in a 24-hour culture.
    ''' </summary>
    Private Sub ugTasks_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugTasks.InitializeRow
        e.Row.Cells("task_time").Value = Format(e.Row.Cells("due_date").Value, "Short time")
        ' Odd row indexes (1, 3, 5, …) are shaded beige, giving alternating bands.
        If e.Row.Index Mod 2 <> 0 Then
            e.Row.Appearance.BackColor = Color.Beige
        End If

        ' Medicine-linked rows (medical_id above zero) get vertically centred text; null
        ' medical_id is checked first because comparing DBNull with 0 would throw.
        If Not IsDBNull(e.Row.Cells("medical_id").Value) Then
            If e.Row.Cells("medical_id").Value > 0 Then
                e.Row.Appearance.TextVAlign = VAlign.Middle
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the list whenever the open-only filter checkbox is clicked.
    ''' </summary>
    Private Sub cbTasks_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTasks.Click
        GetTasks()
    End Sub

    Private Sub UltraButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton14.Click
        Dim frm As New frmGallery
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets complete to "Complete", which is neither empty nor null, so the row drops out of the
    ''' open-only list on reload. The adapter is given the whole dataset, so any other pending task
    ''' changes are saved too.
    ''' </summary>
    Private Sub btnCompleteTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompleteTask.Click
        If ugTasks.ActiveRow Is Nothing Then Exit Sub

        ugTasks.ActiveRow.Cells("complete").Value = "Complete"
        Me.Validate()
        Dim cm As BindingManagerBase = Me.BindingContext(DsTasks1, "tblTasks")
        cm.EndCurrentEdit()
        daTasks.Update(DsTasks1)
        DsTasks1.AcceptChanges()
        GetTasks()
    End Sub

    ''' <summary>
    ''' Sets complete back to an empty string, which matches the open-only filter, so the task shows
    ''' again when that filter is on.
    ''' </summary>
    Private Sub btnNotComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotComplete.Click
        If ugTasks.ActiveRow Is Nothing Then Exit Sub

        ugTasks.ActiveRow.Cells("complete").Value = ""
        Me.Validate()
        Dim cm As BindingManagerBase = Me.BindingContext(DsTasks1, "tblTasks")
        cm.EndCurrentEdit()
        daTasks.Update(DsTasks1)
        DsTasks1.AcceptChanges()
        GetTasks()
    End Sub

    ''' <summary>
    ''' When the from date is later than the to date, both are reset to now, which makes the range a
    ''' single day. The chart is refreshed whether or not the reset happened.
    ''' </summary>
    Private Sub uccFeedTo_AfterCloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles uccFeedTo.AfterCloseUp
        If uccFeedFrom.Value > uccFeedTo.Value Then
            MsgBox("The feed from date cannot be later than the feed to date")
            uccFeedTo.Value = Now
            uccFeedFrom.Value = Now
        End If
        UpdateFeedDataAndCharts()
    End Sub

    ''' <summary>
    ''' Same check as the to-date handler, since either end of the range can be moved past the
    ''' other.
    ''' </summary>
    Private Sub uccFeedFrom_AfterCloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles uccFeedFrom.AfterCloseUp
        If uccFeedFrom.Value > uccFeedTo.Value Then
            MsgBox("The feed from date cannot be later than the feed to date")
            uccFeedTo.Value = Now
            uccFeedFrom.Value = Now
        End If
        UpdateFeedDataAndCharts()
    End Sub

    Private Sub uceFeedType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceFeedType.SelectionChangeCommitted
        UpdateFeedDataAndCharts()
    End Sub

    Private Sub UltraButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton13.Click
        UltraTabControl1.Tabs("diary").Selected = True
        lblTitle.Text = "Daily Diary - Keep track of all my information on a daily basis."
    End Sub

    ''' <summary>
    ''' Selects the tab keyed "nappy", shows the current month as full month name and four-digit
    ''' year in lblSleepMonth, and then builds and fills the sleep grid in that order.
    ''' </summary>
    Private Sub btnNappy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNappy.Click
        UltraTabControl1.Tabs("nappy").Selected = True
        Dim temp As Date = Now
        lblSleepMonth.Text = Format(Now, "MMMM yyyy")
        lblTitle.Text = "Keep track of all my sleep patterns."
        FillSleepGrid()
        UpdateSleepGrid()
    End Sub

    ''' <summary>
    ''' Lets the user pick an mp3 file and stores its full path in txtRemSound. CheckFileExists and
    ''' CheckPathExists are the dialog's own settings (True by default), not tests on the chosen
    ''' file.
    ''' </summary>
    Private Sub btnLoadReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadReminder.Click
        Dim ofdPic As New OpenFileDialog
        ofdPic.Filter = "Music files (*.mp3)|*.mp3"


        Dim result As DialogResult
        result = ofdPic.ShowDialog()

        If result = DialogResult.OK Then
            If ofdPic.CheckFileExists = True And ofdPic.CheckPathExists = True Then
                txtRemSound.Text = ofdPic.FileName
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the number of days in the given month; for example month 2 gives 28, or 29 in a leap
    ''' year.
    ''' </summary>
    Function NoOfDays(ByVal MyYear As Integer, ByVal MyMonth As Integer) As Integer
        NoOfDays = Date.DaysInMonth(MyYear, MyMonth)
    End Function

    ''' <summary>
    ''' Builds an empty month grid: one row per day of the month named in lblNappyMonth and one
    ''' column per hour 0–23 after a leading "Hour" column. A matching footer table has the same
    ''' columns but no rows.
    ''' </summary>
    Private Sub FillNappyGrid()
        Dim myTable As New DataTable
        Dim feedTable As New DataTable
        Dim myRow As DataRow
        Dim loop1, numberdays As Integer
        ' The label holds a month name and year, so prefixing "1 " makes a string that converts to
        ' the first day of that month under the current culture.
        Dim StartDate As Date = "1 " & lblNappyMonth.Text
        numberdays = NoOfDays(StartDate.Year, StartDate.Month)
        myTable.Columns.Add("Hour", GetType(String))
        feedTable.Columns.Add("Hour", GetType(String))
        For loop1 = 0 To 23
            ' The integer loop1 becomes the column name, so the hour columns are named "0" to
            ' "23".
            myTable.Columns.Add(loop1, GetType(String))
            feedTable.Columns.Add(loop1, GetType(String))
        Next
        For loop1 = 0 To numberdays - 1
            myRow = myTable.NewRow
            ' The "Hour" column holds each day's date as dd/MM/yyyy text, one row per day from the
            ' 1st to the last day of the month.
            myRow("Hour") = Format(DateAdd(DateInterval.Day, loop1, StartDate), "dd/MM/yyyy")
            myTable.Rows.Add(myRow)
        Next
        ugNappyMonth.DataSource = myTable
        ugNappyMonthFooter.DataSource = feedTable
        ' Columns 1 to 24 are the hour columns, because column 0 is "Hour"; both grids get the
        ' same width so their columns line up.
        For loop1 = 1 To 24
            ugNappyMonth.DisplayLayout.Bands(0).Columns(loop1).Width = 21
            ugNappyMonthFooter.DisplayLayout.Bands(0).Columns(loop1).Width = 21
        Next

        ' Places the footer grid directly under the month grid, at the same width, so it reads as
        ' a footer row.
        ugNappyMonthFooter.Location = New Point(ugNappyMonth.Location.X, ugNappyMonth.Location.Y + ugNappyMonth.Height)
        ugNappyMonthFooter.Width = ugNappyMonth.Width
    End Sub

    ''' <summary>
    ''' Opens the nappy tab (index 5) on the current month. FillNappyGrid must run before the update
    ''' and detail loads, because it reads lblNappyMonth, which is set here.
    ''' </summary>
    Private Sub UltraButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton16.Click
        UltraTabControl1.Tabs(5).Selected = True
        lblNappyMonth.Text = Format(Now, "MMMM yyyy")
        uccNappyFrom.Value = Now
        uccNappyTo.Value = Now
        FillNappyGrid()
        UpdateNappyGrid()
        GetNappyDetails()
    End Sub

    Private Sub UltraButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton3.Click
        Dim frm As New frmGifts

        frm.ShowDialog()
    End Sub

    Private Sub btnContacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContacts.Click
        Dim frmContacts As New contacts

        frmContacts.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves the diary in the same way as tasks: commit the edit, push DsDiary1 through daDiary,
    ''' accept, reload the entries, then show the frmSave dialog.
    ''' </summary>
    Private Sub btnSaveDiary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDiary.Click
        Me.Validate()
        Dim cm As BindingManagerBase = Me.BindingContext(DsDiary1, "tblDaily")
        cm.EndCurrentEdit()
        daDiary.Update(DsDiary1)
        DsDiary1.AcceptChanges()
        GetDiaryEntries()
        Dim MyForm As New frmSave()
        MyForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' CancelCurrentEdit discards the edit in progress on the current record. RejectChanges then
    ''' reverts every unsaved change in DsDiary1, removing rows that were added but not saved.
    ''' </summary>
    Private Sub btnCancelDiary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelDiary.Click
        Me.BindingContext(DsDiary1, "tblDaily").CancelCurrentEdit()
        Me.DsDiary1.RejectChanges()
    End Sub

    ''' <summary>
    ''' Adds a blank diary record, makes it current and stamps actual_date with the current date and
    ''' time. The caption text is selected so typing replaces it.
    ''' </summary>
    Private Sub btnNewDiary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewDiary.Click
        Me.Validate()
        Dim cm As BindingManagerBase = Me.BindingContext(DsDiary1, "tblDaily")
        cm.AddNew()
        CType(cm.Current, DataRowView)("actual_date") = Now
        txtCaptionDiary.SelectAll()
    End Sub

    ''' <summary>
    ''' Picks a BMP, JPG or GIF for the diary record, stores its path and shows the image. When the
    ''' new path differs from the current text, setting it raises txtPicPathDiary_TextChanged, which
    ''' also clears and loads the same file.
    ''' </summary>
    Private Sub btnLoadDailyPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadDailyPic.Click
        Dim ofdPic As New OpenFileDialog
        ofdPic.Filter = "Image Files(*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF"
        ofdPic.FilterIndex = 1
        Dim result As DialogResult
        result = ofdPic.ShowDialog()

        If result = DialogResult.OK Then
            If ofdPic.CheckFileExists = True And ofdPic.CheckPathExists = True Then
                txtPicPathDiary.Text = ofdPic.FileName
                ClearPicture(imgDiaryPic)
                imgDiaryPic.Image = System.Drawing.Image.FromFile(ofdPic.FileName)
            Else
                txtPicPathDiary.Text = ""
                ClearPicture(imgDiaryPic)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the picture box in step with the path text however it changes. An empty path, or a
    ''' path to a file that does not exist, leaves the picture cleared.
    ''' </summary>
    Private Sub txtPicPathDiary_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPicPathDiary.TextChanged
        If txtPicPathDiary.Text = "" Then
            ClearPicture(imgDiaryPic)
            Exit Sub
        End If
        ClearPicture(imgDiaryPic)
        If System.IO.File.Exists(txtPicPathDiary.Text) Then
            imgDiaryPic.Image = System.Drawing.Image.FromFile(txtPicPathDiary.Text)
        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if other code attaches it to an event.
    ''' </summary>
    Private Sub btnCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myMonth As New frmCalendar
        myMonth.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds one row per calendar day from DateFrom to DateTo inclusive. Each row holds the summed
    ''' amount for myChartType on that day. The chart is then redrawn as a single column series
    ''' whose Y axis runs from 0 to the largest daily total.
    ''' </summary>
    Private Sub FillFeedChartCompositeColumn(ByVal myChartType As String, ByVal DateFrom As Date, ByVal DateTo As Date)

        Dim myRow As DataRow
        Dim dtFeedChartCompositeColumn As New DataTable
        Dim dtFeedFromChart As New DataTable
        Dim DayDifference As Integer
        Dim MaxVolume As Double
        Dim loop1 As Integer
        Dim myDateCriteria As String
        Dim dtFeedLeft As New DataTable
        Dim dtFeedRight As New DataTable

        'Fill the overall datatable
        dtFeedChartCompositeColumn.Columns.Add("feed_time", GetType(String))
        dtFeedChartCompositeColumn.Columns.Add("amount", GetType(Double))

        dtFeedChartCompositeColumn.Columns.Add("left", GetType(Double))
        dtFeedChartCompositeColumn.Columns.Add("right", GetType(Double))
        dtFeedChartCompositeColumn.Columns.Add("both", GetType(Double))

        'find number of days difference
        DayDifference = DateDiff(DateInterval.Day, DateFrom, DateTo)

        For loop1 = 0 To DayDifference

            myRow = dtFeedChartCompositeColumn.NewRow
            myRow("feed_time") = Format(DateAdd(DateInterval.Day, loop1, DateFrom), "yyyy/MM/dd")
            dtFeedChartCompositeColumn.Rows.Add(myRow)
        Next

        'Amount
        For loop1 = 0 To dtFeedChartCompositeColumn.Rows.Count - 1
            ' Each day's window runs from that day's midnight (inclusive) to the next midnight
            ' (exclusive), so a feed is counted in exactly one day. The dates are written into the
            ' SQL as #…# literals in Long Date format, while feed_type goes in as the positional ?
            ' parameter.
            myDateCriteria = " SELECT sum(amount) FROM tblBaby WHERE feed_type = ? and feed_time >= #" & Format(dtFeedChartCompositeColumn.Rows(loop1).Item("feed_time"), "Long Date") & "# and feed_time<#" & Format(DateAdd(DateInterval.Day, 1, dtFeedChartCompositeColumn.Rows(loop1).Item("feed_time")), "Long Date") & "#"
            dtFeedFromChart.Clear()
            daFeedChart.SelectCommand.CommandText = myDateCriteria
            ' Parameters are cleared before and after each Fill so only this query's single
            ' parameter is attached while it runs and none is left on daFeedChart's command.
            daFeedChart.SelectCommand.Parameters.Clear()
            daFeedChart.SelectCommand.Parameters.AddWithValue("@feed_type", myChartType)
            daFeedChart.Fill(dtFeedFromChart)
            daFeedChart.SelectCommand.Parameters.Clear()
            ' SUM over no matching rows returns null, so a day without feeds is stored as 0.
            If IsDBNull(dtFeedFromChart.Rows(0).Item(0)) Then
                dtFeedChartCompositeColumn.Rows(loop1).Item("amount") = 0
            Else
                dtFeedChartCompositeColumn.Rows(loop1).Item("amount") = dtFeedFromChart.Rows(0).Item(0)
            End If
        Next

        'find the max value
        dtFeedChartCompositeColumn.DefaultView.Sort = "amount DESC"
        MaxVolume = dtFeedChartCompositeColumn.DefaultView.Item(0).Item("amount")

        ' Re-sorts by date. The yyyy/MM/dd text is fixed width, so string order matches date
        ' order.
        dtFeedChartCompositeColumn.DefaultView.Sort = "feed_time"


        'Clear Components
        Me.ucFeedChartComposite.ResetAxis()
        Me.ucFeedChartComposite.ChartType = ChartType.CompositeChart
        Me.ucFeedChartComposite.CompositeChart.Series.Clear()
        Me.ucFeedChartComposite.CompositeChart.ChartAreas.Clear()
        Me.ucFeedChartComposite.CompositeChart.ChartLayers.Clear()
        Me.ucFeedChartComposite.TitleLeft.Visible = True
        Me.ucFeedChartComposite.TitleLeft.VerticalAlign = StringAlignment.Center
        Me.ucFeedChartComposite.TitleLeft.HorizontalAlign = StringAlignment.Center
        Me.ucFeedChartComposite.TitleLeft.Font = New Font("Arial", 8)
        Me.ucFeedChartComposite.TitleRight.Visible = True
        Me.ucFeedChartComposite.TitleRight.VerticalAlign = StringAlignment.Center
        Me.ucFeedChartComposite.TitleRight.HorizontalAlign = StringAlignment.Center
        Me.ucFeedChartComposite.TitleRight.Font = New Font("Arial", 8)
        Me.ucFeedChartComposite.TitleBottom.Visible = True
        Me.ucFeedChartComposite.TitleBottom.HorizontalAlign = StringAlignment.Center
        Me.ucFeedChartComposite.TitleBottom.Font = New Font("Arial", 6.5)
        Me.ucFeedChartComposite.Data.ZeroAligned = True


        Me.ucFeedChartComposite.TitleBottom.Text = "DAY OF FEED"

        'Axis Configuration
        'AreaX Configuration
        'X Axis Area
        Dim chartAreaFeed As New ChartArea
        Me.ucFeedChartComposite.CompositeChart.ChartAreas.Add(chartAreaFeed)
        'X Axis Configuration
        Dim axisXCC As New AxisItem
        axisXCC.OrientationType = AxisNumber.X_Axis
        axisXCC.DataType = AxisDataType.String
        axisXCC.Extent = 65
        axisXCC.LineThickness = 1
        axisXCC.SetLabelAxisType = SetLabelAxisType.Automatic
        axisXCC.TickmarkStyle = AxisTickStyle.Percentage
        axisXCC.Labels.ItemFormatString = "<ITEM_LABEL>"
        axisXCC.Labels.SeriesLabels.Visible = True
        axisXCC.Labels.SeriesLabels.Orientation = TextOrientation.Horizontal
        axisXCC.Labels.SeriesLabels.Font = New Font("Arial", 7)
        axisXCC.Visible = True
        axisXCC.Labels.Orientation = TextOrientation.Horizontal
        axisXCC.MajorGridLines.Visible = False
        axisXCC.MinorGridLines.Visible = False
        axisXCC.MinorGridLines.Color = Color.DarkGray
        axisXCC.MajorGridLines.Color = Color.DarkGray
        axisXCC.Labels.Font = New Font("Arial", 7)

        'Y Axis Configuration
        Dim axisYCC As New AxisItem 'Column Chart

        axisYCC.OrientationType = AxisNumber.Y_Axis
        axisYCC.DataType = AxisDataType.Numeric
        axisYCC.Labels.ItemFormatString = "<DATA_VALUE:###0>"
        axisYCC.SetLabelAxisType = SetLabelAxisType.GroupBySeries
        axisYCC.LineThickness = 1
        axisYCC.Extent = 35
        axisYCC.Labels.Font = New Font("Arial", 8)
        axisYCC.Margin.Far.Value = 10

        ' Different for column then line
        axisYCC.TickmarkStyle = AxisTickStyle.Smart
        axisYCC.MajorGridLines.Visible = True
        axisYCC.MinorGridLines.Visible = True
        axisYCC.MinorGridLines.Color = Color.DarkGray
        axisYCC.MajorGridLines.Color = Color.DarkGray
        ' A custom range pins the axis from 0 to the busiest day instead of letting the chart
        ' choose its own bounds.
        axisYCC.RangeType = AxisRangeType.Custom
        axisYCC.RangeMin = 0
        axisYCC.RangeMax = MaxVolume

        'Create Layer Appearnces
        Dim appearanceComposite As New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance

        ' The four feed type codes select the axis and top titles; bottle types measure volume,
        ' breast types measure minutes.
        Select Case myChartType
            Case "BottleB"
                Me.ucFeedChartComposite.TitleLeft.Text = "Volume per Day"
                Me.ucFeedChartComposite.TitleTop.Text = "BOTTLE FED BREASTMILK - VOLUME PER DAY"
            Case "BottleF"
                Me.ucFeedChartComposite.TitleLeft.Text = "Volume per Day"
                Me.ucFeedChartComposite.TitleTop.Text = "BOTTLE FED FORMULA - VOLUME PER DAY"
            Case "BreastL"
                Me.ucFeedChartComposite.TitleLeft.Text = "Time per day (Mins)"
                Me.ucFeedChartComposite.TitleTop.Text = "BREAST (LEFT) FEEDING TIME PER DAY"
            Case "BreastR"
                Me.ucFeedChartComposite.TitleLeft.Text = "Time per day (Mins)"
                Me.ucFeedChartComposite.TitleTop.Text = "BREAST (RIGHT) FEEDING TIME PER DAY"
        End Select

        With Me.ucFeedChartComposite.TitleTop
            ' Appends the date range in Short Date format to the title chosen above.
            .Text = .Text & " FROM " & Format(DateFrom, "Short Date") & " TO " & Format(DateTo, "Short Date")
            .VerticalAlign = StringAlignment.Center
            .HorizontalAlign = StringAlignment.Center
            .Font = New Font("Arial", 8)
            .Visible = True
        End With

        chartAreaFeed.Axes.Add(axisXCC)
        chartAreaFeed.Axes.Add(axisYCC)

        'Characteristics
        appearanceComposite.ChartType = ChartType.ColumnChart
        appearanceComposite.ChartArea = chartAreaFeed
        appearanceComposite.AxisX = axisXCC
        appearanceComposite.AxisY = axisYCC

        Me.ucFeedChartComposite.TitleRight.Text = ""
        'Add Series
        Dim numSeriesCompColumn As New NumericSeries
        numSeriesCompColumn.Data.DataSource = dtFeedChartCompositeColumn
        numSeriesCompColumn.Data.LabelColumn = "feed_time"
        numSeriesCompColumn.Data.ValueColumn = "amount"

        ' The series is registered with the chart and also added to the column layer, which draws
        ' it on chartAreaFeed using the two axes set up above.
        Me.ucFeedChartComposite.CompositeChart.Series.Add(numSeriesCompColumn)

        'Axis Layer
        appearanceComposite.Series.Add(numSeriesCompColumn)
        'Composite Layer setup
        Me.ucFeedChartComposite.CompositeChart.ChartLayers.Add(appearanceComposite)

    End Sub

End Class
