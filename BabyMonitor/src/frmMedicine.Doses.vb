' Shows two weeks of doses for the medicine selected in ugMedicine as a grid with one row per day
' and 48 half-hour slot columns. UpdateApplicationGrid loads the records, colours each slot by
' dose type and stores the record ID in the cell Tag. The context-menu handlers use those tags and
' then rebuild the grid. The summary grid ugApplicationRight counts the coloured cells in the
' matching row to show daily totals, so cell colour is the state the two grids share. The
' remaining handlers delete medicines and open or delete medical records, reloading their data
' afterwards.
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing
Partial Public Class frmMedicine
    Inherits System.Windows.Forms.Form

    Private Sub UpdateApplicationGrid()
        'Application Grid

        Dim intJ, intI, intR As Integer
        Dim dtmDate As DateTime

        ' Blanks the tag and value of every slot column in every row so that no record ID from an
        ' earlier load stays in a cell that DeleteEntry could act on.
        For intR = 0 To ugApplication.Rows.Count - 1
            For intJ = 1 To 48
                ugApplication.Rows(intR).Cells(intJ).Tag = ""
                ugApplication.Rows(intR).Cells(intJ).Value = ""

            Next
        Next

        'Set the Tag of the non selected cells to ""

        Dim dtmSelectedTime As DateTime = lblSleepMonth.Text
        ' The end date is 13 days after the start and goes through a long-date string, which drops
        ' the time of day. The query bound then adds one more day, so a start of 1 Mar gives an
        ' end of 14 Mar and records before 15 Mar, which is 14 days in all.
        Dim dtmEndDate As DateTime = Format(DateAdd(DateInterval.Day, 13, dtmSelectedTime), "Long Date")

        DsApplication1.Clear()

        ' OleDb binds the ? placeholders by position, so the Add calls below must stay in the same
        ' order as the placeholders.
        daApplication.SelectCommand.CommandText = "SELECT ID,time_applied,application_type " & _
        "FROM tblMedicineApplication WHERE time_applied >= ? and time_applied<? and medicine_id=?"
        daApplication.SelectCommand.Parameters.Clear()
        daApplication.SelectCommand.Parameters.Add("time_from", System.Data.OleDb.OleDbType.Date).Value = dtmSelectedTime.Date
        daApplication.SelectCommand.Parameters.Add("time_to", System.Data.OleDb.OleDbType.Date).Value = DateAdd(DateInterval.Day, 1, dtmEndDate)
        ' Needs an active medicine row; without one, this line throws.
        daApplication.SelectCommand.Parameters.AddWithValue("medicine_id", ugMedicine.ActiveRow.Cells("ID").Value)

        daApplication.Fill(DsApplication1)
        daApplication.SelectCommand.Parameters.Clear()

        'Fills the DataGrid in the form
        Dim intX As Integer

        For intI = 0 To DsApplication1.Tables(0).Rows.Count - 1

            dtmDate = DsApplication1.Tables(0).Rows(intI).Item("time_applied")
            intR = dtmDate.Day
            intJ = dtmDate.Hour
            intX = dtmDate.Minute
            ' Maps the time to a half-hour slot column: minutes below 30 give hour*2+1, otherwise
            ' hour*2+2. For example, 00:10 gives 1, 14:45 gives 30 and 23:59 gives 48.
            If intX >= 30 Then
                intJ = (intJ * 2) + 2
            Else
                intJ = (intJ * 2) + 1
            End If
            ' The row is the number of days from the selected start, so with a start at midnight
            ' on 1 Mar, a dose at 08:00 on 3 Mar lands in row 2. Types other than One, Half or
            ' Planned leave the cell unmarked.
            If DsApplication1.Tables(0).Rows(intI).Item("application_type") = "One" Then
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackColor = Color.FromArgb(59, 151, 121)

                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackColor2 = Color.White
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackGradientStyle = 16
                ' The record ID kept in the Tag is what DeleteEntryToolStripMenuItem_Click deletes
                ' by.
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Tag = DsApplication1.Tables(0).Rows(intI).Item("ID")
            End If

            If DsApplication1.Tables(0).Rows(intI).Item("application_type") = "Half" Then
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackColor = Color.FromArgb(59, 89, 152)

                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackColor2 = Color.White
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackGradientStyle = 16
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Tag = DsApplication1.Tables(0).Rows(intI).Item("ID")
            End If

            If DsApplication1.Tables(0).Rows(intI).Item("application_type") = "Planned" Then
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackColor = Color.FromArgb(255, 128, 0)

                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackColor2 = Color.White
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Appearance.BackGradientStyle = 16
                ugApplication.Rows(DateDiff(DateInterval.Day, dtmSelectedTime, dtmDate)).Cells(intJ).Tag = DsApplication1.Tables(0).Rows(intI).Item("ID")

            End If

        Next

        ' Refreshes the summary grid's rows after the colouring, because its InitializeRow handler
        ' works out the totals from these colours.
        ugApplicationRight.Rows.Refresh(1)
    End Sub

    Private Sub ugApplication_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugApplication.InitializeRow

        ' Odd-indexed rows get a beige background, which alternates the day rows.
        If e.Row.Index Mod 2 <> 0 Then
            e.Row.Appearance.BackColor = Color.Beige

        End If

    End Sub

    ''' <summary>
    ''' Shows the dose menu only on a left-button release, only when a medicine is selected and only
    ''' when the active cell's column key is numeric. Any exception, such as one from a missing
    ''' active cell, is ignored and no menu appears.
    ''' </summary>
    Private Sub ugApplication_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ugApplication.MouseUp

        If e.Button = Windows.Forms.MouseButtons.Left Then
            Try
                If ugMedicine.Selected.Rows.Count = 0 Then
                    Exit Sub
                End If


                If IsNumeric(ugApplication.ActiveCell.Column.Key) Then

                    ContextMenuStrip1.Show(ugApplication, ugApplication.PointToClient(Windows.Forms.Cursor.Position))

                End If
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Deletes the active medicine after confirmation. FillMedicine reloads the list whether or
        ' not the user confirmed.
        If MessageBox.Show("Are you sure you want to delete this record", _
                                             "Confirm Deletion", _
                                             MessageBoxButtons.YesNo) = DialogResult.Yes Then

            odcApplication.CommandText = " DELETE FROM tblMedicine WHERE ID=?"
            odcApplication.Parameters.Clear()
            odcApplication.Parameters.AddWithValue("ID", ugMedicine.ActiveRow.Cells("ID").Value)
            Try
                ' The Finally block closes the connection even if the delete fails. The exception
                ' still propagates to the caller.
                If OleDbConnection1.State <> ConnectionState.Open Then OleDbConnection1.Open()

                odcApplication.ExecuteNonQuery()
                odcApplication.Parameters.Clear()
            Finally
                OleDbConnection1.Close()
            End Try

        End If

        FillMedicine()

    End Sub

    Private Sub HalfDoseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HalfDoseToolStripMenuItem.Click

        ' After the entry is made, the active cell moves to the first cell and the selection is
        ' cleared, so that the next click starts fresh. The grid is then rebuilt to show the new
        ' dose.
        EnterApplicationDetails("Half Dose")

        ugApplication.ActiveCell = ugApplication.Rows(0).Cells(0)

        ugApplication.Selected.Cells.Clear()

        UpdateApplicationGrid()

    End Sub

    Private Sub PlannedApplicationTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlannedApplicationTimeToolStripMenuItem.Click

        EnterApplicationDetails("Planned Application Time")

        ugApplication.ActiveCell = ugApplication.Rows(0).Cells(0)

        ugApplication.Selected.Cells.Clear()

        UpdateApplicationGrid()


    End Sub

    Private Sub DeleteEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteEntryToolStripMenuItem.Click

        ' A cell with an empty or missing tag has no record behind it, so there is nothing to
        ' delete.
        If ugApplication.ActiveCell.Tag Is Nothing OrElse ugApplication.ActiveCell.Tag.ToString() = "" Then Exit Sub

        odcApplication.CommandText = " DELETE FROM tblMedicineApplication WHERE ID=?"
        odcApplication.Parameters.Clear()
        odcApplication.Parameters.AddWithValue("ID", ugApplication.ActiveCell.Tag)
        Try
            If OleDbConnection1.State <> ConnectionState.Open Then OleDbConnection1.Open()

            odcApplication.ExecuteNonQuery()
            odcApplication.Parameters.Clear()
        Finally
            OleDbConnection1.Close()
        End Try

        ' Reloads the grid so the deleted slot no longer shows its colour or ID.
        FillApplicationGrid(True, True)

    End Sub

    Private Sub ugApplicationRight_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugApplicationRight.InitializeRow

        Dim strColumn, strDose As String
        ' The counters are Integers despite their prefix. Dose counts are whole numbers of cells
        ' here.
        Dim sngFullDose, sngHalfDose, sngRemainingLoad As Integer, IntI As Integer

        'Check if the Full, Half, Planned Dose has already been given
        sngFullDose = 0
        sngHalfDose = 0
        sngRemainingLoad = 0

        For IntI = 1 To 48
            strColumn = CStr(IntI)
            ' Matches the exact ARGB values used in UpdateApplicationGrid, so changing a colour
            ' there means changing it here too. The handler also relies on both grids having the
            ' same row order.
            If ugApplication.Rows(e.Row.Index).Cells(strColumn).Appearance.BackColor = Color.FromArgb(59, 151, 121) Then

                sngFullDose = sngFullDose + 1

            End If
            If ugApplication.Rows(e.Row.Index).Cells(strColumn).Appearance.BackColor = Color.FromArgb(59, 89, 152) Then

                sngHalfDose = sngHalfDose + 1

            End If

            If ugApplication.Rows(e.Row.Index).Cells(strColumn).Appearance.BackColor = Color.FromArgb(255, 128, 0) Then

                sngRemainingLoad = sngRemainingLoad + 1

            End If
        Next

        ' The total is full doses plus half the half doses, with an odd half count shown using the
        ' ½ character. For example, 2 full and 3 half give floor(1.5)+2 = "3½", while 1 full and 4
        ' half give "3".
        If sngHalfDose Mod 2 = 0 Then

            strDose = sngHalfDose / 2 + sngFullDose

        Else
            strDose = Math.Floor(sngHalfDose / 2) + sngFullDose & ChrW(189)

        End If

        ' Days with no doses or no planned slots leave these cells unchanged.
        If sngFullDose + sngHalfDose <> 0 Then

            e.Row.Cells("doses").Value = strDose

        End If

        If sngRemainingLoad <> 0 Then

            e.Row.Cells("Remaining").Value = sngRemainingLoad

        End If

    End Sub

    Private Sub UltraButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton6.Click

        Dim frm As New frmAddMedical

        ' A NewEntry of -1 opens the dialog for a new record; elsewhere it is given the ID of an
        ' existing record to edit.
        frm.NewEntry = -1

        frm.ShowDialog()

        ' Reloads the medical records after the modal dialog closes so that any change made in it
        ' appears.
        DsMedical1.Clear()
        daMedical.Fill(DsMedical1)

    End Sub

    Private Sub UltraButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton5.Click

        Dim frm As New frmAddMedical

        frm.NewEntry = ugMedical.ActiveRow.Cells("ID").Value

        frm.ShowDialog()

        DsMedical1.Clear()
        daMedical.Fill(DsMedical1)

    End Sub

    Private Sub UltraButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton4.Click

        If ugMedical.Rows.Count = 0 Then Exit Sub
        If ugMedical.ActiveRow Is Nothing Then Exit Sub

        ' Removes the row from the grid and then pushes the deletion to the database through the
        ' adapter. Any error is shown in a message box rather than raised.
        ugMedical.ActiveRow.Delete()

        ugMedical.Update()

        Try

            Me.Validate()
            Me.BindingContext(DsMedical1, "tblMedical").EndCurrentEdit()
            daMedical.Update(DsMedical1.Tables("tblMedical"))
            DsMedical1.AcceptChanges()
        Catch ex As Exception

            MsgBox(ex.ToString)

        End Try

    End Sub

    Private Sub ugMedical_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles ugMedical.DoubleClickRow

        Dim frm As New frmAddMedical

        ' Double-clicking a row does the same as the edit button and opens the active row's
        ' record.
        frm.NewEntry = ugMedical.ActiveRow.Cells("ID").Value

        frm.ShowDialog()

        DsMedical1.Clear()
        daMedical.Fill(DsMedical1)

    End Sub

End Class
