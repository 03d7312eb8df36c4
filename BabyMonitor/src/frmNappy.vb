''' <summary>
''' Lets the user add or edit one record in tblNappy through the adapter daNappy and dataset
''' DsNappy1. The caller sets NewEntry before showing the form: -1 means a new record, and any other
''' value is the ID of the record to load. Load fills the controls with the current time or with the
''' stored row. Save writes them back as a new row or over row 0, pushes the changes to the database
''' and closes.
''' </summary>
Public Class frmNappy
    Public NewEntry As Integer
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If NewEntry = -1 Then
            ' Fills the table structure so that NewRow below has the tblNappy columns to fill.
            daNappy.SelectCommand.CommandText = "SELECT * FROM(tblNappy) WHERE ID=0"
            daNappy.Fill(DsNappy1)
            Dim dr As DataRow = DsNappy1.Tables(0).NewRow()
            ' Joins the short date with the hour and minute, so hour 14 and minute 5 give "<short
            ' date> 14:5".
            dr("nappy_time") = CDate(uccDate.Value).ToShortDateString() & " " & uneHour.Value & ":" & uneMin.Value
            dr("dirty") = uceDirty.Text
            dr("wet") = uceWet.Text
            dr("comments") = txtComment.Text
            DsNappy1.Tables(0).Rows.Add(dr)
        Else

            Dim objTime As Date
            objTime = CDate(uccDate.Value).ToShortDateString() & " " & uneHour.Value & ":" & uneMin.Value

            ' Relies on Load having filled row 0 with the record whose ID is NewEntry.
            DsNappy1.Tables(0).Rows(0)("nappy_time") = objTime
            DsNappy1.Tables(0).Rows(0)("dirty") = uceDirty.Text
            DsNappy1.Tables(0).Rows(0)("wet") = uceWet.Text
            DsNappy1.Tables(0).Rows(0)("comments") = txtComment.Text

        End If

        Me.Validate()
        Dim bm As BindingManagerBase
        bm = Me.BindingContext(DsNappy1, "tblNappy")
        ' Commits any pending bound edit so that Update sees every change.
        bm.EndCurrentEdit()
        daNappy.Update(DsNappy1)
        DsNappy1.AcceptChanges()
        Me.Close()
    End Sub

    Private Sub frmNappy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbConnection1.ConnectionString = MyConnectionString
        If NewEntry = -1 Then
            uneMin.Value = Minute(Now)
            uneHour.Value = Hour(Now)
            uccDate.Value = Now
            uceDirty.SelectedIndex = 1
            uceWet.SelectedIndex = 1
        Else
            ' The ID is concatenated into the SQL text, and the code expects at least one matching
            ' row.
            daNappy.SelectCommand.CommandText = "SELECT * FROM(tblNappy) WHERE ID=" & NewEntry
            daNappy.Fill(DsNappy1)
            uccDate.Value = DsNappy1.Tables(0).Rows(0)("nappy_time")
            uneHour.Value = Hour(DsNappy1.Tables(0).Rows(0)("nappy_time"))
            uneMin.Value = Minute(DsNappy1.Tables(0).Rows(0)("nappy_time"))
            txtComment.Text = IIf(IsDBNull(DsNappy1.Tables(0).Rows(0)("comments")), "", DsNappy1.Tables(0).Rows(0)("comments"))
            uceDirty.Value = DsNappy1.Tables(0).Rows(0)("dirty")
            uceWet.Value = DsNappy1.Tables(0).Rows(0)("wet")
        End If
    End Sub

    Private Sub uneHour_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneHour.Click
        uneHour.SelectAll()
    End Sub

    Private Sub uneMin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneMin.Click
        uneMin.SelectAll()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Discards unsaved dataset edits, and nothing is written to the database.
        DsNappy1.RejectChanges()
        Me.Close()
    End Sub
End Class
