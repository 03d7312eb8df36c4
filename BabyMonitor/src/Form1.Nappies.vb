' Drives the nappy and sleep tabs of the main form. The nappy month grid has one row per day: a
' date column keyed "Hour", then one cell per hour. UpdateNappyGrid reads the month's tblNappy
' records, colours each record's cell and stores the record ID in the cell's Tag. Left-clicking an
' hour cell opens a menu whose items build a timestamp from the row's date and the column key. If
' the cell's Tag holds a number, they update or delete that record by ID through dbcNappy;
' otherwise they insert a row through daNappy. After each change the views are rebuilt through
' FillNappyGrid, UpdateNappyGrid and GetNappyDetails, while the sleep part lays out a day-per-row
' chart and turns selected half-hour columns into start and end times.
Option Strict Off
Option Explicit On

Imports Infragistics.Win.UltraWinToolTip
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb
Imports Infragistics.Win.Misc

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

#Region "Nappy"
    ''' <summary>
    ''' Paints the newly active cell with the colour captured in clColor by BeforeCellActivate, so
    ''' the active-cell highlight does not hide a coloured entry. Any other value, including the
    ''' green of wet-and-dirty cells, is reset to an empty string and gets a white background with
    ''' black text.
    ''' </summary>
    Private Sub ugNappyMonth_AfterCellActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugNappyMonth.AfterCellActivate

        If clColor = "Brown" Then
            ugNappyMonth.DisplayLayout.Override.ActiveCellAppearance.BackColor = System.Drawing.Color.Brown
        ElseIf clColor = "Orange" Then
            ugNappyMonth.DisplayLayout.Override.ActiveCellAppearance.BackColor = System.Drawing.Color.Orange
        ElseIf clColor = "Blue" Then
            ugNappyMonth.DisplayLayout.Override.ActiveCellAppearance.BackColor = System.Drawing.Color.Blue
        Else
            clColor = ""
            ugNappyMonth.DisplayLayout.Override.ActiveCellAppearance.BackColor = System.Drawing.Color.White
            ugNappyMonth.DisplayLayout.Override.ActiveCellAppearance.ForeColor = System.Drawing.Color.Black

        End If
    End Sub

    ''' <summary>
    ''' Runs before the cell becomes active and records its background as one of three colour names
    ''' in the form-level clColor, which AfterCellActivate reads next; any other colour leaves it
    ''' empty.
    ''' </summary>
    Private Sub ugNappyMonth_BeforeCellActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CancelableCellEventArgs) Handles ugNappyMonth.BeforeCellActivate
        If e.Cell.Appearance.BackColor = System.Drawing.Color.Brown Then
            clColor = "Brown"
        End If
        If e.Cell.Appearance.BackColor = System.Drawing.Color.Blue Then
            clColor = "Blue"
        End If
        If e.Cell.Appearance.BackColor = System.Drawing.Color.Orange Then
            clColor = "Orange"
        End If
        If e.Cell.Appearance.BackColor <> System.Drawing.Color.Orange And e.Cell.Appearance.BackColor <> System.Drawing.Color.Blue And e.Cell.Appearance.BackColor <> System.Drawing.Color.Brown Then
            clColor = ""
        End If

    End Sub

    ''' <summary>
    ''' Unselects the row being activated so a click marks only a cell, not the whole day row.
    ''' </summary>
    Private Sub ugNappyMonth_BeforeRowActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles ugNappyMonth.BeforeRowActivate
        e.Row.Selected = False
    End Sub

    Private Sub ugNappyMonth_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugNappyMonth.InitializeRow
        ' The "Hour" cell holds the day's date as dd/MM/yyyy text, so comparing it with today's
        ' date in the same format picks out today's row.
        If e.Row.Cells("Hour").Value = Format(Now, "dd/MM/yyyy") Then
            e.Row.Appearance.BackColor = System.Drawing.Color.Lavender
        End If
        ' The date column is styled the same way on every row, whatever day it is.
        e.Row.Cells("Hour").Appearance.BackColor = Color.Lavender
        e.Row.Cells("Hour").Appearance.ForeColor = Color.FromArgb(64, 64, 64)
        e.Row.Cells("Hour").Appearance.TextHAlign = HAlign.Center
    End Sub


    Private Sub ugNappyMonth_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ugNappyMonth.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' If no cell is active, reading ActiveCell.Column throws, and the empty Catch makes
            ' the click do nothing.
            Try
                ' Only hour columns have numeric keys; the date column's key "Hour" is not
                ' numeric, so clicking it opens no menu.
                If IsNumeric(ugNappyMonth.ActiveCell.Column.Key) Then
                    Me.ContextMenuStrip1.Show(Me.ugNappyMonth, Me.ugNappyMonth.PointToClient(Windows.Forms.Cursor.Position))
                End If

            Catch ex As Exception

            End Try
        End If
    End Sub


    Private Sub WetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WetToolStripMenuItem.Click
        Dim varTime As String
        Dim varTime2 As String

        ' Pads the hour key to two digits and adds fixed minutes and seconds: for key 7 the time
        ' part is 07:02:00, placed after the row's dd/MM/yyyy date.
        If ugNappyMonth.ActiveCell.Column.Key.Length = 1 Then
            varTime2 = "0" & ugNappyMonth.ActiveCell.Column.Key
        Else
            varTime2 = ugNappyMonth.ActiveCell.Column.Key
        End If
        varTime = ugNappyMonth.ActiveRow.Cells("Hour").Value & " " & varTime2 & ":02:00"

        ' A numeric Tag is the record ID stored by UpdateNappyGrid, so the hour already has an
        ' entry and it is overwritten; an empty Tag passes -1 so a new record is inserted.
        If IsNumeric(ugNappyMonth.ActiveCell.Tag) Then
            EnterNewNappyDetails("Wet", varTime, ugNappyMonth.ActiveCell.Tag)
        Else
            EnterNewNappyDetails("Wet", varTime, -1)
        End If

        GetNappyDetails()
        ugNappy.Selected.Cells.Clear()
    End Sub

    ''' <summary>
    ''' Saves a nappy entry. The value -1 in isNewEntry inserts a new tblNappy row through the
    ''' daNappy adapter; any other value runs an UPDATE by ID through dbcNappy.
    ''' </summary>
    Private Sub EnterNewNappyDetails(ByVal NappyType As String, ByVal NappyTime As String, ByVal isNewEntry As Integer)

        If isNewEntry = -1 Then
            DsNappy1.Clear()

            ' The filter matches no record, so the fill leaves DsNappy1's table empty and the
            ' later Update sends only the added row, as an insert.
            daNappy.SelectCommand.CommandText = " SELECT ID FROM tblNappy WHERE id=-1"
            daNappy.Fill(DsNappy1)

            Dim drNewRow As DataRow

            'Add a new row
            drNewRow = DsNappy1.Tables(0).NewRow

            ' Wet and Dirty are stored as the text Yes or No, which UpdateNappyGrid later compares
            ' against to pick a colour.
            Select Case NappyType
                Case "Wet"
                    drNewRow("Wet") = "Yes"
                    drNewRow("Dirty") = "No"
                Case "Dirty"
                    drNewRow("Dirty") = "Yes"
                    drNewRow("Wet") = "No"
                Case "Wet and Dirty"
                    drNewRow("Wet") = "Yes"
                    drNewRow("Dirty") = "Yes"
            End Select
            drNewRow("nappy_time") = NappyTime

            DsNappy1.Tables(0).Rows.Add(drNewRow)

            Dim bmSub As System.Windows.Forms.BindingManagerBase
            ' Validate and EndCurrentEdit commit any pending edit bound to DsNappy1 before Update
            ' writes the table.
            Validate()

            bmSub = Me.BindingContext(DsNappy1, "tblNappy")
            bmSub.EndCurrentEdit()

            daNappy.Update(DsNappy1)
            ' AcceptChanges marks the new row unchanged, so a later Update on the same dataset
            ' does not insert it again.
            DsNappy1.AcceptChanges()

            UpdateNappyGrid()
        Else
            ' The ID bound to the ? placeholder is read from the active cell's Tag, the same value
            ' the menu handlers pass in isNewEntry; OleDb fills the placeholder by position from
            ' the single parameter.
            dbcNappy.CommandText = " UPDATE tblNappy "
            Select Case NappyType
                Case "Wet"
                    dbcNappy.CommandText = dbcNappy.CommandText & " SET wet='Yes',dirty='No'"
                Case "Dirty"
                    dbcNappy.CommandText = dbcNappy.CommandText & " SET wet='No',dirty='Yes'"
                Case "Wet and Dirty"
                    dbcNappy.CommandText = dbcNappy.CommandText & " SET wet='Yes',dirty='Yes'"
            End Select
            dbcNappy.CommandText = dbcNappy.CommandText & " WHERE ID =?"
            dbcNappy.Parameters.Clear()
            dbcNappy.Parameters.AddWithValue("ID", ugNappyMonth.ActiveCell.Tag)
            ' The connection is opened only when needed and closed straight after the command, so
            ' it stays closed between actions.
            If OleDbConnection1.State <> ConnectionState.Open Then
                OleDbConnection1.Open()
            End If
            dbcNappy.ExecuteNonQuery()
            dbcNappy.Parameters.Clear()
            OleDbConnection1.Close()
            FillNappyGrid()
            UpdateNappyGrid()
            GetNappyDetails()
            ' After the views are rebuilt, activation moves to the first cell of the first row,
            ' which is the date column.
            ugNappyMonth.ActiveCell = ugNappyMonth.Rows(0).Cells(0)


        End If


    End Sub

    ''' <summary>
    ''' Repaints the month grid from tblNappy: it blanks earlier text and tags, loads the records
    ''' for the month named in lblNappyMonth, and colours the cell for each record's day and hour.
    ''' </summary>
    Private Sub UpdateNappyGrid()
        ugNappyMonth.ActiveCell = ugNappyMonth.Rows(0).Cells(0)
        ugNappyMonth.Selected.Cells.Clear()

        ugNappyMonth.ActiveCell.Appearance.BackColor = System.Drawing.Color.Lavender
        Dim varTmpRow As Integer
        Dim varTmpCol As Integer
        Dim varDay As Integer
        Dim varHour As Integer
        Dim varDate As Date
        Dim varDate2 As Date

        ' Blanks the text and Tag of cells 1 to 23 on each row after the first; this loop leaves
        ' background colours as they are.
        For varTmpRow = 1 To ugNappyMonth.Rows.Count - 1
            varTmpCol = 1
            Do While varTmpCol <= 23
                ugNappyMonth.Rows(varTmpRow).Cells(varTmpCol).Tag = ""
                ugNappyMonth.Rows(varTmpRow).Cells(varTmpCol).Value = ""
                varTmpCol = varTmpCol + 1
            Loop
        Next

        ' The label holds month and year text. Prefixing "1 " parses as the first day of that
        ' month, and prefixing the day count from NoOfDays gives its last day.
        varDate = ("1 " & lblNappyMonth.Text)
        varDate2 = NoOfDays(varDate.Year, varDate.Month) & lblNappyMonth.Text

        DsNappy1.Clear()
        ' The upper bound is the day after the last day, compared with a strict <, so records at
        ' any time on the last day are included; # delimits the date literals in the SQL text.
        daNappy.SelectCommand.CommandText = " SELECT ID,nappy_time,wet,dirty FROM tblNappy WHERE nappy_time >= #" & Format(varDate, "Long Date") & "# and nappy_time<#" & Format(DateAdd(DateInterval.Day, 1, varDate2), "Long Date") & "#"
        daNappy.Fill(DsNappy1)

        For varTmpRow = 0 To DsNappy1.Tables(0).Rows.Count - 1
            ' Each record maps to row day-1 and cell hour+1, since cell 0 is the date column: a
            ' record at 14:02 on the 5th lands in Rows(4).Cells(15).
            varDate2 = CDate(DsNappy1.Tables(0).Rows(varTmpRow).Item("nappy_time"))
            varDay = varDate2.Day
            varHour = varDate2.Hour
            ' Yes in both fields gives green and Wet Yes alone gives blue; every other combination
            ' falls to brown, and each colour fades to white.
            If DsNappy1.Tables(0).Rows(varTmpRow).Item("wet") = "Yes" And DsNappy1.Tables(0).Rows(varTmpRow).Item("dirty") = "Yes" Then
                'Wet and dirty
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackColor = System.Drawing.Color.FromArgb(59, 151, 121)  'Green
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackColor2 = System.Drawing.Color.White
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
                ' The record ID kept in Tag is what the menu handlers test with IsNumeric to
                ' choose between update and insert, and what Delete removes.
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Tag = DsNappy1.Tables(0).Rows(varTmpRow).Item("ID")
            ElseIf DsNappy1.Tables(0).Rows(varTmpRow).Item("wet") = "Yes" Then
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackColor = System.Drawing.Color.Blue
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackColor2 = System.Drawing.Color.White
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Tag = DsNappy1.Tables(0).Rows(varTmpRow).Item("ID")
            Else

                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackColor = System.Drawing.Color.Brown
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackColor2 = System.Drawing.Color.White
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
                ugNappyMonth.Rows(varDay - 1).Cells(varHour + 1).Tag = DsNappy1.Tables(0).Rows(varTmpRow).Item("ID")
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same flow as the Wet item, with Dirty as the type.
    ''' </summary>
    Private Sub DirtyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirtyToolStripMenuItem.Click
        Dim varTime As String
        Dim varTime2 As String

        If ugNappyMonth.ActiveCell.Column.Key.Length = 1 Then
            varTime2 = "0" & ugNappyMonth.ActiveCell.Column.Key
        Else
            varTime2 = ugNappyMonth.ActiveCell.Column.Key
        End If

        varTime = ugNappyMonth.ActiveRow.Cells("Hour").Value & " " & varTime2 & ":02:00"
        If IsNumeric(ugNappyMonth.ActiveCell.Tag) Then
            EnterNewNappyDetails("Dirty", varTime, ugNappyMonth.ActiveCell.Tag)
        Else
            EnterNewNappyDetails("Dirty", varTime, -1)
        End If

        GetNappyDetails()
        ugNappy.Selected.Cells.Clear()
    End Sub

    ''' <summary>
    ''' Same flow as the Wet item, marking the hour as both wet and dirty.
    ''' </summary>
    Private Sub BothToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothToolStripMenuItem.Click
        Dim varTime As String
        Dim varTime2 As String
        If ugNappyMonth.ActiveCell.Column.Key.Length = 1 Then
            varTime2 = "0" & ugNappyMonth.ActiveCell.Column.Key
        Else
            varTime2 = ugNappyMonth.ActiveCell.Column.Key
        End If
        varTime = ugNappyMonth.ActiveRow.Cells("Hour").Value & " " & varTime2 & ":02:00"
        If IsNumeric(ugNappyMonth.ActiveCell.Tag) Then
            EnterNewNappyDetails("Wet and Dirty", varTime, ugNappyMonth.ActiveCell.Tag)
        Else
            EnterNewNappyDetails("Wet and Dirty", varTime, -1)
        End If

        GetNappyDetails()

    End Sub

    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click

        ' An empty Tag means no record at this hour, so there is nothing to delete.
        If Not IsNumeric(ugNappyMonth.ActiveCell.Tag) Then
            Exit Sub
        End If

        dbcNappy.CommandText = " DELETE FROM tblNappy WHERE ID=?"
        dbcNappy.Parameters.Clear()
        dbcNappy.Parameters.AddWithValue("ID", ugNappyMonth.ActiveCell.Tag)
        If OleDbConnection1.State <> ConnectionState.Open Then
            OleDbConnection1.Open()
        End If
        dbcNappy.ExecuteNonQuery()
        dbcNappy.Parameters.Clear()
        OleDbConnection1.Close()
        FillNappyGrid()
        UpdateNappyGrid()
        GetNappyDetails()
    End Sub

#End Region

    ''' <summary>
    ''' Opens the entry dialog with -1, the same marker EnterNewNappyDetails uses for a new record,
    ''' and rebuilds the nappy views after the modal dialog closes.
    ''' </summary>
    Private Sub btnNewNappy_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewNappy.Click
        Dim frmDisplay As New frmNappy

        frmDisplay.NewEntry = -1
        frmDisplay.ShowDialog()
        FillNappyGrid()
        GetNappyDetails()
        UpdateNappyGrid()

    End Sub

    Private Sub btnEditNappy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditNappy.Click
        ' Needs an active list row with a numeric ID, which is handed to the dialog as NewEntry.
        If ugNappy.ActiveRow Is Nothing OrElse Not IsNumeric(ugNappy.ActiveRow.Cells("ID").Value) Then Exit Sub


        Dim frmDisplay As New frmNappy
        frmDisplay.NewEntry = ugNappy.ActiveRow.Cells("ID").Value
        frmDisplay.ShowDialog()
        FillNappyGrid()
        GetNappyDetails()
        UpdateNappyGrid()

    End Sub

    Private Sub btnNappyDelete_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNappyDelete.Click
        ' Make sure that there is a last row before attempting to delete
        ' the last row.
        If ugNappy.Rows.Count = 0 Then Exit Sub

        ' If there is an active row, delete the active row. This will
        ' cause the active row to take the place of the deleted row in
        ' the grid
        If ugNappy.ActiveRow IsNot Nothing AndAlso Not IsDBNull(ugNappy.ActiveRow) Then
            ' Marks the row as deleted in DsNappy2. The change only reaches the database through
            ' daNappy.Update below.
            ugNappy.ActiveRow.Delete()
        Else
            ' If there is not an active row, Infagistic throws an error
            Exit Sub
        End If
        ' Commits pending edits on DsNappy1, then writes the row deletion from DsNappy2's tblNappy
        ' table; any failure is shown in a message box with the full exception text.
        Try
            Me.Validate()
            Dim bmSub As System.Windows.Forms.BindingManagerBase
            bmSub = Me.BindingContext(DsNappy1, "tblNappy")
            bmSub.EndCurrentEdit()

            daNappy.Update(DsNappy2.Tables("tblNappy"))

            DsNappy1.AcceptChanges()
            FillNappyGrid()
            GetNappyDetails()
            UpdateNappyGrid()

        Catch ex As Exception

            MsgBox(ex.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' Reloads the nappy list whenever either range dropdown closes.
    ''' </summary>
    Private Sub uccNappyFrom_AfterCloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles uccNappyFrom.AfterCloseUp
        GetNappyDetails()
    End Sub

    Private Sub uccNappyTo_AfterCloseUp1(ByVal sender As Object, ByVal e As System.EventArgs) Handles uccNappyTo.AfterCloseUp
        GetNappyDetails()
    End Sub

    ''' <summary>
    ''' Double-clicking a list row opens it in the dialog, the same way as the Edit button.
    ''' </summary>
    Private Sub ugNappy_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles ugNappy.DoubleClickRow
        If Not IsNumeric(ugNappy.ActiveRow.Cells("ID").Value) Then Exit Sub


        Dim frmDisplay As New frmNappy
        frmDisplay.NewEntry = ugNappy.ActiveRow.Cells("ID").Value
        frmDisplay.ShowDialog()
        FillNappyGrid()
        GetNappyDetails()
        UpdateNappyGrid()
    End Sub


#Region " Sleep "
    ''' <summary>
    ''' Builds one DsSleepChart1 row per day of the month in lblSleepMonth, with sleep_date as
    ''' dd/MM/yyyy text. It then sizes ugSleep and its companion grids to fit: width is the sum of
    ''' column widths and height the sum of row heights, each less a fixed offset.
    ''' </summary>
    Private Sub FillSleepGrid()
        Dim newRow As DataRow
        Dim tmpNoDays As Integer
        Dim varDate As Date
        Dim i As Integer
        Dim varTotalWidth As Integer

        varDate = "1 " & lblSleepMonth.Text
        tmpNoDays = NoOfDays(varDate.Year, varDate.Month)

        DsSleepChart1.Clear()
        ' For a 30-day month, i runs from 0 to 29, giving the dates of day 1 through day 30.
        For i = 0 To tmpNoDays - 1
            ' Add a new row
            newRow = DsSleepChart1.Tables(0).NewRow
            newRow("sleep_date") = Format(DateAdd(DateInterval.Day, i, varDate), "dd/MM/yyyy")
            DsSleepChart1.Tables(0).Rows.Add(newRow)
        Next

        'Set the width of the grid
        For i = 0 To ugSleep.DisplayLayout.Bands(0).Columns.Count - 1
            varTotalWidth = varTotalWidth + ugSleep.DisplayLayout.Bands(0).Columns(i).Width
        Next

        ugSleep.Width = varTotalWidth - 12

        'Set the height of the left, middle and right grid(Total width of rows)
        varTotalWidth = 0
        For i = 0 To ugSleep.Rows.Count - 1
            varTotalWidth = varTotalWidth + ugSleep.Rows(i).Height
        Next
        ugSleep.Height = varTotalWidth - 7
        ' The left and right grids get the same height as ugSleep, so all three grids stand
        ' equally tall.
        ugsleepLeft.Height = varTotalWidth - 7
        ugSleepRight.Height = varTotalWidth - 7

        ugsleepLeft.DisplayLayout.Scrollbars = Scrollbars.None

        'Set the location
        ugSleepFooter.Location = New System.Drawing.Point(ugsleepLeft.Location.X, ugSleep.Location.Y + ugSleep.Height)

        'Set the widths
        ugSleepFooter.Width = ugSleep.Width

    End Sub

    Private Sub ugSleep_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugSleep.AfterRowActivate

    End Sub
    ''' <summary>
    ''' Shows the chosen span as "date start - end" in lblSleepTimePeriod and as a tooltip. The
    ''' start comes from the first selected cell's key and the end from the last selected cell's
    ''' key.
    ''' </summary>
    Private Sub ugSleep_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ugSleep.AfterSelectChange
        ' An empty selection makes Cells(0) throw, and the empty Catch leaves the label unchanged.
        Try
            If IsNumeric(ugSleep.Selected.Cells(0).Column.Key) Then

                lblSleepTimePeriod.Text = ugSleep.ActiveRow.Cells("sleep_date").Value & " "
                lblSleepTimePeriod.Text = lblSleepTimePeriod.Text & ConvertToTime(CInt(ugSleep.Selected.Cells(0).Column.Key), "Start")
                lblSleepTimePeriod.Text = lblSleepTimePeriod.Text & " - "
                ' A last column index above 48 is capped at slot 48, whose end time is shown as
                ' 00:00.
                If ugSleep.Selected.Cells(ugSleep.Selected.Cells.Count - 1).Column.Index > 48 Then
                    lblSleepTimePeriod.Text = lblSleepTimePeriod.Text & ConvertToTime(48, "End")
                Else
                    lblSleepTimePeriod.Text = lblSleepTimePeriod.Text & ConvertToTime(CInt(ugSleep.Selected.Cells(ugSleep.Selected.Cells.Count - 1).Column.Key), "End")
                End If


                ToolTip1.SetToolTip(ugSleep, lblSleepTimePeriod.Text)
            Else
                ugSleep.DisplayLayout.Override.ActiveCellAppearance.BackColor = Color.Lavender
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ugSleep_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugSleep.InitializeRow
        ' Today's row is found by matching the dd/MM/yyyy date text, as in the nappy grid.
        If e.Row.Cells("sleep_date").Value = Format(Now, "dd/MM/yyyy") Then
            e.Row.Appearance.BackColor = System.Drawing.Color.Lavender
        End If
    End Sub


    Private Sub ugSleep_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ugSleep.MouseDown
    End Sub

    ''' <summary>
    ''' Releasing the left button over a selection in the slot columns opens the sleep menu at the
    ''' cursor; releasing the right button clears the selection.
    ''' </summary>
    Private Sub ugSleep_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ugSleep.MouseUp
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Try
                    If IsNumeric(ugSleep.Selected.Cells(0).Column.Key) Then
                        Me.ContextMenuStrip2.Show(Me.ugSleep, Me.ugSleep.PointToClient(Windows.Forms.Cursor.Position))
                    End If

                Catch ex As Exception

                End Try
            End If
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ugSleep.Selected.Cells.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns a half-hour slot key into clock text. Slot k covers from (k-1)*30 to k*30 minutes
    ''' after midnight, and varStartOrEnd chooses which edge is returned.
    ''' </summary>
    Private Function ConvertToTime(ByVal myKey As Integer, ByVal varStartOrEnd As String) As String

        If varStartOrEnd = "End" Then
            ' End edge: key 16 gives 8:00 and key 17 gives 8:30.
            If myKey Mod 2 = 0 Then 'Even number
                ConvertToTime = (myKey / 2) & ":00"
            Else
                ConvertToTime = ((myKey - 1) / 2) & ":30"
            End If
        Else
            ' Start edge: key 16 gives 7:30 and key 17 gives 8:00, half an hour before the
            ' matching end.
            If myKey Mod 2 = 0 Then 'Even number
                ConvertToTime = ((myKey / 2) - 1) & ":30"
            Else
                ConvertToTime = ((myKey - 1) / 2) & ":00"
            End If
        End If

        ' Single-digit hours are padded, so 8:30 becomes 08:30, while 10:30 is already five
        ' characters.
        If ConvertToTime.Length = 4 Then
            ConvertToTime = "0" & ConvertToTime
        End If
        ' The end of slot 48 is midnight and is shown as 00:00.
        If ConvertToTime = "24:00" Then
            ConvertToTime = "00:00"
        End If

    End Function

    ''' <summary>
    ''' Saves the selection as a sleep entry, then moves activation to the first cell and clears the
    ''' selection.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        EnterNewSleepDetails("Sleep")
        ugSleep.ActiveCell = ugSleep.Rows(0).Cells(0)
        ugSleep.Selected.Cells.Clear()
    End Sub

#End Region

End Class
