' Shows the tblContacts records in bound fields and lets the user add, edit, delete and search
' them by name. An OLE DB data adapter fills a typed dataset, and a binding manager over that
' dataset tracks the current row. UnlockControls puts the form into edit mode and LockControls
' puts it back into browse mode. The new and edit buttons call UnlockControls, and save and cancel
' call LockControls. Save and delete write the changes through the same adapter, and FilterData
' reloads the dataset with an optional name filter.
Imports System.Data.SqlClient
Imports System.Data.OLEDB
Imports System.Convert
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Public Class contacts

    ''' <summary>
    ''' Validate commits any pending value in the focused control. AddNew then appends a blank row
    ''' to the binding and makes it current, so the bound fields show the empty record.
    ''' </summary>
    Private Sub btnNewCont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewCont.Click
        Me.Validate()
        Dim cmPhotos As BindingManagerBase = CType(Me.BindingContext(Me.DsContacts1, "tblContacts"), BindingManagerBase)
        cmPhotos.AddNew()

        UnlockControls()

        txtName.SelectAll()
    End Sub

    ''' <summary>
    ''' While editing, the navigation, delete and search controls are hidden, so the current row
    ''' cannot change until the user saves or cancels.
    ''' </summary>
    Private Sub UnlockControls()
        txtAddress.ReadOnly = False
        txtDetails.ReadOnly = False
        txtEmail.ReadOnly = False
        txtMobile.ReadOnly = False
        txtName.ReadOnly = False
        txtPhone.ReadOnly = False
        uccBirthday.ReadOnly = False
        btnSave.Visible = True
        btnCancel.Visible = True

        btnDelCont.Visible = False
        btnEditCont.Visible = False
        btnNewCont.Visible = False

        txtSearch.Visible = False

    End Sub

    Private Sub LockControls()

        txtAddress.ReadOnly = True
        txtDetails.ReadOnly = True
        txtEmail.ReadOnly = True
        txtMobile.ReadOnly = True
        txtName.ReadOnly = True
        txtPhone.ReadOnly = True
        uccBirthday.ReadOnly = True
        btnSave.Visible = False
        btnCancel.Visible = False
        btnDelCont.Visible = True
        btnEditCont.Visible = True
        btnNewCont.Visible = True
        txtSearch.Visible = True

    End Sub


    Private Sub btnEditCont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditCont.Click
        UnlockControls()

        txtName.SelectAll()
    End Sub

    ''' <summary>
    ''' A blank name stops the save before anything is committed.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text = "" Then
            MsgBox("Please enter a contact name before saving")
            Exit Sub
        End If

        Me.Validate()
        Dim cmPhotos As BindingManagerBase = CType(Me.BindingContext(Me.DsContacts1, "tblContacts"), BindingManagerBase)
        ' EndCurrentEdit pushes the bound field values into the DataRow. Update then sends the
        ' inserted, changed and deleted rows, and AcceptChanges marks them unchanged.
        cmPhotos.EndCurrentEdit()
        Me.daContacts.Update(Me.DsContacts1)
        Me.DsContacts1.AcceptChanges()
        ' Reloads so a newly inserted row carries its database ID, which the update and delete
        ' commands match on.
        FilterData()

        LockControls()


    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' This discards every pending change in the dataset, including a row added by the new
        ' button, before the data is reloaded.
        DsContacts1.RejectChanges()
        LockControls()

        FilterData()
    End Sub

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub contacts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before the first Fill opens the connection.
        Me.OleDbConnection1.ConnectionString = mlPublic1.MyConnectionString

        Me.daContacts.Fill(Me.DsContacts1)

    End Sub

    Private Sub txtSearch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyUp

        FilterData()
    End Sub

    Private Sub FilterData()
        ' Fill appends rows, so the dataset is cleared first to avoid duplicates. The parameters
        ' are cleared so that only one placeholder value is bound. For example, typing "ann" binds
        ' "%ann%", which matches names that contain ann anywhere.
        DsContacts1.Clear()

        daContacts.SelectCommand.Parameters.Clear()
        daContacts.SelectCommand.CommandText = "SELECT * FROM tblContacts ORDER BY contact_name"
        If txtSearch.Text <> "" Then
            daContacts.SelectCommand.CommandText = "SELECT * FROM tblContacts WHERE UCase([contact_name]) like ? ORDER BY contact_name"
            daContacts.SelectCommand.Parameters.AddWithValue("contact_name", "%" & txtSearch.Text & "%")
        End If
        daContacts.Fill(DsContacts1)


    End Sub
    Private Sub btnDelCont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelCont.Click
        If MessageBox.Show(Me, "Are you sure you wish to delete this contact?", "Warning", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Dim cmContacts As BindingManagerBase = CType(Me.BindingContext(Me.DsContacts1, "tblContacts"), BindingManagerBase)
        ' A position of -1 means there is no current row, for example when the list is empty.
        If cmContacts.Position < 0 Then Exit Sub
        ' RemoveAt marks the row as deleted, and the Update call that follows sends the delete
        ' straight away.
        cmContacts.RemoveAt(cmContacts.Position)
        Me.daContacts.Update(Me.DsContacts1)
        Me.DsContacts1.AcceptChanges()

    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Me.Close()
    End Sub
End Class
