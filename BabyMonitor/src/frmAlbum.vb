''' <summary>
''' Edits one tblAlbum record through data-bound controls. On load it fetches the row whose ID
''' equals NewEntry, or, when NewEntry is -1, fills the table and adds a blank row. Save writes the
''' edits to the database and closes; Cancel just closes.
''' </summary>
Public Class frmAlbum
    ''' <summary>
    ''' Must be set before the form loads; -1 means add a new record.
    ''' </summary>
    Public NewEntry As Integer

    Private Sub frmAlbum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbConnection1.ConnectionString = MyConnectionString
        If NewEntry = -1 Then
            ' This fill gives DsAlbum1 the table's columns so that AddNew can create a row.
            daAlbum.SelectCommand.CommandText = "SELECT * FROM tblAlbum WHERE ID= -1"
            daAlbum.Fill(DsAlbum1)
            Me.Validate()

            Dim cm As BindingManagerBase = Me.BindingContext(DsAlbum1, "tblAlbum")
            cm.AddNew()
        Else
            daAlbum.SelectCommand.CommandText = "SELECT * FROM tblAlbum WHERE ID=" & NewEntry
            daAlbum.Fill(DsAlbum1)
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Validate()
        Dim cm As BindingManagerBase
        cm = Me.BindingContext(DsAlbum1, "tblAlbum")
        ' Commits pending control edits into the current row, so Update sees the last change.
        cm.EndCurrentEdit()
        daAlbum.Update(DsAlbum1)
        DsAlbum1.AcceptChanges()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
