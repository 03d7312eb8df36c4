Imports Infragistics.Win.UltraWinEditors
''' <summary>
''' Form for adding or editing one tblTasks row held in DsTasks1. Set myTask, TaskType and, for
''' medication tasks, myMedication before the form loads.
''' </summary>
Public Class frmTask
    ''' <summary>
    ''' A value of -1 makes the load handler add a blank row. Any other value is used as the ID of
    ''' the task to load.
    ''' </summary>
    Public myTask As Integer
    ''' <summary>
    ''' Only "Med" shows the medicine list and stores medical_id when saving.
    ''' </summary>
    Public TaskType As String
    ''' <summary>
    ''' Medicine ID that a new medication task starts with.
    ''' </summary>
    Public myMedication As Integer

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmTask_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Form set up
        OleDbConnection1.ConnectionString = mlPublic1.MyConnectionString
        If myTask = -1 Then 'NEW TASK FORM
            Me.Validate()
            ' AddNew adds a blank row to the empty DsTasks1, so it becomes row 0, which the save
            ' handlers write into.
            Dim tblTasks As BindingManagerBase = MyBase.BindingContext(DsTasks1, "tblTasks")
            tblTasks.AddNew()
            ' Hour and minute are kept apart from the date picker, and saving puts them back
            ' together.
            uneMin.Value = Minute(Now) 'default value
            uneHour.Value = Hour(Now) 'default value
            uccDate.Value = Now 'default value
            If TaskType = "Med" Then
                Dim dsMedication As New DataSet
                daMedicine.Fill(dsMedication)
                Dim i As Integer
                For i = 0 To dsMedication.Tables(0).Rows.Count - 1
                    ' Each item stores the medicine ID as its value and shows the description, so
                    ' uceMedicine.Value holds an ID.
                    uceMedicine.Items.Add(dsMedication.Tables(0).Rows(i).Item("ID"), dsMedication.Tables(0).Rows(i).Item("description"))
                Next
                uceMedicine.SelectedIndex = 0
                uceMedicine.Value = myMedication

                txtTask.Text = uceMedicine.Text
                uceMedicine.Visible = True
                ' A new medication task is locked to the medicine the caller chose, and its
                ' description becomes the task text.
                uceMedicine.ReadOnly = True
            Else
                uceMedicine.Visible = False
            End If

        Else    'CHANGE TASK FORM
            ' Filtering on the ID leaves that single task as row 0 after Fill.
            daTasks.SelectCommand.CommandText = "SELECT * FROM(tblTasks) WHERE ID=" & myTask
            daTasks.Fill(DsTasks1)
            uccDate.Value = DsTasks1.Tables(0).Rows(0).Item("due_date")
            ' due_date is split across three controls. For example, a time of 14:05 gives hour 14
            ' and minute 5.
            uneHour.Value = Hour(DsTasks1.Tables(0).Rows(0).Item("due_date"))
            uneMin.Value = Minute(DsTasks1.Tables(0).Rows(0).Item("due_date"))
            txtTask.Text = DsTasks1.Tables(0).Rows(0).Item("description")

            If TaskType = "Med" Then
                Dim dsMedication As New DataSet
                daMedicine.Fill(dsMedication)
                Dim i As Integer
                For i = 0 To dsMedication.Tables(0).Rows.Count - 1
                    uceMedicine.Items.Add(dsMedication.Tables(0).Rows(i).Item("ID"), dsMedication.Tables(0).Rows(i).Item("description"))
                Next
                ' The list stays editable here, and uceMedicine_SelectionChangeCommitted copies
                ' any new choice into the task text.
                uceMedicine.Value = DsTasks1.Tables(0).Rows(0).Item("medical_id")
                uceMedicine.Visible = True
            Else
                uceMedicine.Visible = False
            End If

        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Validate()
        Dim tblTasks As BindingManagerBase = MyBase.BindingContext(DsTasks1, "tblTasks")
        ' EndCurrentEdit pushes the bound control values into the row before the date fields are
        ' written directly.
        tblTasks.EndCurrentEdit()
        ' The day is taken at midnight, then hours and minutes are added. Hour 9 and minute 30
        ' give 09:30 on the picked day.
        DsTasks1.Tables(0).Rows(0).Item("due_date") = CDate(uccDate.Value).Date.AddHours(CInt(uneHour.Value)).AddMinutes(CInt(uneMin.Value))

        If TaskType = "Med" Then
            DsTasks1.Tables(0).Rows(0).Item("medical_id") = uceMedicine.Value
        End If
        ' end_date is always stored equal to due_date.
        DsTasks1.Tables(0).Rows(0).Item("end_date") = DsTasks1.Tables(0).Rows(0).Item("due_date")
        ' Update inserts or updates according to the row state. AcceptChanges then marks the row
        ' unchanged.
        daTasks.Update(DsTasks1)
        DsTasks1.AcceptChanges()
        Me.Close()
    End Sub

    Private Sub uceMedicine_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uceMedicine.SelectionChangeCommitted
        txtTask.Text = uceMedicine.Text
    End Sub

    Private Sub uneHour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uneHour.Click
        ' Selecting all the text on click lets typing replace the old value.
        uneHour.SelectAll()
    End Sub

    Private Sub uneMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uneMin.Click
        uneMin.SelectAll()
    End Sub

    ''' <summary>
    ''' Saves like btnSave_Click but keeps the form open, then starts a fresh row at the current
    ''' time with the same medicine so another application time can be noted.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Me.Validate()
        Dim tblTasks As BindingManagerBase = MyBase.BindingContext(DsTasks1, "tblTasks")
        tblTasks.EndCurrentEdit()
        ' due_date is built as text from the long date and the unpadded hour and minute. For
        ' example, hour 9 and minute 5 give "9:5".
        DsTasks1.Tables(0).Rows(0).Item("due_date") = Format(uccDate.Value, "Long Date") & " " & uneHour.Value & ":" & uneMin.Value

        If TaskType = "Med" Then
            DsTasks1.Tables(0).Rows(0).Item("medical_id") = uceMedicine.Value
        End If
        DsTasks1.Tables(0).Rows(0).Item("end_date") = DsTasks1.Tables(0).Rows(0).Item("due_date")
        daTasks.Update(DsTasks1)
        DsTasks1.AcceptChanges()

        Me.Validate()
        ' Clearing the saved row lets the next AddNew become row 0 again.
        DsTasks1.Clear()
        tblTasks.AddNew()
        uneMin.Value = Minute(Now)
        uneHour.Value = Hour(Now)
        uccDate.Value = Now
        If TaskType = "Med" Then
            Dim dsMedication As New DataSet
            daMedicine.Fill(dsMedication)
            ' The items are cleared first so refilling does not duplicate the list.
            uceMedicine.Items.Clear()
            Dim i As Integer
            For i = 0 To dsMedication.Tables(0).Rows.Count - 1
                uceMedicine.Items.Add(dsMedication.Tables(0).Rows(i).Item("ID"), dsMedication.Tables(0).Rows(i).Item("description"))
            Next
            uceMedicine.SelectedIndex = 0
            uceMedicine.Value = myMedication
            txtTask.Text = uceMedicine.Text
            uceMedicine.Visible = True
            uceMedicine.ReadOnly = True
        Else
            uceMedicine.Visible = False
        End If
        MsgBox("Application time noted.")
    End Sub

    Private Sub uneHour_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uneHour.ValueChanged

    End Sub

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        ' Closes without writing anything to the database.
        Me.Close()
    End Sub

End Class
