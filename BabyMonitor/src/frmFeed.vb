''' <summary>
''' Adds or edits one feeding row in tblBaby. NewEntry picks the mode at load time: -1 pre-fills the
''' current date and time and the default feed type from tblMyDetails, and any other value loads the
''' row with that ID into DsBabyFeed1. Save copies the controls into a new row, or into that loaded
''' row, and pushes DsBabyFeed1 through daBabyFeed. Editing therefore depends on load having filled
''' the dataset first. The feed type decides whether the numeric field is labelled as an amount or a
''' duration.
''' </summary>
Public Class frmFeed
    ''' <summary>
    ''' Must be set before the form loads. -1 means a new record, and any other value is the tblBaby
    ''' ID to edit.
    ''' </summary>
    Public NewEntry As Integer 'used to set the ID of the table if we are updating
    Private Function GetDefaultFeed() As String
        Dim tdsDetails As New DataSet
        Dim co As String
        ' The adapter's query is saved and restored so later fills on daMyDetails still run their
        ' own query.
        co = daMyDetails.SelectCommand.CommandText
        daMyDetails.SelectCommand.CommandText = "SELECT feed_type from tblMyDetails"
        daMyDetails.Fill(tdsDetails)
        daMyDetails.SelectCommand.CommandText = co
        ' Only the first row is read, so tblMyDetails needs at least one row holding a feed_type.
        Return CStr(tdsDetails.Tables(0).Rows(0)("feed_type"))
    End Function

    Private Sub FillSolids()
        Dim lcount As Integer
        ' Clearing the dataset first keeps rows from earlier fills out of the loop below.
        DsSolidMini1.Clear()
        ' Lists each solid name recorded so far once, sorted, leaving out rows with no solid.
        daSolids.SelectCommand.CommandText = " SELECT DISTINCT(solid_name) FROM tblBaby WHERE solid_name is NOT NULL ORDER BY solid_name"
        daSolids.Fill(DsSolidMini1)
        For lcount = 0 To DsSolidMini1.Tables(0).Rows.Count - 1
            ' The name serves as both the stored value and the displayed text.
            ucesolid.Items.Add(DsSolidMini1.Tables(0).Rows(lcount).Item("solid_name"), CStr(DsSolidMini1.Tables(0).Rows(lcount).Item("solid_name")))
        Next
        ' Added after the loop at index 0, so the blank "no solids" entry comes first. Load relies
        ' on this when it sets SelectedIndex 0 for a new entry.
        ucesolid.Items.Insert(0, "", "No Solids Taken")
    End Sub

    Private Sub frmFeed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before FillSolids, because that is the first call to use the connection.
        OleDbConnection1.ConnectionString = MyConnectionString
        FillSolids()
        If NewEntry = -1 Then
            uneMin.Value = Minute(Now)
            uneHour.Value = Hour(Now)
            uccDate.Value = Now
            uceFeedChoose.Value = GetDefaultFeed()
            ' Bottle and solid feeds are measured by amount. Every other type, breast feeds
            ' included, is measured in minutes.
            If uceFeedChoose.Value = "BottleF" Or uceFeedChoose.Value = "BottleB" Or uceFeedChoose.Value = "Solids" Then
                lblFeedVariant.Text = "Amount"
            Else
                lblFeedVariant.Text = "Duration(mins)"
            End If
            ucesolid.SelectedIndex = 0
        Else
            daBabyFeed.SelectCommand.CommandText = "SELECT * FROM(tblBaby) WHERE ID=?"
            ' OleDb matches "?" placeholders by position, so the order of parameters matters more
            ' than their names.
            daBabyFeed.SelectCommand.Parameters.AddWithValue("ID", NewEntry)
            daBabyFeed.Fill(DsBabyFeed1)
            ' feed_time holds both date and time. The date picker gets the whole value, and hour
            ' and minute go into separate spin editors.
            uccDate.Value = DsBabyFeed1.Tables(0).Rows(0).Item("feed_time")
            uneHour.Value = Hour(DsBabyFeed1.Tables(0).Rows(0).Item("feed_time"))
            uneMin.Value = Minute(DsBabyFeed1.Tables(0).Rows(0).Item("feed_time"))
            uneAmount.Value = DsBabyFeed1.Tables(0).Rows(0).Item("amount")
            txtComment.Text = DsBabyFeed1.Tables(0).Rows(0).Item("candour_after")
            uceFeedChoose.Value = DsBabyFeed1.Tables(0).Rows(0).Item("feed_type")
            ucesolid.Value = DsBabyFeed1.Tables(0).Rows(0).Item("solid_name")
            If uceFeedChoose.Value = "BottleF" Or uceFeedChoose.Value = "BottleB" Or uceFeedChoose.Value = "Solids" Then
                lblFeedVariant.Text = "Amount"
            Else
                lblFeedVariant.Text = "Duration(mins)"
            End If
        End If
    End Sub

    Private Sub uneAmount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneAmount.Click
        ' Click and Enter both select the contents, so typing replaces the old number.
        uneAmount.SelectAll()
    End Sub

    Private Sub uneAmount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneAmount.Enter
        uneAmount.SelectAll()
    End Sub

    Private Sub uneHour_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneHour.Click
        uneHour.SelectAll()
    End Sub

    Private Sub uneHour_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneHour.Enter
        uneHour.SelectAll()
    End Sub

    Private Sub uneMin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneMin.Click
        uneMin.SelectAll()
    End Sub

    Private Sub uneMin_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneMin.Enter
        uneMin.SelectAll()
    End Sub

    Private Sub lblClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub lblSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim NewRow As DataRow
        If NewEntry = -1 Then
            ' Fills DsBabyFeed1 with tblBaby's columns so NewRow below has the right schema to
            ' hold the new values.
            daBabyFeed.SelectCommand.CommandText = "SELECT * FROM(tblBaby) WHERE ID=0"
            daBabyFeed.Fill(DsBabyFeed1)
            NewRow = DsBabyFeed1.Tables(0).NewRow
            ' Minutes are not zero-padded, so hour 7 and minute 5 give "<short date> 7:5".
            NewRow("feed_time") = CDate(uccDate.Value).ToShortDateString() & " " & uneHour.Value & ":" & uneMin.Value
            NewRow("amount") = uneAmount.Value
            NewRow("candour_after") = txtComment.Text
            ' This form always stores 0 here, on both the new and edit paths.
            NewRow("time_from_last_feed") = 0
            NewRow("feed_type") = uceFeedChoose.Value
            NewRow("solid_name") = ucesolid.Value

            DsBabyFeed1.Tables(0).Rows.Add(NewRow)
        Else
            Dim LDate As Date
            ' The edit path parses the same date and time text with CDate, so it follows the
            ' current culture's date format.
            LDate = CDate(CDate(uccDate.Value).ToShortDateString() & " " & uneHour.Value & ":" & uneMin.Value)
            ' Row 0 is the record loaded in frmFeed_Load for NewEntry.
            DsBabyFeed1.Tables(0).Rows(0).Item("feed_time") = LDate
            DsBabyFeed1.Tables(0).Rows(0).Item("amount") = uneAmount.Value
            DsBabyFeed1.Tables(0).Rows(0).Item("candour_after") = txtComment.Text
            DsBabyFeed1.Tables(0).Rows(0).Item("time_from_last_feed") = 0
            DsBabyFeed1.Tables(0).Rows(0).Item("feed_type") = uceFeedChoose.Value
            DsBabyFeed1.Tables(0).Rows(0).Item("solid_name") = ucesolid.Value

        End If
        Me.Validate()
        Dim m_Manager As System.Windows.Forms.BindingManagerBase
        ' Any pending bound edit on tblBaby is ended before Update, so it is written along with
        ' the other changes.
        m_Manager = Me.BindingContext.Item(DsBabyFeed1, "tblBaby")
        m_Manager.EndCurrentEdit()
        ' Update sends the added or changed row through the adapter. AcceptChanges then marks the
        ' dataset as unchanged.
        daBabyFeed.Update(DsBabyFeed1)
        DsBabyFeed1.AcceptChanges()
        Me.Close()
    End Sub

    Private Sub uceFeedChoose_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        If uceFeedChoose.Value = "BottleF" Or uceFeedChoose.Value = "BottleB" Or uceFeedChoose.Value = "Solids" Then
            lblFeedVariant.Text = "Amount"
        Else
            lblFeedVariant.Text = "Duration(mins)"
        End If
    End Sub

    Private Sub uceFeedChoose_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UltraLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        ' Closes without saving, the same as Cancel.
        Me.Close()
    End Sub

    Private Sub uceFeedChoose_SelectionChangeCommitted1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uceFeedChoose.SelectionChangeCommitted
        ' A value not listed here leaves the label as it was. Load, by contrast, falls back to the
        ' duration label.
        Select Case uceFeedChoose.Value
            Case "BottleB"
                lblFeedVariant.Text = "Amount"
            Case "BottleF"
                lblFeedVariant.Text = "Amount"
            Case "BreastL"
                lblFeedVariant.Text = "Duration(mins)"
            Case "BreastR"
                lblFeedVariant.Text = "Duration(mins)"
            Case "Solids"
                lblFeedVariant.Text = "Amount"
        End Select
    End Sub

    Private Sub uceFeedChoose_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uceFeedChoose.ValueChanged

    End Sub

    Private Sub ucesolid_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ucesolid.Enter
        ' Focus is set first so SelectAll acts on the active editor's text.
        ucesolid.Focus()
        ucesolid.SelectAll()
    End Sub

End Class
