' Manages gift records grouped by event, with an event grid driving a gift list and bound edit
' controls. On load, the connection string is set first, then contacts fill the giver combo.
' Events are fetched and their first row activated, and GetGiftList then queries gifts by that
' row's ID. New, Edit, Save and Cancel move the form between a read-only browsing state and an
' editable state through DsGifts1's binding manager. Save writes changes back through daGifts and
' refetches. The event and contact dialogs reload their lists after closing.
Imports System.Data.OleDb.OleDbConnection
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinEditors

Public Class frmGifts


    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Close()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim ifrmEV As New frmEvent
        ifrmEV.myEvent = -1
        ifrmEV.ShowDialog()
        ' GetEvents reactivates row 0, so after the dialog closes the gift list follows the first
        ' event, not the one selected before.
        GetEvents()
        GetGiftList()
    End Sub

    Private Sub btnEditEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditEvent.Click
        Dim ifrmEV As New frmEvent
        ' Without an active row, reading its ID cell would throw.
        If ugEvent.ActiveRow Is Nothing Then
            Exit Sub
        End If
        ifrmEV.myEvent = CInt(ugEvent.ActiveRow.Cells("ID").Value)
        ifrmEV.ShowDialog()
        GetEvents()
        GetGiftList()
    End Sub

    Private Sub frmGifts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any adapter Fill below. The order matters
        ' because GetGiftList reads the row that GetEvents activates.
        OleDbConnection1.ConnectionString = MyConnectionString
        LoadContacts()
        GetEvents()
        GetGiftList()
    End Sub
    Private Sub LoadContacts()
        DsContacts1.Clear()
        daContacts.Fill(DsContacts1)
        uccGiftFrom.Items.Clear()
        ' Each contact row adds one item whose value and display text are both contact_name, so
        ' duplicate names give duplicate entries.
        For i As Integer = 0 To DsContacts1.Tables(0).Rows.Count - 1
            uccGiftFrom.Items.Add(DsContacts1.Tables(0).Rows(i).Item("contact_name"), CStr(DsContacts1.Tables(0).Rows(i).Item("contact_name")))
        Next

    End Sub
    
    Private Sub GetEvents()


        DsGiftEvent1.Clear()
        daGiftEvent.Fill(DsGiftEvent1)
        ' With no events there is no active row, and GetGiftList then exits before clearing
        ' DsGifts1.
        If ugEvent.Rows.Count > 0 Then
            ugEvent.Rows(0).Activate()
        End If
       
    End Sub
    Private Sub GetGiftList()
        'Get listing of gifts based on the selected event
        Try
            ' A missing active row makes this line throw, and the catch exits early, so DsGifts1
            ' keeps its old rows.
            If IsDBNull(ugEvent.ActiveRow.Cells("ID").Value) Then
                Exit Sub
            End If

            ' OleDb binds parameters by position, so only the single "?" matters, not the
            ' parameter name. Clearing first keeps repeated calls from stacking values.
            daGifts.SelectCommand.CommandText = "select * from tblGifts where event_id=?"
            daGifts.SelectCommand.Parameters.Clear()
            daGifts.SelectCommand.Parameters.AddWithValue("event_id", ugEvent.ActiveRow.Cells("ID").Value)
        Catch ex As Exception
            Exit Sub
        End Try

        DsGifts1.Clear()
        daGifts.Fill(DsGifts1)
    End Sub

    Private Sub btnNewGift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGift.Click
        Me.Validate()
        If ugEvent.ActiveRow Is Nothing OrElse IsDBNull(ugEvent.ActiveRow.Cells("ID").Value) Then
            MsgBox("Please select or create an event")
            Exit Sub
        End If
        Dim bm As BindingManagerBase
        bm = Me.BindingContext(DsGifts1, "tblGifts")
        ' AddNew appends a row to tblGifts and moves the current position to it, so the
        ' assignments below write into that new row through the bound controls.
        bm.AddNew()
        
        ' The active event's ID goes into txtGiftID. The event must be checked above first, or
        ' this line would fail.
        txtGiftID.Text = CStr(ugEvent.ActiveRow.Cells("ID").Value)
        uccGiftDateRec.Value = Now()
        uccGiftFrom.SelectAll()
        btnCancelGift.Visible = True
        btnSaveGift.Visible = True
        btnNewGift.Visible = False
        btnEditGift.Visible = False
        btnDelGift.Visible = False
        uccGiftFrom.ReadOnly = False
        txtGiftDescription.ReadOnly = False
        btnLoadPic.Enabled = True
        uccGiftDateRec.ReadOnly = False


    End Sub

    Private Sub btnSaveGift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGift.Click
  
        Me.Validate()
        Dim bm As BindingManagerBase
        bm = Me.BindingContext(DsGifts1, "tblGifts")
        ' Validate pushes pending control text into the row, and EndCurrentEdit commits the row
        ' into the table. Without both, daGifts.Update would not see the latest edits.
        bm.EndCurrentEdit()
        daGifts.Update(DsGifts1)
        DsGifts1.AcceptChanges()
        ' Refetching reloads the list from the database, for the currently active event only.
        GetGiftList()

        btnCancelGift.Visible = False
        btnSaveGift.Visible = False
        btnNewGift.Visible = True
        btnEditGift.Visible = True
        btnDelGift.Visible = True
        uccGiftFrom.ReadOnly = True
        txtGiftDescription.ReadOnly = True
        btnLoadPic.Enabled = False
        uccGiftDateRec.ReadOnly = True

     
    End Sub

    Private Sub btnCancelGift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelGift.Click
        Me.Validate()
        Dim bm As BindingManagerBase
        bm = Me.BindingContext(DsGifts1, "tblGifts")
        bm.EndCurrentEdit()
        ' After EndCurrentEdit, a row added with New is in the Added state, so RejectChanges
        ' removes it and restores any edited rows to their original values.
        DsGifts1.RejectChanges()
        btnCancelGift.Visible = False
        btnSaveGift.Visible = False
        btnNewGift.Visible = True
        btnEditGift.Visible = True
        btnDelGift.Visible = True
        uccGiftFrom.ReadOnly = True
        txtGiftDescription.ReadOnly = True
        btnLoadPic.Enabled = False
        uccGiftDateRec.ReadOnly = True

    End Sub

    Private Sub ugGifts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ugGifts.Click
        If ugGifts.Selected.Rows.Count = 1 Then
            GetGiftDetails()
        End If
    End Sub
    Private Sub GetGiftDetails()

    End Sub

    Private Sub ugEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ugEvent.Click
        ' The list refreshes only when exactly one event row is selected.
        If ugEvent.Selected.Rows.Count = 1 Then
            GetGiftList()
        End If

    End Sub

    Private Sub btnEditGift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditGift.Click
        ' Unlike New, no row is added here; edits apply to whichever row the binding manager
        ' currently points at.
        btnCancelGift.Visible = True
        btnSaveGift.Visible = True
        btnNewGift.Visible = False
        btnEditGift.Visible = False
        btnDelGift.Visible = False
        uccGiftFrom.ReadOnly = False
        txtGiftDescription.ReadOnly = False
        btnLoadPic.Enabled = True
        uccGiftDateRec.ReadOnly = False


    End Sub

    Private Sub btnAddContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddContact.Click
        Dim ifrm As New frmAddContact
        ifrm.myContact = -1
        ifrm.ShowDialog()
        LoadContacts()

    End Sub

    Private Sub btnDelGift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelGift.Click
        If ugGifts.Rows.Count = 0 Then Exit Sub
        If MessageBox.Show(Me, "Are you sure you wish to delete this gift?", "Warning", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Dim bm As BindingManagerBase = Me.BindingContext(DsGifts1, "tblGifts")
        ' The removed row is the binding manager's current one, the gift shown in the edit
        ' controls. Update then issues the delete for it.
        bm.RemoveAt(bm.Position)
        daGifts.Update(DsGifts1)
        DsGifts1.AcceptChanges()
        GetGiftList()
    End Sub
    

    Private Sub btnLoadPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadPic.Click
        Dim ofileDialog As New OpenFileDialog
        Dim DialogResult As DialogResult

        ' Pictures can only be chosen while the form is in edit mode.
        If txtGiftDescription.ReadOnly = True Then
            Exit Sub
        End If
        ofileDialog.Filter = "Image Files(*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF"
        ofileDialog.FilterIndex = 1
        
        DialogResult = ofileDialog.ShowDialog()

        If DialogResult = Windows.Forms.DialogResult.OK Then
            If ofileDialog.CheckFileExists And ofileDialog.CheckPathExists Then
                ' Setting this text fires txtGiftPath_TextChanged, which loads the image too, so
                ' the file is read twice.
                txtGiftPath.Text = ofileDialog.FileName
                ClearPicture(pbGiftImg)
                pbGiftImg.Image = Image.FromFile(ofileDialog.FileName)
            Else
                txtGiftPath.Text = ""
                pbGiftImg.Image = Nothing
            End If

        End If

    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Close()
    End Sub

    Private Sub txtGiftID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGiftID.TextChanged

    End Sub

    Private Sub txtGiftID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGiftID.ValueChanged
        
    End Sub

    Private Sub txtGiftPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGiftPath.TextChanged
        ' This runs both when a file is picked and when binding moves to another gift. An
        ' exception from a missing or unreadable path is swallowed, leaving the picture as
        ' ClearPicture left it.
        ClearPicture(pbGiftImg)
        Try
            If txtGiftPath.Text <> "" Then
                pbGiftImg.Image = Image.FromFile(txtGiftPath.Text)
            Else

            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
