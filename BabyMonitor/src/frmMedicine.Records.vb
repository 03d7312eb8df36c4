' Shows medicine records from tblMedicine in ugMedicine and loads the immunisation and medical
' history datasets. Activating a medicine row rebuilds a fourteen-day application grid that starts
' at that medicine's purchase date, and the forward and back labels page that window. Dose menu
' items insert or update a tblMedicineApplication record for the active grid cell. Each add or
' edit dialog is shown modally, and its dataset is refilled once the dialog closes. The text of
' lblSleepMonth holds the first day shown in the application grid, and every paging step reads it
' back.
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.Win

Partial Public Class frmMedicine
    Inherits System.Windows.Forms.Form

    Private Sub UltraButton10_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmMedicine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is assigned before any dataset below is filled.
        OleDbConnection1.ConnectionString = MyConnectionString
        FillMedicine()

        FillImmunisations()
        FillMedicalHistory()

        ' When Med is set, the row with that ID is activated, which raises AfterRowActivate and
        ' redraws the application grid. The loop stops at the first match. With no match, the
        ' first row chosen by FillMedicine stays active.
        If Med <> "" Then
            For i As Integer = 0 To ugMedicine.Rows.Count - 1
                If ugMedicine.Rows(i).Cells("ID").Value = Med Then
                    ugMedicine.ActiveRow = ugMedicine.Rows(i)
                    Exit Sub
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' FirstRun takes precedence over forward. Forward starts the day after the grid's last date,
    ''' so the grid must already hold rows. Back subtracts 14 from the label's start date. With a
    ''' window showing days 15 to 28, back gives days 1 to 14, and forward then reads day 14 from
    ''' the last row and starts at day 15.
    ''' </summary>
    Private Sub FillApplicationGrid(ByVal FirstRun As Boolean, ByVal forward As Boolean)
        ' With no medicine rows there is no active row to read a purchase date from.
        If ugMedicine.Rows.Count = 0 Then Exit Sub

        'Display the dates on the day of starting
        Dim row As DataRow
        Dim urow As Integer
        Dim MyDate As Date

        If FirstRun Then
            lblSleepMonth.Text = Format(ugMedicine.ActiveRow.Cells("date_of_purchase").Value, "Long Date")
            ' The date is parsed back from the label text, so the label and MyDate always agree on
            ' the window start.
            MyDate = Format(lblSleepMonth.Text, "Long Date")
        ElseIf forward Then
            lblSleepMonth.Text = Format(ugApplication.Rows(ugApplication.Rows.Count - 1).Cells("application_date").Value, "Long Date")
            MyDate = Format(lblSleepMonth.Text, "Long Date")
            MyDate = DateAdd(DateInterval.Day, 1, MyDate)
            lblSleepMonth.Text = Format(MyDate, "Long Date")
        Else
            MyDate = Format(lblSleepMonth.Text, "Long Date")
            MyDate = DateAdd(DateInterval.Day, -14, MyDate)
            lblSleepMonth.Text = Format(MyDate, "Long Date")
        End If

        ' The table is emptied and refilled with 14 rows, urow 0 to 13, each holding one day's
        ' date as dd/MM/yyyy text.
        DsApplicationChart1.Clear()
        urow = 0
        Do
            'add row to datadatable
            row = DsApplicationChart1.Tables(0).NewRow
            row.Item("application_date") = Format(DateAdd(DateInterval.Day, urow, MyDate), "dd/MM/yyyy")
            DsApplicationChart1.Tables(0).Rows.Add(row)
            urow = urow + 1
        Loop Until urow > 13

        ' The grid is populated only after all 14 date rows exist.
        UpdateApplicationGrid()
    End Sub

    ''' <summary>
    ''' Wraps DateTime.DaysInMonth, so a leap-year February gives 29.
    ''' </summary>
    Public Function NoOfDays(ByVal MyYear As Integer, ByVal MyMonth As Integer) As Integer
        Return System.DateTime.DaysInMonth(MyYear, MyMonth)
    End Function

    Private Sub FillMedicalHistory()
        DsMedical1.Clear()
        daMedical.Fill(DsMedical1)
    End Sub

    Private Sub FillMedicine()
        DsMedicine1.Clear()

        ' Unchecked shows only records whose complete column is 'No'. Both queries sort by
        ' description.
        If cbShowAll.Checked = False Then
            daMedicine.SelectCommand.CommandText = " SELECT * FROM tblMedicine WHERE complete='No' ORDER BY description"
        Else
            daMedicine.SelectCommand.CommandText = " SELECT * FROM tblMedicine ORDER BY description"
        End If

        daMedicine.Fill(DsMedicine1)
        ' Activating the first row raises AfterRowActivate, so the application grid follows the
        ' reload.
        If DsMedicine1.Tables(0).Rows.Count <> 0 Then ugMedicine.ActiveRow = ugMedicine.Rows(0)
    End Sub

    Private Sub btnNewCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCont.Click
        Dim frm As New frmAddNewMedication
        ' -1 opens the dialog for a new record, while the edit paths pass an existing ID.
        frm.myMed = -1

        frm.ShowDialog()
        FillMedicine()
    End Sub


    Private Sub btnEditCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCont.Click
        Dim frm As New frmAddNewMedication
        frm.myMed = ugMedicine.ActiveRow.Cells("ID").Value

        frm.ShowDialog()
        FillMedicine()
    End Sub

    Private Sub btnDelCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MessageBox.Show(Me, "Are you sure you wish to delete this prescription?", "Warning", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' The row is removed at the binding position of tblMedicine. Update then sends the
            ' deletion to the database, and AcceptChanges clears the row states.
            Dim bm As BindingManagerBase = Me.BindingContext(DsMedicine1, "tblMedicine")
            bm.RemoveAt(bm.Position)
            daMedicine.Update(DsMedicine1)
            DsMedicine1.AcceptChanges()
        End If

    End Sub

    Private Sub txtSearch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyUp
        FilterData()
    End Sub

    ''' <summary>
    ''' The base query is set first. A non-empty search then replaces it with a LIKE query that
    ''' wraps the text in % wildcards and sorts by date_of_purchase instead of description.
    ''' Parameters are cleared both before and after the fill, so no parameter is attached to the
    ''' unparameterised queries used elsewhere.
    ''' </summary>
    Private Sub FilterData()
        DsMedicine1.Clear()
        If cbShowAll.Checked = False Then
            daMedicine.SelectCommand.CommandText = "SELECT * FROM tblMedicine where complete='No' ORDER BY description"
        Else
            daMedicine.SelectCommand.CommandText = "SELECT * FROM tblMedicine ORDER BY description"
        End If

        daMedicine.SelectCommand.Parameters.Clear()
        If txtSearch.Text <> "" Then
            If cbShowAll.Checked = False Then
                daMedicine.SelectCommand.CommandText = "SELECT * FROM tblMedicine WHERE complete='No' and UCase([description]) like ? ORDER BY date_of_purchase"
            Else
                daMedicine.SelectCommand.CommandText = "SELECT * FROM tblMedicine WHERE UCase([description]) like ? ORDER BY date_of_purchase"
            End If
            daMedicine.SelectCommand.Parameters.AddWithValue("@search", "%" & txtSearch.Text & "%")
        End If
        daMedicine.Fill(DsMedicine1)
        daMedicine.SelectCommand.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' A change to the ID text reloads that record's tasks and resets the application grid to the
    ''' purchase-date window.
    ''' </summary>
    Private Sub txtMedID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMedID.TextChanged
        FillTasks()
        FillApplicationGrid(True, True)

    End Sub

    Private Sub FillTasks()
        Dim compCount, row As Integer
        DsTasks1.Clear()

        Dim temp As String = daTasks.SelectCommand.CommandText
        ' Loads the tasks whose medical_id equals the text in txtMedID, ordered by due date.
        daTasks.SelectCommand.CommandText = "SELECT * from tblTasks WHERE medical_id=" & txtMedID.Text & " ORDER BY due_date"
        daTasks.Fill(DsTasks1)

        ' Counts the tasks marked "Complete". The DBNull check runs first, because comparing a
        ' null value to a string would fail.
        compCount = 0
        For row = 0 To DsTasks1.Tables(0).Rows.Count - 1
            If IsDBNull(DsTasks1.Tables(0).Rows(row).Item("complete")) = False Then
                If DsTasks1.Tables(0).Rows(row).Item("complete") = "Complete" Then compCount = compCount + 1
            End If
        Next
    End Sub

    Private Sub btnNewTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmTask
        frm.TaskType = "Med"
        ' -1 marks a new task, tied to the active medicine's ID.
        frm.myTask = -1
        frm.myMedication = ugMedicine.ActiveRow.Cells("ID").Value
        frm.ShowDialog()
        FillTasks()
    End Sub

    Private Sub ugTasks_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs)

    End Sub

    Private Sub ugTasks_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs)
        ' task_time is derived from due_date, so each row shows its due time in short form.
        e.Row.Cells("task_time").Value = Format(e.Row.Cells("due_date").Value, "Short time")

        ' Odd-indexed rows get an Azure background to give alternating row shading.
        If e.Row.Index Mod 2 <> 0 Then
            e.Row.Appearance.BackColor = Color.Azure
        End If


    End Sub

    Private Sub ugMedicine_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugMedicine.AfterRowActivate
        FillApplicationGrid(True, True)
    End Sub

    Private Sub ugMedicine_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles ugMedicine.DoubleClickRow
        Dim frm As New frmAddNewMedication

        frm.myMed = ugMedicine.ActiveRow.Cells("ID").Value
        frm.ShowDialog()
        FillMedicine()
    End Sub

    Private Sub cbShowAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbShowAll.CheckedChanged
        FillMedicine()
    End Sub

    ''' <summary>
    ''' FillMedicine clears the dataset first, so any unsaved grid edits are discarded.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FillMedicine()
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub UltraButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton9.Click
        Dim frm As New frmImmunisations
        frm.NewEntry = -1
        frm.ShowDialog()
        FillImmunisations()

    End Sub

    Private Sub FillImmunisations()
        DsImmunisation1.Clear()
        daImmunisation.Fill(DsImmunisation1)
    End Sub

    Private Sub UltraButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton8.Click
        ' The dialog opens only when exactly one row is selected, although the ID is read from the
        ' active row.
        If ugImmunisation.Selected.Rows.Count <> 1 Then Exit Sub

        Dim frm As New frmImmunisations
        frm.NewEntry = ugImmunisation.ActiveRow.Cells("ID").Value

        frm.ShowDialog()
        FillImmunisations()
    End Sub

    Private Sub ugImmunisation_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles ugImmunisation.DoubleClickRow
        If ugImmunisation.Selected.Rows.Count <> 1 Then Exit Sub

        Dim frm As New frmImmunisations
        frm.NewEntry = ugImmunisation.ActiveRow.Cells("ID").Value

        frm.ShowDialog()
        FillImmunisations()
    End Sub

    Private Sub Panel13_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel13.Paint

    End Sub

    Private Sub ugMedicine_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugMedicine.InitializeRow
        If e.Row.Index Mod 2 <> 0 Then
            e.Row.Appearance.BackColor = Color.Azure
        End If
    End Sub

    Private Sub UltraButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton11.Click
        ' Each of these buttons selects one tab by index, 0, 1 or 2.
        UltraTabControl1.Tabs(0).Selected = True
    End Sub

    Private Sub UltraButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        UltraTabControl1.Tabs(1).Selected = True

    End Sub

    Private Sub UltraButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton12.Click
        UltraTabControl1.Tabs(2).Selected = True
    End Sub

    Private Sub UltraButton10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        Me.Close()
    End Sub

    Private Sub lblSleepForwardMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSleepForwardMonth.Click
        FillApplicationGrid(False, True)
    End Sub

    Private Sub lblSleepBackMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSleepBackMonth.Click
        FillApplicationGrid(False, False)
    End Sub

    Private Sub OneDoseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneDoseToolStripMenuItem.Click
        EnterApplicationDetails("One Dose")

        ' After the dose is saved, the active cell moves to the first cell and the selection is
        ' cleared before the grid is redrawn.
        ugApplication.ActiveCell = ugApplication.Rows(0).Cells(0)
        ugApplication.Selected.Cells.Clear()
        UpdateApplicationGrid()

    End Sub

    ''' <summary>
    ''' A cell whose Tag is not numeric gets a new application row through the adapter. A numeric
    ''' Tag is taken as an existing record ID and is updated with a direct UPDATE command.
    ''' </summary>
    Private Sub EnterApplicationDetails(ByVal appType As String)
        If IsNumeric(ugApplication.ActiveCell.Tag) = False Then
            ' The dataset is cleared and refilled with the id=-1 query so that Update works on the
            ' newly added row.
            DsApplication1.Clear()
            daApplication.SelectCommand.CommandText = " SELECT ID FROM tblMedicineApplication WHERE id=-1"
            daApplication.Fill(DsApplication1)

            'add application details to tblmedication
            Dim row As DataRow
            row = DsApplication1.Tables(0).NewRow()

            ' Menu captions map to stored codes. An unmatched appType leaves application_type
            ' unset.
            Select Case appType
                Case "One Dose"
                    row("application_type") = "One"
                Case "Half Dose"
                    row("application_type") = "Half"
                Case "Planned Application Time"
                    row("application_type") = "Planned"
            End Select

            row("medicine_id") = ugMedicine.ActiveRow.Cells("ID").Value
            ' time_applied joins the grid row's date text and the slot's start time. With column
            ' key 3, the value is the row's date followed by "01:00".
            row("time_applied") = ugApplication.ActiveRow.Cells("application_date").Value & " " & ConvertToTime(ugApplication.ActiveCell.Column.Key, "Start")
            DsApplication1.Tables(0).Rows.Add(row)

            ' Validate and EndCurrentEdit commit any pending edit before Update writes the row.
            Me.Validate()
            Dim bm As BindingManagerBase = Me.BindingContext(DsApplication1, "tblMedicineApplication")
            bm.EndCurrentEdit()
            daApplication.Update(DsApplication1)
            DsApplication1.AcceptChanges()
        Else
            odcApplication.CommandText = " UPDATE tblMedicineApplication "

            Select Case appType

                Case "One Dose"
                    odcApplication.CommandText += " SET application_type='One'"
                Case "Half Dose"
                    odcApplication.CommandText += " SET application_type='Half'"
                Case "Planned Application Time"
                    odcApplication.CommandText += " SET application_type='Planned'"
            End Select

            ' Also sets medicine_id to the active medicine's ID.
            odcApplication.CommandText &= " ,medicine_id=" & ugMedicine.ActiveRow.Cells("ID").Value

            odcApplication.CommandText &= " WHERE ID =" & ugApplication.ActiveCell.Tag
            ' The connection is opened only if it is not already open, and it is closed after the
            ' command runs.
            If OleDbConnection1.State <> ConnectionState.Open Then OleDbConnection1.Open()
            odcApplication.ExecuteNonQuery()
            OleDbConnection1.Close()
        End If

    End Sub

    ''' <summary>
    ''' Treats the column key as a half-hour slot number. Slot k starts at (k-1)/2 hours when k is
    ''' odd and at k/2-1 hours plus 30 minutes when k is even. Start times: key 3 gives "01:00" and
    ''' key 4 gives "01:30". End times: key 3 gives "01:30" and key 4 gives "02:00".
    ''' </summary>
    Private Function ConvertToTime(ByVal myKey As Integer, ByVal varStartOrEnd As String) As String
        Dim tempValue As String
        If varStartOrEnd = "End" Then
            If myKey Mod 2 = 0 Then
                tempValue = myKey / 2 & ":00"
            Else
                tempValue = (myKey - 1) / 2 & ":30"
            End If

        Else 'starttime
            If myKey Mod 2 = 0 Then
                tempValue = myKey / 2 - 1 & ":30"
            Else
                tempValue = (myKey - 1) / 2 & ":00"
            End If
        End If

        ' Single-digit hours are zero-padded, so "1:30" becomes "01:30".
        If tempValue.Length = 4 Then tempValue = "0" & tempValue
        ' The end of the last slot, key 48, would give "24:00" and wraps to "00:00".
        If tempValue = "24:00" Then tempValue = "00:00"

        Return tempValue

    End Function


End Class
