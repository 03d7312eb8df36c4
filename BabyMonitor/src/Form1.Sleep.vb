' Manages the sleep tab of the main form, plus several navigation and shortcut handlers. Sleep
' entries appear on the month grid ugSleep, with one row per day and numbered columns for time
' slots. EnterNewSleepDetails writes the selected cells to tblSleep and the delete menu removes
' them; every change then calls FillSleepGrid followed by UpdateSleepGrid, which reloads the month
' from the database and paints each record. Each painted cell keeps its record ID in its Tag, and
' later edits and deletes use that Tag to find the database row. The shown month comes from the
' text of lblSleepMonth, which the back and forward labels move one month at a time.
Imports Microsoft.VisualBasic.FileIO
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.UltraChart.Resources.Appearance
Imports System.Net.NetworkInformation

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


    Private Sub EnterNewSleepDetails(ByVal SleepType As String)

        Dim NewRow As DataRow

        ' reset the dataset va DB meaning re-update from the DB
        DsSleep1.Clear()
        ' The id=-1 filter fetches no records, so the table starts empty and each daSleep.Update
        ' below inserts only the row added in that pass.
        daSleep.SelectCommand.CommandText = " SELECT ID FROM tblSleep WHERE id=-1"
        daSleep.Fill(DsSleep1)

        ' iterate through selected cells, remove sleep entries from DB and then re-enter them from diary
        For c As Integer = 0 To ugSleep.Selected.Cells.Count - 1

            'delete entry from DB
            If IsNumeric(ugSleep.Selected.Cells(c).Tag) Then
                ' A numeric Tag is the record ID that UpdateSleepGrid stored on a painted cell, so
                ' changing the type of an existing entry deletes the old record and inserts a new
                ' one.
                If OleDbConnection1.State <> ConnectionState.Open Then OleDbConnection1.Open()
                dbcNappy.CommandText = " DELETE FROM tblSleep WHERE ID=" & CLng(ugSleep.Selected.Cells(c).Tag) 'define the command text and add a where term to identify the record
                dbcNappy.ExecuteNonQuery()
                OleDbConnection1.Close()

                ' hour_of_sleep takes the column key, and UpdateSleepGrid reads it back as a cell
                ' index, so each slot column's key must equal its position in the row.
                NewRow = DsSleep1.Tables(0).NewRow()
                ' Only "Sleep" and "Nap" set the type and hour; any other SleepType leaves both
                ' fields unset on the new row.
                Select Case SleepType
                    Case "Sleep"
                        NewRow("type_of_sleep") = "Sleep"
                        NewRow("hour_of_sleep") = ugSleep.Selected.Cells(c).Column.Key
                    Case "Nap"
                        NewRow("type_of_sleep") = "Nap"
                        NewRow("hour_of_sleep") = ugSleep.Selected.Cells(c).Column.Key
                End Select
                ' The date comes from each cell's own row, so every selected
                ' cell is stored under its own day.
                NewRow("sleep_date") = ugSleep.Selected.Cells(c).Row.Cells("sleep_date").Value
                DsSleep1.Tables(0).Rows.Add(NewRow)
                Me.Validate()
                ' EndCurrentEdit commits any pending edit on the bound table before Update sends
                ' it to the database.
                Dim cmNY = BindingContext(DsSleep1, "tblSleep") : cmNY.EndCurrentEdit() ' make sure you are on the correct record
                daSleep.Update(DsSleep1)
                ' AcceptChanges marks the inserted row as unchanged, so the next cell's Update
                ' does not insert it a second time.
                DsSleep1.AcceptChanges()

                ' catch any entires that were left out for some reason
            ElseIf ugSleep.Selected.Cells(c).Value = "" Then
                ' Covers an empty cell with no record behind it: the row is inserted with no
                ' delete first.
                NewRow = DsSleep1.Tables(0).NewRow()
                Select Case SleepType
                    Case "Sleep"
                        NewRow("type_of_sleep") = "Sleep"
                        NewRow("hour_of_sleep") = ugSleep.Selected.Cells(c).Column.Key
                    Case "Nap"
                        NewRow("type_of_sleep") = "Nap"
                        NewRow("hour_of_sleep") = ugSleep.Selected.Cells(c).Column.Key
                End Select
                NewRow("sleep_date") = ugSleep.Selected.Cells(c).Row.Cells("sleep_date").Value
                DsSleep1.Tables(0).Rows.Add(NewRow)
                Me.Validate()
                Dim cmNY = BindingContext(DsSleep1, "tblSleep") : cmNY.EndCurrentEdit() ' make sure you are on the correct record
                daSleep.Update(DsSleep1)
                DsSleep1.AcceptChanges()
            End If
        Next

        ' The grid is reloaded only once, after every selected cell has been written.
        FillSleepGrid()
        UpdateSleepGrid()

    End Sub


    Private Sub UpdateSleepGrid()

        Dim dayDate As Date
        Dim dayDate2 As Date
        Dim SleepDayMonth As Date
        Dim SleepDayCount As Integer
        Dim SleepHour As Integer
        Dim i As Integer
        Dim j As Integer


        Me.Refresh()

        ' The label holds "MMMM yyyy", so adding "1 " gives the first day of the shown month.
        SleepDayMonth = "1 " & lblSleepMonth.Text
        ' The NoOfDays result is joined to the same label text, giving that day number within the
        ' shown month; the query below then adds one day to make an exclusive upper bound.
        dayDate2 = NoOfDays(SleepDayMonth.Year, SleepDayMonth.Month) & lblSleepMonth.Text


        DsSleep1.Clear()
        ' The query fetches every tblSleep record dated from the first of the month up to, but not
        ' including, the day after dayDate2.
        daSleep.SelectCommand.CommandText = " SELECT * " _
                                            & "FROM tblSleep " _
                                            & "WHERE sleep_date >= #" & Format(SleepDayMonth, "Long Date") _
                                            & "# and sleep_date <#" & Format(DateAdd(DateInterval.Day, 1, dayDate2), "Long Date") & "#"
        daSleep.Fill(DsSleep1)

        ' If the month has no records, the grid is left as it is and the active cell and selection
        ' are not reset.
        If DsSleep1.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If

        'clear the grid
        Try
            ' Clearing the Tags drops record IDs left by an earlier paint, so a later delete or
            ' edit cannot act on a record that no longer exists.
            For i = 1 To ugSleep.Rows.Count - 1
                For j = 1 To 48
                    ugSleep.Rows(i).Cells(j).Tag = ""
                Next
            Next
        Catch ex As Exception
            MsgBox(i & " " & j & " " & ugSleep.Rows.Count & " - debug " & ugSleep.DisplayLayout.Bands(0).Columns.Count)
        End Try

        Try

            ' prepare the grid 
            For record As Integer = 0 To DsSleep1.Tables(0).Rows.Count - 1

                ' Each record is placed by its day of month (row) and its stored hour_of_sleep
                ' (cell index).
                dayDate = DsSleep1.Tables(0).Rows(record)("sleep_date")
                SleepDayCount = dayDate.Day
                SleepHour = DsSleep1.Tables(0).Rows(record)("hour_of_sleep")

                If DsSleep1.Tables(0).Rows(record)("type_of_sleep") = "Sleep" Then

                    ' Rows are zero-based, so a record on day 15 is painted in Rows(14).
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Appearance.BackColor = Color.FromArgb(59, 89, 152)
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Appearance.BackColor2 = Color.White
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Appearance.BackGradientStyle = 16
                    ' Storing the ID in the Tag is what lets EnterNewSleepDetails and the delete
                    ' menu find this record again.
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Tag = DsSleep1.Tables(0).Rows(record)("ID")
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Value = "Sleep"
                    ' Writing the same value into ugSleepRight gives its InitializeRow handler
                    ' something to count for the daily totals.
                    ugSleepRight.Rows(SleepDayCount - 1).Cells(SleepHour).Value = "Sleep"
                    ' The transparent fore colour hides the "Sleep"/"Nap" text, so only the colour
                    ' shows; the darker blue marks sleep and the green marks a nap.
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Appearance.ForeColor = Color.Transparent

                Else

                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Appearance.BackColor = Color.FromArgb(59, 151, 121)
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Appearance.BackColor2 = Color.White
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Appearance.BackGradientStyle = 16
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Tag = DsSleep1.Tables(0).Rows(record)("ID")
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Value = "Nap"
                    ugSleepRight.Rows(SleepDayCount - 1).Cells(SleepHour).Value = "Nap"
                    ugSleep.Rows(SleepDayCount - 1).Cells(SleepHour).Appearance.ForeColor = Color.Transparent

                End If
            Next

            ' Moving the active cell to the top-left and clearing the selection means the next
            ' menu action starts with no cells selected.
            ugSleep.ActiveCell = ugSleep.Rows(0).Cells(0)
            ugSleep.Selected.Cells.Clear()

        Catch ax As Exception
            MsgBox(ax.ToString)
        End Try

    End Sub


    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click


        'delete entries on sleep grid from DB and then refresh the grid

        If OleDbConnection1.State <> ConnectionState.Open Then OleDbConnection1.Open()

        ' Only cells whose Tag holds a record ID are deleted; empty cells are ignored. The
        ' connection stays open for all the deletes and closes once.
        For c As Integer = 0 To ugSleep.Selected.Cells.Count - 1
            If IsNumeric(ugSleep.Selected.Cells(c).Tag) Then
                dbcNappy.CommandText = " DELETE FROM tblSleep WHERE ID=" & CLng(ugSleep.Selected.Cells(c).Tag) 'define the command text and add a where term to identify the record
                dbcNappy.ExecuteNonQuery()
            End If
        Next c

        OleDbConnection1.Close()

        FillSleepGrid()
        UpdateSleepGrid()

    End Sub


    Private Sub DaytimeNapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DaytimeNapToolStripMenuItem.Click

        'Nap
        EnterNewSleepDetails("Nap")

        ' EnterNewSleepDetails can end early in UpdateSleepGrid without resetting the selection,
        ' so it is reset here as well.
        ugSleep.ActiveCell = ugSleep.Rows(0).Cells(0)
        ugSleep.Selected.Cells.Clear()

    End Sub

    Private Sub uccSleep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Totals one day's row from the values that UpdateSleepGrid writes into ugSleepRight.
    ''' </summary>
    Private Sub ugSleepRight_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugSleepRight.InitializeRow

        Dim iSleep As Integer = 0
        Dim iNap As Integer = 0
        ' Cells 1 to 48 are the time slots, and each one counts as half an hour in the totals
        ' below.
        For i As Integer = 1 To 48
            If e.Row.Cells(i).Value = "Sleep" Then iSleep += 1
            If e.Row.Cells(i).Value = "Nap" Then iNap += 1
        Next

        ' find the time asleep here
        If iSleep <> 0 Then
            ' An odd count ends in a half hour: 5 Sleep cells give (5-1)/2 = 2, shown as "2½
            ' hours".
            If iSleep Mod 2 = 0 Then
                e.Row.Cells("asleep").Value = iSleep / 2 & " hours"
            Else
                e.Row.Cells("asleep").Value = (iSleep - 1) / 2 & "½ hours"
            End If
        End If

        ' find the time napping here
        If iNap <> 0 Then
            If iNap Mod 2 = 0 Then
                e.Row.Cells("nap").Value = (iNap) / 2 & " hours"
            Else
                e.Row.Cells("nap").Value = (iNap - 1) / 2 & "½ hours"
            End If
        End If

        ' find the time awake here
        If iNap + iSleep <> 0 Then
            ' Awake is 24 hours minus sleep and nap together; for a combined 5 cells, 24 - (4/2) -
            ' 1 = 21 gives "21½ hours", and for 6 cells, 24 - 3 = 21 gives "21 hours".
            If (iNap + iSleep) Mod 2 = 0 Then
                e.Row.Cells("awake").Value = 24 - ((iSleep + iNap)) / 2 & " hours"
            Else
                e.Row.Cells("awake").Value = 24 - ((iSleep + iNap - 1) / 2) - 1 & "½ hours"
            End If

        End If

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Clears the selection so no cells stay marked for the sleep menu actions.
        ugSleep.Selected.Cells.Clear()
    End Sub

    Private Sub Panel13_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel13.Paint

    End Sub

    Private Sub lblSleepBackMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSleepBackMonth.Click
        Dim Dt As Date

        ' Parsing "1 " plus the label gives the first of the shown month; DateAdd then moves back
        ' one month, so a January label becomes December of the year before.
        Dt = "1 " & lblSleepMonth.Text
        Dt = DateAdd(DateInterval.Month, -1, Dt)
        lblSleepMonth.Text = Format(Dt, "MMMM yyyy")

        ' Reloading with FillSleepGrid and then UpdateSleepGrid shows the new month's records.
        FillSleepGrid()
        UpdateSleepGrid()

    End Sub

    Private Sub lblSleepForwardMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSleepForwardMonth.Click

        Dim Dt As Date
        ' Same as the back label but moves one month forward, so a December label rolls over to
        ' January of the next year.
        Dt = "1 " & lblSleepMonth.Text
        Dt = DateAdd(DateInterval.Month, 1, Dt)
        lblSleepMonth.Text = Format(Dt, "MMMM yyyy")

        FillSleepGrid()
        UpdateSleepGrid()

    End Sub

    Private Sub lblNappyMonthBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNappyMonthBack.Click

        Dim Dt As Date

        ' Same month stepping as the sleep labels, applied to the nappy month label, followed by a
        ' reload of the nappy grid.
        Dt = "1 " & lblNappyMonth.Text
        Dt = DateAdd(DateInterval.Month, -1, Dt)
        lblNappyMonth.Text = Format(Dt, "MMMM yyyy")

        FillNappyGrid()
        UpdateNappyGrid()


    End Sub

    Private Sub lblNappyMonthForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNappyMonthForward.Click
        Dim Dt As Date

        ' Moves the nappy month forward by one and reloads the nappy grid the same way.
        Dt = "1 " & lblNappyMonth.Text
        Dt = DateAdd(DateInterval.Month, 1, Dt)
        lblNappyMonth.Text = Format(Dt, "MMMM yyyy")

        FillNappyGrid()
        UpdateNappyGrid()

    End Sub

    Private Sub btnFullCharts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFullCharts.Click
        ' Opens the growth charts as a modal dialog, so the main form waits until it closes.
        Dim myNewForm As New frmGrowthCharts
        myNewForm.ShowDialog()
    End Sub

    Private Sub lblPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPeriod.Click
        ' Each chart label selects a tab by key and then calls UpdateFeedDataAndCharts to refresh
        ' the feed data for it.
        utFeedCharts.SelectedTab = utFeedCharts.Tabs("Instance")
        UpdateFeedDataAndCharts()
    End Sub

    Private Sub lblDailyCharts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDailyCharts.Click
        utFeedCharts.SelectedTab = utFeedCharts.Tabs("Day")
        UpdateFeedDataAndCharts()
    End Sub

    Private Sub ucFrontChart_SelectionChangeCommitted1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucFrontChart.SelectionChangeCommitted
        ' A change in either the chart choice or the period combo reloads the measure data through
        ' GetMeasureData.
        GetMeasureData()
    End Sub

    Private Sub ucePeriod_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucePeriod.SelectionChangeCommitted
        GetMeasureData()
    End Sub

    Private Sub lblInstanceCharts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInstanceCharts.Click
        utFeedCharts.SelectedTab = utFeedCharts.Tabs("Charts")
        UpdateFeedDataAndCharts()
    End Sub

    Private Sub lblAccumulativeCharts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAccumulativeCharts.Click
        utFeedCharts.SelectedTab = utFeedCharts.Tabs("Accumulated")
        UpdateFeedDataAndCharts()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Switches the main tab control to the internet page, sets the title, then points the web
        ' browser at the home page.
        UltraTabControl1.Tabs("internet").Selected = True
        lblTitle.Text = "Northwind Home Page"
        WebBrowser1.Url = New System.Uri("http://www.northwind.example")
    End Sub

    Private Sub UltraButton17_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton17.Click
        Dim myNewForm As New frmSummary
        myNewForm.ShowDialog()
    End Sub

    Private Sub UltraButton18_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton18.Click
        Dim myNewForm As New frmCalendar
        myNewForm.ShowDialog()
    End Sub


#Region "Diary"

    Private Sub UltraButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton7.Click

        ' The guards stop the delete when the diary grid is empty or has no active row.
        If ugDiary.Rows.Count = 0 Then Exit Sub
        If ugDiary.ActiveRow Is Nothing Then Exit Sub
        If IsDBNull(ugDiary.ActiveRow) Then Exit Sub
        ' Deleting through the grid only marks the bound row; the Update below sends the delete to
        ' tblDaily.
        ugDiary.ActiveRow.Delete()

        Try
            Me.Validate()
            Dim cmNY3 = BindingContext(DsDiary1, "tblDaily") : cmNY3.EndCurrentEdit() ' make sure you are on the correct record
            daDiary.Update(DsDiary1.Tables("tblDaily"))
            ' AcceptChanges clears the deleted row from the dataset after Update has written it.
            DsDiary1.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
#End Region

    ' Internet Web Page

    Private Sub UltraButton8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton8.Click
        ' Same navigation as the picture box, but with a different title.
        UltraTabControl1.Tabs("internet").Selected = True
        lblTitle.Text = "Internet Resources"
        WebBrowser1.Url = New System.Uri("http://www.northwind.example")
    End Sub

    Private Sub utFeedCharts_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utFeedCharts.SelectedTabChanged

        Try

            ' The feed data is refreshed only while the main tab control shows the "feed" tab; any
            ' exception, such as when no main tab is selected, is ignored.
            If UltraTabControl1.SelectedTab.Key = "feed" Then
                UpdateFeedDataAndCharts()
            End If

        Catch ex As Exception

        End Try

    End Sub
End Class
