''' <summary>
''' Form for adding a contact or editing one, chosen by myContact before loading: load either
''' appends a blank bound row or fills the dataset with the matching ID, save commits and writes it,
''' cancel discards changes.
''' </summary>
Public Class frmAddContact
    ''' <summary>
    ''' -1 means a new contact; any other value is the ID to edit.
    ''' </summary>
    Public myContact As Integer

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Me.Validate()
        Dim cm As BindingManagerBase = Me.BindingContext(DsContacts1, "tblContacts")

        ' Pushes pending control edits into the row so Update writes them.
        cm.EndCurrentEdit()
        daContacts.Update(DsContacts1)
        DsContacts1.AcceptChanges()
        Me.Close()

    End Sub

    Private Sub frmAddContact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbConnection1.ConnectionString = MyConnectionString
        If myContact = -1 Then
            Me.Validate()
            Dim cm As BindingManagerBase = Me.BindingContext(DsContacts1, "tblContacts")

            cm.AddNew()
        Else
            daContacts.SelectCommand.CommandText = "SELECT * FROM(tblContacts) WHERE ID=" & myContact
            daContacts.Fill(DsContacts1)
        End If
        txtName.SelectAll()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Undoes the in-memory edits; the database was never written.
        DsContacts1.RejectChanges()
        Me.Close()
    End Sub
End Class
